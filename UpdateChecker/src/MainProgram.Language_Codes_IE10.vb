Partial Module MainProgram
    ''' <summary>
    ''' Builds the IE10 language table in one local array and publishes it at the end. The entries
    ''' form four groups, each starting right after the previous boundary. The first 16 entries, 1
    ''' to 16, are counted by Number_of_LIPPacks_IE10. The 78 full language packs run from 17 to 94,
    ''' the 17 hyphenation entries from 95 to 111, and the 3 spelling entries from 112 to 114. Each
    ''' call builds a fresh array, so running it again replaces the table instead of appending to
    ''' it.
    ''' </summary>
    Public Sub Get_Language_Codes_IE10()
        ' count is the only cursor into languages, and the boundary fields copy it. Slot 0 is
        ' skipped, so the last slot written always equals the number of entries written so far.
        ' That makes 94 both the last full pack slot and the total of the first two groups. The
        ' final value, 114, is both the last spelling slot and the entry count of the whole table.
        Dim count As Integer = 0
        ' Elements are used below without New, which works only because Language_type is a
        ' Structure. As a Class, every slot would be Nothing, and the first member access would
        ' throw NullReferenceException. Bounds 0 to 200 give 201 slots. count is raised before
        ' each fill, so slot 0 stays empty and the entries run from 1 to count. Past 200, the next
        ' access throws IndexOutOfRangeException.
        Dim languages(200) As Language_type

        ' This is the first of the 16 entries counted by Number_of_LIPPacks_IE10, in slots 1 to
        ' 16. It lists two parents, in slot order.
        count = count + 1
        ' Each entry gets its own fallback array with bounds 0 to 2, so it can hold at most three
        ' parents. Slots not assigned stay Nothing; Galician, for example, fills only slot 0.
        ' Without this ReDim the entry's IE10_Parent would itself be Nothing.
        ReDim languages(count).IE10_Parent(2)
        ' In the first two groups ShortL is a three-letter code. LongL carries the full tag, with
        ' a script subtag where one is given, as here.
        languages(count).ShortL = "aze"
        ' LongL is not built from ShortL: "aze" is not a piece of "az-LATN-AZ". Neither field can
        ' be worked out from the other, so each must be typed for every entry.
        languages(count).LongL = "az-LATN-AZ"
        ' Every entry in this table sets both architecture flags True. A language built for only
        ' one architecture would set the other flag False.
        languages(count).is_x86 = True
        ' The two flags are separate Booleans written one after the other. Nothing in this method
        ' reads them, so a wrong value here would go unnoticed while the table is built.
        languages(count).is_x64 = True
        languages(count).LongName = "Azerbaijani"
        ' Parent strings are written in lowercase, while LongL carries uppercase script subtags
        ' such as LATN. This method stores both exactly as typed and does no case folding.
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "ru-"

        ' Every block follows the same steps: raise count, ReDim the parent array, then assign the
        ' fields. Without the increment, the block would overwrite the previous entry. Without the
        ' ReDim, IE10_Parent would be Nothing and the first parent assignment would throw
        ' NullReferenceException.
        count = count + 1
        ' ReDim creates a new three-slot array for this entry alone, so no two entries share a
        ' parent array. Setting a parent in one slot cannot change any other entry.
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "bsc"
        ' This LongL has a Cyrillic script subtag, yet its last fallback is the Latin-script tag
        ' "sr-LATN". The table stores these strings as given and checks none of them against each
        ' other.
        languages(count).LongL = "bs-CYRL-BA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Bosnian (Cyrillic)"
        languages(count).IE10_Parent(0) = "en-"
        ' "hr-" is also the only parent of Croatian at slot 40. Both Bosnian entries list English
        ' first and that Croatian prefix second.
        languages(count).IE10_Parent(1) = "hr-"
        ' Parent slots fill in order from 0. This entry uses all three, and a fourth fallback
        ' would need a larger ReDim. "sr-LATN" has no trailing hyphen, unlike the two-letter
        ' parents.
        languages(count).IE10_Parent(2) = "sr-LATN"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' The two Bosnian entries differ in ShortL by one letter, "bsc" against "bsb", and in
        ' LongL by the script subtag. Their three parents are the same and in the same order.
        languages(count).ShortL = "bsb"
        languages(count).LongL = "bs-LATN-BA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Bosnian (Latin)"
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "hr-"
        languages(count).IE10_Parent(2) = "sr-LATN"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "cat"
        languages(count).LongL = "ca-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Catalan"
        ' Catalan and Basque list the same two parents, es- in slot 0 and fr- in slot 1. Swapping
        ' the two lines would change which fallback comes first for that entry.
        languages(count).IE10_Parent(0) = "es-"
        languages(count).IE10_Parent(1) = "fr-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "euq"
        languages(count).LongL = "eu-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Basque"
        languages(count).IE10_Parent(0) = "es-"
        languages(count).IE10_Parent(1) = "fr-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "glc"
        languages(count).LongL = "gl-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Galician"
        languages(count).IE10_Parent(0) = "es-"

        ' Kazakh, at slot 7, repeats the en- then ru- pair that Azerbaijani, Mongolian, Turkmen
        ' and Uzbek also use.
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "kkz"
        languages(count).LongL = "kk-KZ"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Kazakh"
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "ru-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "kyr"
        languages(count).LongL = "ky-KG"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Kyrgyz"
        ' Kyrgyz has ru- alone, with no en- entry, so slots 1 and 2 stay Nothing. Tatar at slot 15
        ' has the same single parent.
        languages(count).IE10_Parent(0) = "ru-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "lbx"
        languages(count).LongL = "lb-LU"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Luxembourgish"
        ' Luxembourgish pairs en- with fr-, a combination no other entry in this group uses.
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "fr-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "mnm"
        languages(count).LongL = "mn-MN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Mongolian (Cyrillic)"
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "ru-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "non"
        languages(count).LongL = "nn-NO"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Norwegian (Nynorsk)"
        ' Nynorsk's only parent is "nb-", not its own prefix "nn-". nb-NO is the LongL of
        ' Norwegian (Bokmål) at slot 62, whose parent is also "nb-".
        languages(count).IE10_Parent(0) = "nb-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "qup"
        ' This language subtag has three letters, as do fil-PH, kok-IN, nso-ZA and prs-AF later.
        ' Code that reads LongL cannot expect the region to start at a fixed character position.
        languages(count).LongL = "quz-PE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Quechua"
        languages(count).IE10_Parent(0) = "es-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "srb"
        languages(count).LongL = "sr-CYRL-CS"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Serbian (Cyrillic)"
        languages(count).IE10_Parent(0) = "en-"
        ' Here "sr-LATN" sits in slot 1, while the Bosnian entries hold the same tag in slot 2.
        ' The slot a given parent occupies differs from entry to entry.
        languages(count).IE10_Parent(1) = "sr-LATN"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "tkt"
        languages(count).LongL = "tk-TM"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Turkmen"
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "ru-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ttt"
        languages(count).LongL = "tt-RU"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Tatar"
        languages(count).IE10_Parent(0) = "ru-"

        ' Uzbek lands in slot 16, the last of this group. Counting from Azerbaijani at 1 gives
        ' Catalan 4, Galician 6, Nynorsk 11, Serbian (Cyrillic) 13 and Uzbek 16. That is why the
        ' literal below equals count at this point.
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "uzb"
        languages(count).LongL = "uz-LATN-UZ"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Uzbek"
        languages(count).IE10_Parent(0) = "en-"
        languages(count).IE10_Parent(1) = "ru-"

        ' This is a literal, not count. It matches count here only because exactly 16 entries come
        ' before it. Adding or removing an entry in the first group means changing this number by
        ' hand. The later boundaries take count and adjust on their own.
        Number_of_LIPPacks_IE10 = 16

        ' The full language packs start at 17, right after the first group. Their parents are
        ' either the language's own prefix or "en-".
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' Afrikaans takes slot 17 because count was 16 when the literal boundary was set, and it
        ' is raised once more here.
        languages(count).ShortL = "afk"
        languages(count).LongL = "af-ZA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Afrikaans"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "amh"
        languages(count).LongL = "am-ET"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Amharic"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ara"
        languages(count).LongL = "ar-SA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Arabic"
        ' Arabic falls back to its own prefix "ar-", while Afrikaans and Amharic before it fall
        ' back to "en-". The same LongL, ar-SA, returns at slot 112 with ShortL "ar".
        languages(count).IE10_Parent(0) = "ar-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "asm"
        languages(count).LongL = "as-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Assamese"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "bgr"
        languages(count).LongL = "bg-BG"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Bulgarian"
        languages(count).IE10_Parent(0) = "bg-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' The two Bengali entries share the language subtag bn and differ only in region. Their
        ' ShortL values, "bdg" and "bng", have no link to that subtag, and both fall back to en-.
        languages(count).ShortL = "bdg"
        languages(count).LongL = "bn-BD"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Bengali (Bangladesh) - Bangla"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "bng"
        languages(count).LongL = "bn-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Bengali (India)"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "csy"
        languages(count).LongL = "cs-CZ"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Czech"
        languages(count).IE10_Parent(0) = "cs-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "cym"
        languages(count).LongL = "cy-GB"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Welsh"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "dan"
        languages(count).LongL = "da-DK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Danish"
        languages(count).IE10_Parent(0) = "da-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' German sits at slot 27 with ShortL "deu". The same LongL, de-DE, returns at slot 103
        ' with ShortL "de", so LongL alone does not identify a single row in the table.
        languages(count).ShortL = "deu"
        languages(count).LongL = "de-DE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "German"
        languages(count).IE10_Parent(0) = "de-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ell"
        languages(count).LongL = "el-GR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Greek"
        languages(count).IE10_Parent(0) = "el-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' es-ES appears three times in the table: here at 29 with ShortL "esn", then at 111 and at
        ' 114, both with ShortL "es".
        languages(count).ShortL = "esn"
        languages(count).LongL = "es-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Spanish (Spain)"
        languages(count).IE10_Parent(0) = "es-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "eti"
        languages(count).LongL = "et-EE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Estonian"
        languages(count).IE10_Parent(0) = "et-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "far"
        languages(count).LongL = "fa-IR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Persian"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "fin"
        languages(count).LongL = "fi-FI"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Finnish"
        languages(count).IE10_Parent(0) = "fi-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "fpo"
        ' Filipino's subtag "fil" and its ShortL "fpo" share only their first letter. ShortL here
        ' is a set code, not one derived from LongL.
        languages(count).LongL = "fil-PH"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Filipino"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "fra"
        languages(count).LongL = "fr-FR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "French"
        languages(count).IE10_Parent(0) = "fr-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' Irish has ShortL "ire" while its LongL starts with "ga", another case where ShortL does
        ' not follow LongL.
        languages(count).ShortL = "ire"
        languages(count).LongL = "ga-IE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Irish"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "guj"
        languages(count).LongL = "gu-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Gujarati"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "hau"
        ' Hausa carries a LATN script subtag, like Azerbaijani and Uzbek in the first group, yet
        ' its only parent is "en-".
        languages(count).LongL = "ha-LATN-NG"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Hausa"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "heb"
        languages(count).LongL = "he-IL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Hebrew"
        languages(count).IE10_Parent(0) = "he-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "hin"
        languages(count).LongL = "hi-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Hindi (India)"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "hrv"
        languages(count).LongL = "hr-HR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Croatian"
        ' Croatian's parent "hr-" is the same prefix that serves as the second fallback for both
        ' Bosnian entries at slots 2 and 3.
        languages(count).IE10_Parent(0) = "hr-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "hun"
        languages(count).LongL = "hu-HU"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Hungarian"
        languages(count).IE10_Parent(0) = "hu-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "hye"
        languages(count).LongL = "hy-AM"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Armenian"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ind"
        languages(count).LongL = "id-ID"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Indonesian"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ibo"
        languages(count).LongL = "ig-NG"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Igbo"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "isl"
        languages(count).LongL = "is-IS"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Icelandic"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ita"
        languages(count).LongL = "it-IT"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Italian"
        languages(count).IE10_Parent(0) = "it-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "jpn"
        languages(count).LongL = "ja-JP"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Japanese"
        languages(count).IE10_Parent(0) = "ja-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "kat"
        languages(count).LongL = "ka-GE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Georgian"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "khm"
        languages(count).LongL = "km-KH"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Khmer"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "kdi"
        languages(count).LongL = "kn-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Kannada"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "knk"
        languages(count).LongL = "kok-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Konkani"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "kor"
        languages(count).LongL = "ko-KR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Korean"
        languages(count).IE10_Parent(0) = "ko-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "lth"
        languages(count).LongL = "lt-LT"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Lithuanian"
        languages(count).IE10_Parent(0) = "lt-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "lvi"
        languages(count).LongL = "lv-LV"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Latvian"
        languages(count).IE10_Parent(0) = "lv-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "mri"
        languages(count).LongL = "mi-NZ"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Maori"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "mki"
        languages(count).LongL = "mk-MK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Macedonian"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "mym"
        languages(count).LongL = "ml-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Malayalam"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "mar"
        languages(count).LongL = "mr-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Marathi"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "msb"
        ' Malay is listed twice, by region: Brunei at 59 and Malaysia at 60. The two rows have
        ' different ShortL values and the same en- parent.
        languages(count).LongL = "ms-BN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Malay (Brunei Darussalam)"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "msl"
        languages(count).LongL = "ms-MY"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Malay (Malaysia)"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "mlt"
        languages(count).LongL = "mt-MT"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Maltese"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nor"
        ' Norwegian (Bokmål) at 62 uses "nb-", the same parent that Nynorsk at slot 11 borrows.
        languages(count).LongL = "nb-NO"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Norwegian (Bokmål)"
        languages(count).IE10_Parent(0) = "nb-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nep"
        languages(count).LongL = "ne-NP"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Nepali"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nld"
        languages(count).LongL = "nl-NL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Dutch"
        languages(count).IE10_Parent(0) = "nl-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nso"
        ' Here ShortL equals the language subtag, "nso", and Dari below does the same with "prs".
        languages(count).LongL = "nso-ZA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Sesotho sa Leboa"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ori"
        languages(count).LongL = "or-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Oriya"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "pan"
        languages(count).LongL = "pa-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Punjabi"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "plk"
        languages(count).LongL = "pl-PL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Polish"
        languages(count).IE10_Parent(0) = "pl-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "prs"
        languages(count).LongL = "prs-AF"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Dari"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ptb"
        languages(count).LongL = "pt-BR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Portuguese (Brazilian)"
        ' The Portuguese, Chinese and Serbian (Latin) parents are full tags, not prefixes ending
        ' in a hyphen. A bare "pt-" would fit both pt-BR and pt-PT, and "zh-" would fit all three
        ' Chinese tags.
        languages(count).IE10_Parent(0) = "pt-BR"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ptg"
        languages(count).LongL = "pt-PT"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Portuguese (Portugal)"
        ' Portuguese (Portugal) uses its whole LongL as its parent, just as Portuguese (Brazilian)
        ' at 70 does. Each of the two rows names exactly its own tag.
        languages(count).IE10_Parent(0) = "pt-PT"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "rom"
        languages(count).LongL = "ro-RO"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Romanian"
        languages(count).IE10_Parent(0) = "ro-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "rus"
        ' Russian at 73 has parent "ru-", the prefix several first-group entries use as a
        ' fallback. For Kyrgyz and Tatar it is their only fallback.
        languages(count).LongL = "ru-RU"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Russian"
        languages(count).IE10_Parent(0) = "ru-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "sin"
        languages(count).LongL = "si-LK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Sinhala"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "sky"
        languages(count).LongL = "sk-SK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Slovak"
        languages(count).IE10_Parent(0) = "sk-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "slv"
        languages(count).LongL = "sl-SI"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Slovenian"
        languages(count).IE10_Parent(0) = "sl-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "sqi"
        languages(count).LongL = "sq-AL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Albanian"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "srl"
        ' LongL carries the region CS after the script, while the parent ends at the script
        ' subtag. Here the parent is shorter than LongL.
        languages(count).LongL = "sr-LATN-CS"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Serbian (Latin)"
        ' Serbian (Latin) uses its own full tag as its parent. The same tag is the last fallback
        ' for both Bosnian entries and for Serbian (Cyrillic).
        languages(count).IE10_Parent(0) = "sr-LATN"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "sve"
        languages(count).LongL = "sv-SE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Swedish"
        languages(count).IE10_Parent(0) = "sv-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "swk"
        languages(count).LongL = "sw-KE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "KiSwahili"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "tam"
        languages(count).LongL = "ta-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Tamil"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "tel"
        languages(count).LongL = "te-IN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Telugu"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "tha"
        languages(count).LongL = "th-TH"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Thai"
        languages(count).IE10_Parent(0) = "th-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "tsn"
        languages(count).LongL = "tn-ZA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Setswana"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "trk"
        languages(count).LongL = "tr-TR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Turkish"
        languages(count).IE10_Parent(0) = "tr-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ukr"
        languages(count).LongL = "uk-UA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Ukrainian"
        languages(count).IE10_Parent(0) = "uk-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "urd"
        languages(count).LongL = "ur-PK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Urdu"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "vit"
        languages(count).LongL = "vi-VN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Vietnamese"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "xho"
        languages(count).LongL = "xh-ZA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "isiXhosa"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "yor"
        languages(count).LongL = "yo-NG"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Yoruba"
        languages(count).IE10_Parent(0) = "en-"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' Slot order is the order of the blocks in the source. The three Chinese entries come
        ' after Yoruba, at 91 to 93, and nothing here sorts them. Inserting a block moves every
        ' later slot and every boundary taken from count.
        languages(count).ShortL = "chs"
        languages(count).LongL = "zh-CN"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Chinese (Simplified)"
        languages(count).IE10_Parent(0) = "zh-CN"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "zhh"
        languages(count).LongL = "zh-HK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Chinese (Hong Kong)"
        languages(count).IE10_Parent(0) = "zh-HK"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "cht"
        languages(count).LongL = "zh-TW"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Chinese (Traditional)"
        languages(count).IE10_Parent(0) = "zh-TW"

        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "zul"
        languages(count).LongL = "zu-ZA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "isiZulu"
        ' isiZulu at 94 must stay the last full pack block, because the next line reads count as
        ' the end of this group. A block added after it would be counted as a full pack.
        languages(count).IE10_Parent(0) = "en-"

        ' This is the last full pack entry: 16 + 78 = 94. The hyphenation group begins in the next
        ' slot, 95.
        Number_of_Language_Codes_IE10 = count

        ' From here on, ShortL holds two-letter codes, or the full tag where two letters would not
        ' tell the Portuguese variants apart. Most entries in this group set no parent, so all
        ' three IE10_Parent slots stay Nothing. Only English and German set one. Languages from
        ' the earlier groups appear again under their new ShortL; ca-ES, for example, is at 4 and
        ' again at 96.
        count = count + 1
        ' Only the two Portuguese hyphenation rows use the full tag as ShortL. LongName also
        ' differs between groups: "Brazilian-Portuguese" here against "Portuguese (Brazilian)" at
        ' 70. LongName therefore does not match across groups for the same LongL.
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "pt-BR"
        languages(count).LongL = "pt-BR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Brazilian-Portuguese"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ca"
        languages(count).LongL = "ca-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Catalan"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "cs"
        languages(count).LongL = "cs-CZ"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Czech"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "da"
        languages(count).LongL = "da-DK"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Danish"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nl"
        languages(count).LongL = "nl-NL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Dutch"
        ' en-US appears only in this group. No row in the first two groups has an English LongL,
        ' even though en- is the most common parent there.
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "en"
        languages(count).LongL = "en-US"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "English"
        ' English is one of only two hyphenation entries with a parent. Its parent is its own
        ' prefix.
        languages(count).IE10_Parent(0) = "en-"
        ' Up to Turkish, this group follows alphabetical order of LongName, which is why
        ' European-Portuguese sits between English and French. Spanish breaks that order by coming
        ' last.
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "pt-PT"
        languages(count).LongL = "pt-PT"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "European-Portuguese"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "fr"
        languages(count).LongL = "fr-FR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "French"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "de"
        languages(count).LongL = "de-DE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "German"
        ' German is the other hyphenation entry with a parent, likewise its own prefix.
        languages(count).IE10_Parent(0) = "de-"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "it"
        languages(count).LongL = "it-IT"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Italian"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nb"
        languages(count).LongL = "nb-NO"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        ' This LongName spells Bokmaal with a plain double a, while the full pack row at 62 writes
        ' Bokmål. The two nb-NO rows carry different LongName text.
        languages(count).LongName = "Norwegian-Bokmaal"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "nn"
        languages(count).LongL = "nn-NO"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Norwegian-Nynorsk"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "pl"
        languages(count).LongL = "pl-PL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Polish"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ru"
        languages(count).LongL = "ru-RU"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Russian"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "sv"
        languages(count).LongL = "sv-SE"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Swedish"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' Turkish at 110 is the last row in alphabetical order. The Spanish block after it must
        ' stay last, because both boundary fields below read count right after it.
        languages(count).ShortL = "tr"
        languages(count).LongL = "tr-TR"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Turkish"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "es"
        languages(count).LongL = "es-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        ' LongName "Spanish" is capitalised here but written "spanish" in the spelling row at 114.
        ' The two rows have the same ShortL and LongL.
        languages(count).LongName = "Spanish"

        ' Both take count right after the Spanish entry, so both are 111 and the Spanish index
        ' points at that row. An entry added between the Spanish entry and this line would move
        ' both values, and the Spanish index would then point at the new row.
        Spanish_Number_of_Language_Codes_IE10_Hyphenation = count
        ' The hyphenation range runs from Number_of_Language_Codes_IE10 + 1 up to and including
        ' this value, 95 to 111. Its size is 111 − 94 = 17.
        End_Number_of_Language_Codes_IE10_Hyphenation = count

        ' The spelling entries take slots 112 to 114, right after the hyphenation end boundary of
        ' 111.
        count = count + 1
        ' Arabic opens the spelling group at slot 112. Like most hyphenation rows, it sets no
        ' parent, so all three IE10_Parent slots stay Nothing. Its LongL, ar-SA, also appears at
        ' 19 with ShortL "ara".
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "ar"
        languages(count).LongL = "ar-SA"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Arabic"
        count = count + 1
        ReDim languages(count).IE10_Parent(2)
        ' Hebrew at 113 repeats he-IL from slot 38, where ShortL is "heb". Here ShortL is the
        ' two-letter "he".
        languages(count).ShortL = "he"
        languages(count).LongL = "he-IL"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        languages(count).LongName = "Hebrew"
        ' Spanish is listed a second time, at 114, so the spelling range 112 to 114 contains it.
        ' The hyphenation range already holds it at 111.
        count = count + 1
        ' This row and the one at 111 share ShortL "es" and LongL "es-ES". Only the slot, and so
        ' the boundary range that holds it, tells them apart.
        ReDim languages(count).IE10_Parent(2)
        languages(count).ShortL = "es"
        languages(count).LongL = "es-ES"
        languages(count).is_x86 = True
        languages(count).is_x64 = True
        ' The lowercase "spanish" is stored exactly as typed. None of the three spelling rows sets
        ' a parent, so none of them holds fallback data.
        languages(count).LongName = "spanish"

        ' 114 entries in all, leaving slots 115 to 200 unused; that is room for 86 more before the
        ' array bound is hit.
        End_Number_of_Language_Codes_IE10_Spelling = count

        ' This is assigned only after the last entry, so the module field never holds a partly
        ' filled table from this call. Arrays are reference types, so the field and the local name
        ' the same array and no entries are copied. Slot 0 and slots 115 to 200 hold default
        ' values, with ShortL and IE10_Parent both Nothing.
        Language_codes_IE10 = languages
    End Sub
End Module
