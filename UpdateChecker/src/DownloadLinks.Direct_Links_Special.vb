' Records two fixed download entries in the shared Direct_Link table, and builds download
' addresses for IE9, IE10 and IE11 language, hyphenation and spelling packages.
' Get_Direct_Links_Special raises the shared counter AnzDirectLinks before filling each slot, so
' each new entry goes just after the last one counted. The lookup functions match the package's
' language against per-version language code tables and build an address from a fixed folder plus
' an architecture or language code. When nothing matches they return the literal text "no download
' link", which callers must compare against. Set_Revision swaps a revision substring in a file
' name unless the new one is already there.
Partial Module DownloadLinks


    Sub Get_Direct_Links_Special()

        ' The counter goes up before the write, so it always points at the last filled slot;
        ' Direct_Link must already have room for these entries.
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).Nr = "Attack"
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/1/4/F/14FE12D0-7D89-45DE-BD98-EF497D66BE5D/Attack_Surface_Analyzer_x64.msi"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/1/4/F/14FE12D0-7D89-45DE-BD98-EF497D66BE5D/Attack_Surface_Analyzer_x86.msi"
        ' Only this entry gets a documentation address; the next one leaves doc unset and, like
        ' this one, keeps ver empty.
        Direct_Link(AnzDirectLinks).doc = "https://download.microsoft.com/download/1/4/F/14FE12D0-7D89-45DE-BD98-EF497D66BE5D/Attack_Surface_Analyzer_ReadMe.docx"


        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).Nr = "CodecPack"
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/A/1/F/A1F26927-3966-4E2E-A30A-DC78D3408527/MicrosoftCameraCodecPack-x64.msi"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/A/1/F/A1F26927-3966-4E2E-A30A-DC78D3408527/MicrosoftCameraCodecPack-x86.msi"

    End Sub


    Public Function Find_in_Direct_Links_IE9_LP(ByRef Pack As Package, ByRef force_direct_link As Boolean) As String

        'lp for IE9 need an answer
        'https://answers.microsoft.com/en-us/ie/forum/ie9_other_dirs-iewin7_install/ie9-language-packs/85d3f588-620d-46f0-98de-d62dfd61eb3d?tm=1315935568515

        For i = 1 To Number_of_Language_Codes_IE9
            ' This is an exact, case-sensitive comparison, unlike the IE10 and IE11 lookups, which
            ' upper-case both sides.
            If Pack.Language = Language_codes_IE9(i).LongL Then

                ' On a 64-bit foundation, a matched language whose table entry isn't marked is_x64
                ' still gets no address; a 32-bit foundation accepts every matched language.
                If Foundation_is_x64 = True And Language_codes_IE9(i).is_x64 = False Then Return "no download link"

                ' The address is the fixed folder plus the package's own file name, so filename
                ' must already hold the exact download name.
                Return "https://download.microsoft.com/download/0/F/5/0F5993C8-EE4B-480D-A9C0-3ACBAE0D52AF/" & Pack.filename
            End If
        Next


        ' Also reached when Number_of_Language_Codes_IE9 is below 1 and the loop body never runs.
        Return "no download link"
    End Function


    Public Function Find_in_Direct_Links_IE10_LP(ByRef Pack As Package, ByRef force_direct_link As Boolean) As String

        Dim lang As String
        Dim pl As String
        Dim p As String


        ' Because of Math.Abs, a KB stored as -2718695 is handled the same as 2718695. The three
        ' KB checks are independent, and a KB matching none of them falls through to "no download
        ' link".
        If Math.Abs(Pack.KB) = 2718695 Then

            For i = 1 To Number_of_Language_Codes_IE10
                If Pack.Language.ToUpper = Language_codes_IE10(i).LongL.ToUpper Then

                    ' The long code is lower-cased; for example, LongL "DE-DE" on an x86
                    ' foundation gives a name ending "LanguagePack-x86-de-de.msu".
                    lang = Language_codes_IE10(i).LongL.ToLower

                    If Foundation_is_x64 = True Then

                        pl = "/amd64fre"
                        p = "x64-"

                        'no language pack for xpvistax64.vhd

                    Else

                        pl = "/x86fre"
                        p = "x86-"

                    End If

                    Return "https://download.microsoft.com/download/D/9/A/D9ABFBAD-00CD-4C89-82AD-FFD9B9858538/IE10-Windows6.1-LanguagePack-" & p & lang & ".msu"

                End If
            Next

        End If

        If Math.Abs(Pack.KB) = 2764913 Then

            ' Hyphenation and spelling entries sit after the first Number_of_Language_Codes_IE10
            ' slots of the same table, so the scan starts just past the language-pack range.
            For i = Number_of_Language_Codes_IE10 + 1 To End_Number_of_Language_Codes_IE10_Hyphenation
                If Pack.Language.ToUpper = Language_codes_IE10(i).LongL.ToUpper Then

                    ' These file names use the short code, not the long one.
                    lang = Language_codes_IE10(i).ShortL

                    Return "http://download.microsoft.com/download/B/3/9/B39C9E62-5C64-4D7B-AFB3-D01EDD23BB98/IE-Hyphenation-" & lang & ".msu"

                End If
            Next

        End If

        If Math.Abs(Pack.KB) = 2764916 Then

            ' The start index is the same as for hyphenation, but the scan stops at its own end
            ' index.
            For i = Number_of_Language_Codes_IE10 + 1 To End_Number_of_Language_Codes_IE10_Spelling
                If Pack.Language.ToUpper = Language_codes_IE10(i).LongL.ToUpper Then

                    lang = Language_codes_IE10(i).ShortL

                    Return "http://download.microsoft.com/download/4/8/C/48CA86E9-96CB-4F7F-BBAA-82ACE5060F50/IE-Spelling-" & lang & ".msu"

                End If
            Next

        End If

        Return "no download link"
    End Function


    Public Function Find_in_Direct_Links_IE11_LP(ByRef Pack As Package, ByRef force_direct_link As Boolean) As String

        Dim lang As String
        Dim pl As String
        Dim p As String


        If Math.Abs(Pack.KB) = 2841134 Then

            For i = 1 To Number_of_Language_Codes_IE11
                If Pack.Language.ToUpper = Language_codes_IE11(i).LongL.ToUpper Then

                    lang = Language_codes_IE11(i).LongL.ToLower

                    If Foundation_is_x64 = True Then

                        pl = "/amd64fre"
                        p = "x64-"

                        'no language pack for xpvistax64.vhd

                    Else

                        pl = "/x86fre"
                        p = "x86-"

                    End If


                    Return "https://download.microsoft.com/download/3/9/F/39F783C9-FD20-4796-A8AD-62447AF3182C/IE11-Windows6.1-LanguagePack-" & p & lang & ".msu"

                End If
            Next

        End If

        If Math.Abs(Pack.KB) = 2849697 Then

            ' As in the IE10 lookup, the scan starts past the language-pack entries of the IE11
            ' table.
            For i = Number_of_Language_Codes_IE11 + 1 To End_Number_of_Language_Codes_IE11_Hyphenation
                If Pack.Language.ToUpper = Language_codes_IE11(i).LongL.ToUpper Then

                    lang = Language_codes_IE11(i).ShortL

                    Return "http://download.microsoft.com/download/4/0/E/40E0AF15-3404-4C1E-8FB3-2DE7087F01F7/IE-Hyphenation-" & lang & ".msu"

                End If
            Next

        End If

        If Math.Abs(Pack.KB) = 2849696 Then

            For i = Number_of_Language_Codes_IE11 + 1 To End_Number_of_Language_Codes_IE11_Spelling
                If Pack.Language.ToUpper = Language_codes_IE11(i).LongL.ToUpper Then

                    lang = Language_codes_IE11(i).ShortL

                    Return "http://download.microsoft.com/download/B/D/9/BD9A7786-6C54-4425-BE04-7914E5D77FBC/IE-Spelling-" & lang & ".msu"

                End If
            Next

        End If


        Return "no download link"
    End Function


    Public Function Set_Revision(ByRef filename As String, olds As String, news As String) As String


        ' This check prevents a second replacement. For example, "pkg-r1" with olds "r1" and news
        ' "r2" gives "pkg-r2", and calling again with "pkg-r2" returns it unchanged.
        If filename.Contains(news) Then

            Return filename

        Else

            ' Every occurrence of olds is replaced, and if olds is absent the name comes back as
            ' it was. The ByRef argument itself is not changed; only the returned string carries
            ' the new name.
            Return filename.Replace(olds, news)

        End If


    End Function


End Module
