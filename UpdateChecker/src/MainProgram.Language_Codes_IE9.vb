Partial Module MainProgram

    Private am As Long

    ''' <summary>
    ''' Rebuilds the whole table on every call into a fresh local array and overwrites the three
    ''' public fields. It takes no input, so the result is always the same 92 entries.
    ''' </summary>
    Sub Get_Language_Codes_IE9()
        ' Starts at 0 and is incremented before each entry, so the first entry lands at index 1
        ' and index always equals the number of entries written.
        Dim index As Integer = 0
        ' Declaring codes(200) gives indices 0 to 200, so at most 200 entries fit. Adding a 201st
        ' raises IndexOutOfRangeException at run time, not at compile time.
        Dim codes(200) As Language_type


        ' These first 14 entries are the interface packs, and their count must stay equal to
        ' ThinPC. Moving an entry into or out of this block without changing that constant breaks
        ' the split between the two groups.
        index += 1
        ' ShortL holds a three-letter code, and all 92 codes in this table are distinct, so a
        ' search by ShortL can match at most one entry. A new entry needs a code that is not
        ' already used here, or a search by code could not tell the two entries apart.
        codes(index).ShortL = "bsb"
        ' Script subtags are written in capitals here, as LATN and CYRL, so any case-sensitive
        ' comparison against LongL has to use this exact spelling. The language part bs appears
        ' again at bsc with a different script, so the language part alone does not identify an
        ' entry.
        codes(index).LongL = "bs-LATN-BA"
        ' Every entry in this table sets is_x86 to True; only is_x64 varies between entries.
        codes(index).is_x86 = True
        ' Several interface packs exist only as 32-bit builds, so is_x64 is False for them.
        codes(index).is_x64 = False
        ' LongName carries the readable text. Variants of one language are told apart by a
        ' qualifier in parentheses, as with the two Bosnian entries here.
        codes(index).LongName = "Bosnian (Latin)"

        ' Each entry repeats the same steps: advance index, then set the five fields. Fields are
        ' assigned straight onto array elements without New. Because codes is a new array on each
        ' call, an entry whose block skips a field keeps that field's default, which is Nothing
        ' for a string or False for a Boolean. Here index becomes 2.
        index += 1
        codes(index).ShortL = "aze"
        codes(index).LongL = "az-LATN-AZ"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Azerbaijani"

        index += 1
        codes(index).ShortL = "bsc"
        ' bsc shares both the language bs and the region BA with bsb. Only the script subtag
        ' differs: CYRL here against LATN there.
        codes(index).LongL = "bs-CYRL-BA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Bosnian (Cyrillic)"

        index += 1
        codes(index).ShortL = "euq"
        codes(index).LongL = "eu-ES"
        codes(index).is_x86 = True
        ' euq is the first interface pack with is_x64 True. Of the 14 interface packs, five set it
        ' True (euq, cat, glc, lbx, non) and nine set it False, so a filter on 64-bit support
        ' keeps five of the 14.
        codes(index).is_x64 = True
        codes(index).LongName = "Basque"

        index += 1
        codes(index).ShortL = "cat"
        codes(index).LongL = "ca-ES"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Catalan"

        index += 1
        codes(index).ShortL = "glc"
        codes(index).LongL = "gl-ES"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Galician"

        index += 1
        codes(index).ShortL = "uzb"
        codes(index).LongL = "uz-LATN-UZ"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Uzbek"

        index += 1
        codes(index).ShortL = "ttt"
        codes(index).LongL = "tt-RU"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Tatar"

        index += 1
        codes(index).ShortL = "srb"
        ' srb has a counterpart, srl, in the later block with sr-LATN-CS. The split between the
        ' groups is by position, so srb counts as an interface pack and srl does not, even though
        ' both share language sr and region CS.
        codes(index).LongL = "sr-CYRL-CS"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Serbian (Cyrillic)"

        index += 1
        codes(index).ShortL = "kyr"
        codes(index).LongL = "ky-KG"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Kyrgyz"

        index += 1
        codes(index).ShortL = "lbx"
        codes(index).LongL = "lb-LU"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Luxembourgish"

        index += 1
        codes(index).ShortL = "qup"
        ' quz is a three-letter language subtag, as are kok, nso and fil further down, so language
        ' parts differ in length. Parsing LongL by fixed positions, such as taking its first two
        ' characters, would give the wrong language for these entries.
        codes(index).LongL = "quz-PE"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Quechua"

        index += 1
        codes(index).ShortL = "kkz"
        codes(index).LongL = "kk-KZ"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Kazakh"

        index += 1
        codes(index).ShortL = "non"
        ' nn-NO here and nb-NO at nor below share region NO. The two Norwegian entries land in
        ' different groups: Nynorsk among the interface packs and Bokmål among the rest.
        codes(index).LongL = "nn-NO"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        ' non is the 14th entry, so index is 14 when the count is taken next. That count comes
        ' from ThinPC rather than from index, so the two agree only while this block stays at 14
        ' entries.
        codes(index).LongName = "Norwegian (Nynorsk)"

        '-------------------------------------
        'These 14 Language Interface Pack languages were released for Windows 7
        Number_of_LIPPacks_IE9 = ThinPC
        '-------------------------------------

        index += 1
        ' The remaining packs start at index 15 and are not counted in Number_of_LIPPacks_IE9.
        ' They are listed in alphabetical order of ShortL, but nothing here depends on that order,
        ' only on this block following the interface packs.
        codes(index).ShortL = "afk"
        ' afk sits at index 15, the first slot after the interface packs. Every entry from here to
        ' the end has an index from 15 to 92.
        codes(index).LongL = "af-ZA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Afrikaans"

        index += 1
        codes(index).ShortL = "amh"
        codes(index).LongL = "am-ET"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Amharic"

        index += 1
        codes(index).ShortL = "ara"
        codes(index).LongL = "ar-SA"
        codes(index).is_x86 = True
        ' ara is the first entry in this block with is_x64 True. Of the 78 entries here, 43 set it
        ' True and 35 set it False. With the five from the first block, that makes 48 True and 44
        ' False in the whole table.
        codes(index).is_x64 = True
        codes(index).LongName = "Arabic"

        index += 1
        codes(index).ShortL = "asm"
        codes(index).LongL = "as-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Assamese"

        index += 1
        codes(index).ShortL = "bdg"
        ' bdg and bng below both use language bn and differ only in region, BD against IN. ShortL
        ' and LongName carry that difference too, so none of the three fields collide.
        codes(index).LongL = "bn-BD"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Bengali (Bangladesh) - Bangla"

        index += 1
        codes(index).ShortL = "bgr"
        codes(index).LongL = "bg-BG"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Bulgarian"

        index += 1
        codes(index).ShortL = "bng"
        codes(index).LongL = "bn-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Bengali(India)"

        index += 1
        codes(index).ShortL = "chs"
        ' chs, cht and zhh near the end are the three zh entries, told apart only by region: CN,
        ' TW and HK. zhh is placed by its own ShortL, so it appears near the end rather than
        ' beside these two.
        codes(index).LongL = "zh-CN"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Chinese (Simplified)"

        index += 1
        codes(index).ShortL = "cht"
        codes(index).LongL = "zh-TW"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Chinese (Traditional)"

        index += 1
        codes(index).ShortL = "csy"
        codes(index).LongL = "cs-CZ"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Czech"

        index += 1
        codes(index).ShortL = "cym"
        codes(index).LongL = "cy-GB"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Welsh"

        index += 1
        codes(index).ShortL = "dan"
        codes(index).LongL = "da-DK"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Danish"

        index += 1
        codes(index).ShortL = "deu"
        codes(index).LongL = "de-DE"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "German"

        index += 1
        codes(index).ShortL = "ell"
        codes(index).LongL = "el-GR"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Greek"

        index += 1
        codes(index).ShortL = "esn"
        codes(index).LongL = "es-ES"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Spanish (Spain)"

        index += 1
        codes(index).ShortL = "eti"
        codes(index).LongL = "et-EE"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Estonian"

        index += 1
        codes(index).ShortL = "far"
        codes(index).LongL = "fa-IR"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Persian"

        index += 1
        codes(index).ShortL = "fin"
        codes(index).LongL = "fi-FI"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Finnish"

        index += 1
        codes(index).ShortL = "fpo"
        ' fpo maps to fil-PH, and ShortL does not follow from LongL, as with ire for ga-IE or kdi
        ' for kn-IN. Neither code can be computed from the other, so both are stored, and a new
        ' entry has to supply both.
        codes(index).LongL = "fil-PH"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Filipino"

        index += 1
        codes(index).ShortL = "fra"
        codes(index).LongL = "fr-FR"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "French"

        index += 1
        codes(index).ShortL = "guj"
        codes(index).LongL = "gu-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Gujarati"

        index += 1
        codes(index).ShortL = "hau"
        codes(index).LongL = "ha-LATN-NG"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Hausa"

        index += 1
        codes(index).ShortL = "heb"
        codes(index).LongL = "he-IL"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Hebrew"

        index += 1
        codes(index).ShortL = "hin"
        codes(index).LongL = "hi-IN"
        codes(index).is_x86 = True
        ' hin sets is_x64 True, while every other India-region entry in this block sets it False:
        ' asm, bng, guj, kdi, knk, mar, mym, ori, pan, tam and tel. Region alone therefore does
        ' not predict 64-bit support.
        codes(index).is_x64 = True
        codes(index).LongName = "Hindi (India)"

        index += 1
        codes(index).ShortL = "hrv"
        codes(index).LongL = "hr-HR"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Croatian"

        index += 1
        codes(index).ShortL = "hun"
        codes(index).LongL = "hu-HU"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Hungarian"

        index += 1
        codes(index).ShortL = "hye"
        codes(index).LongL = "hy-AM"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Armenian"

        index += 1
        codes(index).ShortL = "ibo"
        codes(index).LongL = "ig-NG"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Igbo"

        index += 1
        codes(index).ShortL = "ind"
        codes(index).LongL = "id-ID"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Indonesian"

        index += 1
        codes(index).ShortL = "ire"
        codes(index).LongL = "ga-IE"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Irish"

        index += 1
        codes(index).ShortL = "isl"
        codes(index).LongL = "is-IS"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Icelandic"

        index += 1
        codes(index).ShortL = "ita"
        codes(index).LongL = "it-IT"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Italian"

        index += 1
        codes(index).ShortL = "iuk"
        ' iu-LATN-CA is one of several three-part tags, alongside ha-LATN-NG and sr-LATN-CS. Code
        ' that splits LongL on the hyphen gets three parts for these and two parts for most other
        ' entries.
        codes(index).LongL = "iu-LATN-CA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Inuktitut"

        index += 1
        codes(index).ShortL = "jpn"
        codes(index).LongL = "ja-JP"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Japanese"

        index += 1
        codes(index).ShortL = "kat"
        codes(index).LongL = "ka-GE"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Georgian"

        index += 1
        codes(index).ShortL = "kdi"
        codes(index).LongL = "kn-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Kannada"

        index += 1
        codes(index).ShortL = "khm"
        codes(index).LongL = "km-KH"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Khmer"

        index += 1
        codes(index).ShortL = "knk"
        codes(index).LongL = "kok-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Konkani"

        index += 1
        codes(index).ShortL = "kor"
        codes(index).LongL = "ko-KR"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Korean"

        index += 1
        codes(index).ShortL = "lth"
        codes(index).LongL = "lt-LT"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Lithuanian"

        index += 1
        codes(index).ShortL = "lvi"
        codes(index).LongL = "lv-LV"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Latvian"

        index += 1
        codes(index).ShortL = "mar"
        codes(index).LongL = "mr-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Marathi"

        index += 1
        codes(index).ShortL = "mki"
        codes(index).LongL = "mk-MK"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Macedonian"

        index += 1
        codes(index).ShortL = "mlt"
        codes(index).LongL = "mt-MT"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Maltese"

        index += 1
        codes(index).ShortL = "mri"
        codes(index).LongL = "mi-NZ"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Maori"

        index += 1
        codes(index).ShortL = "msb"
        ' msb and msl both use language ms, with regions BN and MY. Only msl sets is_x64 True, so
        ' the two Malay entries are not interchangeable for a 64-bit lookup.
        codes(index).LongL = "ms-BN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Malay (Brunei Darussalam)"

        index += 1
        codes(index).ShortL = "msl"
        codes(index).LongL = "ms-MY"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Malay (Malaysia)"

        index += 1
        codes(index).ShortL = "mym"
        codes(index).LongL = "ml-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Malayalam"

        index += 1
        codes(index).ShortL = "nep"
        codes(index).LongL = "ne-NP"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Nepali"

        index += 1
        codes(index).ShortL = "nld"
        codes(index).LongL = "nl-NL"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Dutch"

        index += 1
        codes(index).ShortL = "nor"
        codes(index).LongL = "nb-NO"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        ' Bokmål holds the only non-ASCII character among the LongName values. The source file's
        ' encoding must keep that character intact, or the displayed name changes.
        codes(index).LongName = "Norwegian (Bokmål)"

        index += 1
        codes(index).ShortL = "nso"
        codes(index).LongL = "nso-ZA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Sesotho sa Leboa"

        index += 1
        codes(index).ShortL = "ori"
        codes(index).LongL = "or-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Oriya"

        index += 1
        codes(index).ShortL = "pan"
        codes(index).LongL = "pa-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Punjabi"

        index += 1
        codes(index).ShortL = "plk"
        codes(index).LongL = "pl-PL"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Polish"

        index += 1
        codes(index).ShortL = "ptb"
        ' ptb and ptg share language pt and differ only by region, BR against PT. Both set is_x64
        ' True.
        codes(index).LongL = "pt-BR"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Portuguese (Brazilian)"

        index += 1
        codes(index).ShortL = "ptg"
        codes(index).LongL = "pt-PT"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Portuguese (Portugal)"

        index += 1
        codes(index).ShortL = "rom"
        codes(index).LongL = "ro-RO"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Romanian"

        index += 1
        codes(index).ShortL = "rus"
        codes(index).LongL = "ru-RU"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Russian"

        index += 1
        codes(index).ShortL = "sin"
        codes(index).LongL = "si-LK"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Sinhala"

        index += 1
        codes(index).ShortL = "sky"
        codes(index).LongL = "sk-SK"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Slovak"

        index += 1
        codes(index).ShortL = "slv"
        codes(index).LongL = "sl-SI"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Slovenian"

        index += 1
        codes(index).ShortL = "sqi"
        codes(index).LongL = "sq-AL"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Albanian"

        index += 1
        codes(index).ShortL = "srl"
        ' srl is the Latin-script counterpart of srb from the first block, and unlike srb it sets
        ' is_x64 True.
        codes(index).LongL = "sr-LATN-CS"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Serbian (Latin)"

        index += 1
        codes(index).ShortL = "sve"
        codes(index).LongL = "sv-SE"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Swedish"

        index += 1
        codes(index).ShortL = "swk"
        codes(index).LongL = "sw-KE"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "KiSwahili"

        index += 1
        codes(index).ShortL = "tam"
        codes(index).LongL = "ta-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Tamil"

        index += 1
        codes(index).ShortL = "tel"
        codes(index).LongL = "te-IN"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Telugu"

        index += 1
        codes(index).ShortL = "tha"
        codes(index).LongL = "th-TH"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Thai"

        index += 1
        codes(index).ShortL = "trk"
        codes(index).LongL = "tr-TR"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Turkish"

        index += 1
        codes(index).ShortL = "tsn"
        ' Five entries use region ZA: afk, nso, tsn, xho and zul. Each has a different language
        ' part, so a search by region alone can return several entries.
        codes(index).LongL = "tn-ZA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Setswana"

        index += 1
        codes(index).ShortL = "ukr"
        codes(index).LongL = "uk-UA"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Ukrainian"

        index += 1
        codes(index).ShortL = "urd"
        codes(index).LongL = "ur-PK"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Urdu"

        index += 1
        codes(index).ShortL = "vit"
        codes(index).LongL = "vi-VN"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Vietnamese"

        index += 1
        codes(index).ShortL = "xho"
        codes(index).LongL = "xh-ZA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "isiXhosa"

        index += 1
        codes(index).ShortL = "yor"
        codes(index).LongL = "yo-NG"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "Yoruba"

        index += 1
        codes(index).ShortL = "zhh"
        codes(index).LongL = "zh-HK"
        codes(index).is_x86 = True
        codes(index).is_x64 = True
        codes(index).LongName = "Chinese (Hong Kong)"

        index += 1
        ' zul is the 92nd and last entry, so index ends at 92. In the published array, slot 0 and
        ' slots 93 to 200 keep their default values, so the array holds 201 elements. The count
        ' set below, not the array length, marks where the real entries end.
        codes(index).ShortL = "zul"
        codes(index).LongL = "zu-ZA"
        codes(index).is_x86 = True
        codes(index).is_x64 = False
        codes(index).LongName = "isiZulu"

        ' The final index is the entry count because slot 0 is skipped: 14 interface packs plus 78
        ' others gives 92.
        Number_of_Language_Codes_IE9 = index
        ' The array is published only after every entry is set. If an earlier step fails, the
        ' previous table and total stay as they were.
        Language_codes_IE9 = codes


    End Sub


End Module
