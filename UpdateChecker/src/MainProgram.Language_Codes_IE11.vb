' Builds the table of language records held in the module field Language_codes_IE11 and records
' where each group of records ends. A single local array is filled from index 1 upward by one
' running cursor. Each record gets a short code, a full tag, two platform flags, a display name
' and up to three parent tags. After each group the cursor's value is stored in a module-level
' counter, so the counters, not the array length, tell readers which slice holds which group. Each
' call builds a new array and replaces the field's reference.
Partial Module MainProgram


    ''' <summary>
    ''' Takes no parameters and returns nothing; its results are Language_codes_IE11 and five module
    ''' counters. With the records written below, the groups fall at indices 1 to 16
    ''' (Number_of_LIPPacks_IE11), 17 to 94 (Number_of_Language_Codes_IE11), 95 to 111 (both
    ''' hyphenation counters) and 112 to 132 (End_Number_of_Language_Codes_IE11_Spelling). A group
    ''' therefore spans from the previous counter plus one up to its own counter. Inserting a record
    ''' moves every later counter up by one without further edits, because each counter is copied
    ''' from z.
    ''' </summary>
    Public Sub Get_Language_Codes_IE11()
        ' z is the write cursor. It is raised before each record is filled, so a(z) always
        ' addresses the slot just claimed, and at each counter assignment z equals the index of
        ' the last record written so far.
        Dim z As Integer = 0
        ' Declaring a(200) gives 201 slots, indices 0 to 200. The records below use 1 to 132, so
        ' index 0 and indices 133 to 200 keep their default values. A record written past index
        ' 200 would raise IndexOutOfRangeException at the a(z) access, so the bound must grow with
        ' the list.
        Dim a(200) As Language_type

        ' The first increment moves z from 0 to 1 before anything is written, which is why slot 0
        ' is never filled.
        z = z + 1
        ' ReDim gives this record a fresh three-slot parent array, indices 0 to 2, all starting as
        ' Nothing. Every record in this routine runs this step before its fields are set, so
        ' IE11_Parent itself is never Nothing for a filled slot, although unused parent slots are.
        ReDim a(z).IE11_Parent(2)
        ' In the first two groups ShortL holds a three-letter code such as "aze". In the last two
        ' groups it holds a two-letter code or a tag such as "pt-BR" or "sr-Cyrl".
        a(z).ShortL = "aze"
        ' LongL is the full tag, written here with the script subtag in upper case ("LATN")
        ' between the language and region parts.
        a(z).LongL = "az-LATN-AZ"
        ' Every record in this routine sets both is_x86 and is_x64 to True.
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Azerbaijani"
        ' Parents are filled from slot 0 upward in the order listed. Here slots 0 and 1 are used
        ' and slot 2 stays Nothing. Values are either a language prefix ending in a hyphen, such
        ' as "en-", or a longer tag such as "sr-LATN".
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "ru-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "bsc"
        a(z).LongL = "bs-CYRL-BA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Bosnian (Cyrillic)"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "hr-"
        ' Only the two Bosnian records fill the third parent slot. Their lists mix prefixes
        ' ("en-", "hr-") with the full script tag "sr-LATN".
        a(z).IE11_Parent(2) = "sr-LATN"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "bsb"
        a(z).LongL = "bs-LATN-BA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Bosnian (Latin)"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "hr-"
        a(z).IE11_Parent(2) = "sr-LATN"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "cat"
        a(z).LongL = "ca-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Catalan"
        ' Catalan and Basque list "es-" before "fr-", so slot 0 holds "es-" and slot 1 holds
        ' "fr-".
        a(z).IE11_Parent(0) = "es-"
        a(z).IE11_Parent(1) = "fr-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "euq"
        a(z).LongL = "eu-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Basque"
        a(z).IE11_Parent(0) = "es-"
        a(z).IE11_Parent(1) = "fr-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "glc"
        a(z).LongL = "gl-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Galician"
        ' With a single parent, slots 1 and 2 remain Nothing.
        a(z).IE11_Parent(0) = "es-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "kkz"
        a(z).LongL = "kk-KZ"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Kazakh"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "ru-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "kyr"
        a(z).LongL = "ky-KG"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Kyrgyz"
        a(z).IE11_Parent(0) = "ru-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "lbx"
        a(z).LongL = "lb-LU"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Luxembourgish"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "fr-"

        z = z + 1
        'mnm
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "mnm"
        a(z).LongL = "mn-MN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Mongolian (Cyrillic)"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "ru-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "non"
        a(z).LongL = "nn-NO"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Norwegian (Nynorsk)"
        ' The Nynorsk record names "nb-" as its parent, the same prefix used by the Bokmål record
        ' in the next group.
        a(z).IE11_Parent(0) = "nb-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "qup"
        ' The language part of this tag has three letters ("quz"), so the text before the first
        ' hyphen is not always two characters long; "fil-PH", "kok-IN", "nso-ZA" and "prs-AF"
        ' below follow the same pattern.
        a(z).LongL = "quz-PE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Quechua"
        a(z).IE11_Parent(0) = "es-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "srb"
        a(z).LongL = "sr-CYRL-CS"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Serbian (Cyrillic)"
        a(z).IE11_Parent(0) = "en-"
        ' Slot 0 holds the prefix "en-" and slot 1 holds the full script tag "sr-LATN", the LongL
        ' prefix of the Serbian (Latin) record in the next group.
        a(z).IE11_Parent(1) = "sr-LATN"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "tkt"
        a(z).LongL = "tk-TM"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Turkmen"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "ru-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ttt"
        a(z).LongL = "tt-RU"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Tatar"
        a(z).IE11_Parent(0) = "ru-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "uzb"
        a(z).LongL = "uz-LATN-UZ"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Uzbek"
        a(z).IE11_Parent(0) = "en-"
        a(z).IE11_Parent(1) = "ru-"

        ' At this point z is 16, so the counter records both the last index of the first group and
        ' its size, because that group starts at 1.
        Number_of_LIPPacks_IE11 = z
        ' This increment, made before the separator, already claims index 17 for the Afrikaans
        ' record that follows, which has no increment of its own. Swapping this line with the
        ' counter assignment above would set the boundary to 17 and make the two groups overlap.
        z = z + 1

        '######################################################################################################################

        ReDim a(z).IE11_Parent(2)
        ' First record of the second group, at index 17.
        a(z).ShortL = "afk"
        a(z).LongL = "af-ZA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Afrikaans"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'amh
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "amh"
        a(z).LongL = "am-ET"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Amharic"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'ara
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ara"
        a(z).LongL = "ar-SA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Arabic"
        ' In this group the single parent is usually either the record's own language prefix, here
        ' "ar-", or "en-". A few records use a full tag instead.
        a(z).IE11_Parent(0) = "ar-"

        z = z + 1
        'asm
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "asm"
        a(z).LongL = "as-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Assamese"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'bgr
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "bgr"
        a(z).LongL = "bg-BG"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Bulgarian"
        a(z).IE11_Parent(0) = "bg-"

        z = z + 1
        'bdg
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "bdg"
        a(z).LongL = "bn-BD"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Bengali (Bangladesh) - Bangla"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'bng
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "bng"
        a(z).LongL = "bn-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Bengali (India)"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'csy
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "csy"
        a(z).LongL = "cs-CZ"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Czech"
        a(z).IE11_Parent(0) = "cs-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "cym"
        a(z).LongL = "cy-GB"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Welsh"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'dan
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "dan"
        a(z).LongL = "da-DK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Danish"
        a(z).IE11_Parent(0) = "da-"

        'deu
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "deu"
        a(z).LongL = "de-DE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "German"
        a(z).IE11_Parent(0) = "de-"

        z = z + 1
        'ell
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ell"
        a(z).LongL = "el-GR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Greek"
        a(z).IE11_Parent(0) = "el-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "esn"
        a(z).LongL = "es-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Spanish (Spain)"
        a(z).IE11_Parent(0) = "es-"


        z = z + 1
        'eti
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "eti"
        a(z).LongL = "et-EE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Estonian"
        a(z).IE11_Parent(0) = "et-"


        z = z + 1
        'far
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "far"
        a(z).LongL = "fa-IR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Persian"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'fin
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "fin"
        a(z).LongL = "fi-FI"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Finnish"
        a(z).IE11_Parent(0) = "fi-"

        z = z + 1
        'fpo
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "fpo"
        a(z).LongL = "fil-PH"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Filipino"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'fra
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "fra"
        a(z).LongL = "fr-FR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "French"
        a(z).IE11_Parent(0) = "fr-"


        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ire"
        a(z).LongL = "ga-IE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Irish"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'guj
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "guj"
        a(z).LongL = "gu-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Gujarati"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'hau
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hau"
        a(z).LongL = "ha-LATN-NG"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hausa"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'heb
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "heb"
        a(z).LongL = "he-IL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hebrew"
        a(z).IE11_Parent(0) = "he-"

        z = z + 1
        'hin
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hin"
        a(z).LongL = "hi-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hindi (India)"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'hrv
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hrv"
        a(z).LongL = "hr-HR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Croatian"
        a(z).IE11_Parent(0) = "hr-"

        z = z + 1
        'hun
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hun"
        a(z).LongL = "hu-HU"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hungarian"
        a(z).IE11_Parent(0) = "hu-"

        z = z + 1
        'hye
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hye"
        a(z).LongL = "hy-AM"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Armenian"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'ind
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ind"
        a(z).LongL = "id-ID"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Indonesian"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'ibo
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ibo"
        a(z).LongL = "ig-NG"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Igbo"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'isl
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "isl"
        a(z).LongL = "is-IS"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Icelandic"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'ita
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ita"
        a(z).LongL = "it-IT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Italian"
        a(z).IE11_Parent(0) = "it-"

        z = z + 1
        'jpn
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "jpn"
        a(z).LongL = "ja-JP"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Japanese"
        a(z).IE11_Parent(0) = "ja-"

        z = z + 1
        'kat
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "kat"
        a(z).LongL = "ka-GE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Georgian"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'khm
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "khm"
        a(z).LongL = "km-KH"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Khmer"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'kdi
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "kdi"
        a(z).LongL = "kn-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Kannada"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'knk
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "knk"
        a(z).LongL = "kok-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Konkani"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "kor"
        a(z).LongL = "ko-KR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Korean"
        a(z).IE11_Parent(0) = "ko-"


        z = z + 1
        'lth
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "lth"
        a(z).LongL = "lt-LT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Lithuanian"
        a(z).IE11_Parent(0) = "lt-"

        z = z + 1
        'lvi
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "lvi"
        a(z).LongL = "lv-LV"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Latvian"
        a(z).IE11_Parent(0) = "lv-"

        z = z + 1
        'mri
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "mri"
        a(z).LongL = "mi-NZ"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Maori"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'mki
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "mki"
        a(z).LongL = "mk-MK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Macedonian"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'mym
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "mym"
        a(z).LongL = "ml-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Malayalam"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'mar
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "mar"
        a(z).LongL = "mr-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Marathi"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'msb
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "msb"
        a(z).LongL = "ms-BN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Malay (Brunei Darussalam)"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'msl
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "msl"
        a(z).LongL = "ms-MY"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Malay (Malaysia)"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "mlt"
        a(z).LongL = "mt-MT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Maltese"
        a(z).IE11_Parent(0) = "en-"


        ' The Bokmål record at this point takes its own prefix "nb-" as parent, matching the
        ' parent given to the Nynorsk record in the first group.
        z = z + 1
        'nor
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nor"
        a(z).LongL = "nb-NO"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Norwegian (Bokmål)"
        a(z).IE11_Parent(0) = "nb-"

        z = z + 1
        'nep
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nep"
        a(z).LongL = "ne-NP"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Nepali"
        a(z).IE11_Parent(0) = "en-"

        z = z + 1
        'nld
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nld"
        a(z).LongL = "nl-NL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Dutch"
        a(z).IE11_Parent(0) = "nl-"

        z = z + 1
        'nso
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nso"
        a(z).LongL = "nso-ZA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Sesotho sa Leboa"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'ori
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ori"
        a(z).LongL = "or-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Oriya"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'pan
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "pan"
        a(z).LongL = "pa-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Punjabi"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'plk
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "plk"
        a(z).LongL = "pl-PL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Polish"
        a(z).IE11_Parent(0) = "pl-"


        z = z + 1
        'prs
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "prs"
        a(z).LongL = "prs-AF"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Dari"
        a(z).IE11_Parent(0) = "en-"


        z = z + 1
        'ptb
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ptb"
        a(z).LongL = "pt-BR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Portuguese (Brazilian)"
        ' The Portuguese records use full tags as parents ("pt-BR" here, "pt-PT" in the next
        ' record) rather than the shared prefix "pt-", which keeps the two regions apart.
        a(z).IE11_Parent(0) = "pt-BR"

        'ptg
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ptg"
        a(z).LongL = "pt-PT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Portuguese (Portugal)"
        a(z).IE11_Parent(0) = "pt-PT"


        'rom
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "rom"
        a(z).LongL = "ro-RO"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Romanian"
        a(z).IE11_Parent(0) = "ro-"


        'ru
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "rus"
        a(z).LongL = "ru-RU"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Russian"
        a(z).IE11_Parent(0) = "ru-"

        'sin
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sin"
        a(z).LongL = "si-LK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Sinhala"
        a(z).IE11_Parent(0) = "en-"

        'sky
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sky"
        a(z).LongL = "sk-SK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Slovak"
        a(z).IE11_Parent(0) = "sk-"

        'slv
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "slv"
        a(z).LongL = "sl-SI"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Slovenian"
        a(z).IE11_Parent(0) = "sl-"

        'sqi
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sqi"
        a(z).LongL = "sq-AL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Albanian"
        a(z).IE11_Parent(0) = "en-"

        'srl
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "srl"
        a(z).LongL = "sr-LATN-CS"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Serbian (Latin)"
        ' The Serbian (Latin) parent is the script tag "sr-LATN", the same value listed as a
        ' parent by the Bosnian and Serbian (Cyrillic) records in the first group.
        a(z).IE11_Parent(0) = "sr-LATN"

        'sve
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sve"
        a(z).LongL = "sv-SE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Swedish"
        a(z).IE11_Parent(0) = "sv-"

        'swk
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "swk"
        a(z).LongL = "sw-KE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "KiSwahili"
        a(z).IE11_Parent(0) = "en-"

        'tam
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "tam"
        a(z).LongL = "ta-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Tamil"
        a(z).IE11_Parent(0) = "en-"

        'tel
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "tel"
        a(z).LongL = "te-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Telugu"
        a(z).IE11_Parent(0) = "en-"

        'tha
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "tha"
        a(z).LongL = "th-TH"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Thai"
        a(z).IE11_Parent(0) = "th-"

        'tsn
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "tsn"
        a(z).LongL = "tn-ZA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Setswana"
        a(z).IE11_Parent(0) = "en-"

        'trk
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "trk"
        a(z).LongL = "tr-TR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Turkish"
        a(z).IE11_Parent(0) = "tr-"


        'ukr
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ukr"
        a(z).LongL = "uk-UA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Ukrainian"
        a(z).IE11_Parent(0) = "uk-"


        'urd
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "urd"
        a(z).LongL = "ur-PK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Urdu"
        a(z).IE11_Parent(0) = "en-"

        'vit
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "vit"
        a(z).LongL = "vi-VN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Vietnamese"
        a(z).IE11_Parent(0) = "en-"

        'xho
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "xho"
        a(z).LongL = "xh-ZA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "isiXhosa"
        a(z).IE11_Parent(0) = "en-"

        'yor
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "yor"
        a(z).LongL = "yo-NG"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Yoruba"
        a(z).IE11_Parent(0) = "en-"

        'chs
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "chs"
        a(z).LongL = "zh-CN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Chinese (Simplified)"
        ' The three Chinese records each name their own full tag ("zh-CN", "zh-HK", "zh-TW") as
        ' parent, so no two of them share a parent value.
        a(z).IE11_Parent(0) = "zh-CN"

        'zhh
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "zhh"
        a(z).LongL = "zh-HK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Chinese (Hong Kong)"
        a(z).IE11_Parent(0) = "zh-HK"

        'cht
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "cht"
        a(z).LongL = "zh-TW"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Chinese (Traditional)"
        a(z).IE11_Parent(0) = "zh-TW"

        'zul
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "zul"
        a(z).LongL = "zu-ZA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "isiZulu"
        a(z).IE11_Parent(0) = "en-"

        ' z is 94 here, so this counter is the last index of the second group, not its size. The
        ' group's size is 94 minus 16, which gives 78 records.
        Number_of_Language_Codes_IE11 = z

        '######################################################################################################################################


        z = z + 1
        ReDim a(z).IE11_Parent(2)
        ' Index 95, the first record of the third group. Here ShortL holds the same full tag as
        ' LongL rather than a bare two-letter code, and no parent is set, so all three IE11_Parent
        ' slots stay Nothing.
        a(z).ShortL = "pt-BR"
        a(z).LongL = "pt-BR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Brazilian-Portuguese"

        'ca
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ca"
        a(z).LongL = "ca-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Catalan"

        'cs
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "cs"
        a(z).LongL = "cs-CZ"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Czech"


        'da
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "da"
        a(z).LongL = "da-DK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Danish"

        'nl
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nl"
        a(z).LongL = "nl-NL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Dutch"

        'en
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "en"
        a(z).LongL = "en-US"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "English"
        ' In the last two groups only this English record and the German one at index 104 set a
        ' parent. Every other record there leaves all three slots as Nothing.
        a(z).IE11_Parent(0) = "en-"

        'pt-PT
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "pt-PT"
        a(z).LongL = "pt-PT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "European-Portuguese"

        'fr
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "fr"
        a(z).LongL = "fr-FR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "French"

        'de
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "de"
        a(z).LongL = "de-DE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "German"
        a(z).IE11_Parent(0) = "de-"

        'it
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "it"
        a(z).LongL = "it-IT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Italian"

        'nb
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nb"
        a(z).LongL = "nb-NO"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Norwegian-Bokmaal"

        'nn
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "nn"
        a(z).LongL = "nn-NO"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Norwegian-Nynorsk"


        'pl
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "pl"
        a(z).LongL = "pl-PL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Polish"

        'ru
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ru"
        a(z).LongL = "ru-RU"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Russian"

        'sv
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sv"
        a(z).LongL = "sv-SE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Swedish"

        'tr
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "tr"
        a(z).LongL = "tr-TR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Turkish"

        'es
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "es"
        a(z).LongL = "es-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Spanish"

        ' z is 111 here, so a(111) is the Spanish record just written, with ShortL "es". The third
        ' group therefore holds 17 records, indices 95 to 111.
        Spanish_Number_of_Language_Codes_IE11_Hyphenation = z
        ' Both hyphenation counters receive the same value, 111, so the last record of this group
        ' is also the one the Spanish counter points at.
        End_Number_of_Language_Codes_IE11_Hyphenation = z

        'all other languages for spelling
        'ar

        z = z + 1
        ReDim a(z).IE11_Parent(2)
        ' Index 112, the first record after the hyphenation end marker. Like most records of the
        ' previous group, these set no IE11_Parent values.
        a(z).ShortL = "ar"
        a(z).LongL = "ar-SA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Arabic"

        'bg
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "bg"
        a(z).LongL = "bg-BG"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Bulgarian"

        'he
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "he"
        a(z).LongL = "he-IL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hebrew"

        'el
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "el"
        a(z).LongL = "el-GR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Greek"

        'es
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        ' This second "es" record, at index 116, sits outside the hyphenation range (95 to 111),
        ' while the first one is that range's last entry.
        a(z).ShortL = "es"
        a(z).LongL = "es-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Spanish"

        'et
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "et"
        a(z).LongL = "et-EE"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Estonian"

        'eu
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "eu"
        a(z).LongL = "eu-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Basque"

        'fi
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "fi"
        a(z).LongL = "fi-FI"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Finnish"

        'gl
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "gl"
        a(z).LongL = "gl-ES"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Galician"

        'he
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "he"
        a(z).LongL = "he-IL"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hebrew"

        'hi
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hi"
        a(z).LongL = "hi-IN"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Hindi"

        'hr
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "hr"
        a(z).LongL = "hr-HR"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Croatian"

        'id
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "id"
        a(z).LongL = "id-ID"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Indonesian"

        'lt
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "lt"
        a(z).LongL = "lt-LT"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Lithuanian"

        'lv
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "lv"
        a(z).LongL = "lv-LV"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Latvian"

        'ro
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "ro"
        a(z).LongL = "ro-RO"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Romanian"

        'sk
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sk"
        a(z).LongL = "sk-SK"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Slovak"

        'sl
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sl"
        a(z).LongL = "sl-SI"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Slovenian"

        'sr-Cyrl
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        ' ShortL spells the script subtag "Cyrl" while LongL uses "CYRL", so the two strings
        ' differ in case and do not match under a case-sensitive comparison. The Latin record
        ' below has the same difference.
        a(z).ShortL = "sr-Cyrl"
        a(z).LongL = "sr-CYRL-CS"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Serbian-Cyrillic"

        'sr-Latn
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "sr-Latn"
        a(z).LongL = "sr-LATN-CS"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Serbian-Latin"

        'uk
        z = z + 1
        ReDim a(z).IE11_Parent(2)
        a(z).ShortL = "uk"
        a(z).LongL = "uk-UA"
        a(z).is_x86 = True
        a(z).is_x64 = True
        a(z).LongName = "Ukrainian"

        ' z is 132 here, so the fourth group spans indices 112 to 132, which makes 21 records.
        ' This is the last filled slot; indices 133 to 200 stay at their defaults.
        End_Number_of_Language_Codes_IE11_Spelling = z

        ' Arrays are reference types, so this assignment makes the module field refer to the array
        ' filled above instead of copying it. Any earlier table referenced by the field is
        ' replaced in a single step, after all counters have been set.
        Language_codes_IE11 = a

    End Sub

End Module
