' Finds a package's download link in the Direct_Link table. A search key is built from a PCI or
' Internet Explorer tag plus the build number parsed from the filename, while Internet Explorer
' language packs go to separate lookups. The table entry matching the absolute KB number, the key
' and VersionText supplies the x64 or x86 link. Pack's build and filename are updated in place,
' and force_direct_link carries the entry's always-use flag.
Imports System.IO, Microsoft.Win32, System.Net


Partial Module MainProgram


    ''' <summary>
    ''' Returns "" with force_direct_link False when nothing matches.
    ''' </summary>
    Public Function Find_in_Direct_Links(ByRef Pack As Package, ByRef force_direct_link As Boolean) As String
        Dim i, n, j As Integer
        Dim search_ver As String = ""
        Find_in_Direct_Links = ""
        force_direct_link = False

        If Pack.filename.ToUpper().StartsWith("PCI") Then search_ver = "PCI"

        If Pack.Is_IE8_update Then search_ver = "IE8"


        ' Only KB 982861 is special: without a language it gets the "IE9 INSTALL" key, and with
        ' one the language-pack lookup answers instead; the IE10 and IE11 blocks below follow this
        ' pattern.
        If Pack.Is_IE9_update Then
            search_ver = "IE9"
            If Math.Abs(Pack.KB) = 982861 Then
                If Pack.Language = "" Then
                    search_ver = search_ver & " INSTALL"
                Else
                    Return Find_in_Direct_Links_IE9_LP(Pack, force_direct_link)
                End If
            End If
        End If

        If Pack.Is_IE10_update Then
            search_ver = "IE10"
            If Math.Abs(Pack.KB) = 2718695 Then
                If Pack.Language = "" Then
                    search_ver = search_ver & " INSTALL"
                Else
                    Return Find_in_Direct_Links_IE10_LP(Pack, force_direct_link)
                End If
            End If
            If Math.Abs(Pack.KB) = 2764913 Or Math.Abs(Pack.KB) = 2764916 Then Return Find_in_Direct_Links_IE10_LP(Pack, force_direct_link)
        End If

        If Pack.Is_IE11_update Then
            search_ver = "IE11"
            If Math.Abs(Pack.KB) = 2841134 Then
                If Pack.Language = "" Then
                    search_ver = search_ver & " INSTALL"
                Else
                    Return Find_in_Direct_Links_IE11_LP(Pack, force_direct_link)
                End If
            End If
            If Math.Abs(Pack.KB) = 2849696 Or Math.Abs(Pack.KB) = 2849697 Then Return Find_in_Direct_Links_IE11_LP(Pack, force_direct_link)
        End If

        ' The build sits between "-V" and "-<platform>": for "Windows6.1-KB123-v2-x86.msu", i=16
        ' and n=19, so Mid reads one character at 1-based position 19, giving 2 and the key "IE9
        ' v2" for an IE9 update.
        i = UCase(Pack.filename).IndexOf("-V")
        n = UCase(Pack.filename).IndexOf("-" & Pack.Platform.ToUpper())
        If i >= 0 Then
            If n - 2 - i > 0 Then
                j = CInt(Val(Mid(Pack.filename, i + 3, n - i - 2)))
                If j <> 0 Then Pack.Version.Build = j
            End If
            If search_ver = "" Then
                search_ver = CStr(Pack.Version.Build)
            Else
                search_ver = search_ver & " v" & CStr(Pack.Version.Build)
            End If
        End If

        ' The scan stops at the first larger number, so entries must be sorted ascending by
        ' number.
        For i = 1 To AnzDirectLinks
            With Direct_Link(i)
                If IsNothing(.ver) Then .ver = ""
                If .Nr = Math.Abs(Pack.KB) Then
                    If Not search_ver.Equals(.ver) Then GoTo nextloop
                    If .VersionText <> "" Then
                        If Pack.VersionText.Equals(.VersionText) Then
                            Pack.filename = Set_Filename(Pack, Not .VersionText = "")
                        Else
                            GoTo nextloop
                        End If
                    End If
                    ' Matching cab entries switch the filename extension from .msu to .cab.
                    If .cab = True Then Pack.filename = Pack.filename.Replace(".msu", ".cab")
                    If Foundation_is_x64 Then
                        Find_in_Direct_Links = .x64
                    Else
                        Find_in_Direct_Links = .x86
                    End If
                    ' Server-only entries return a quoted folder-and-filename path, but the result
                    ' is emptied when the path contains "hotfix2".
                    If .only_on_BRITENIX_server Then
                        Find_in_Direct_Links = Set_downloadfrom_folder_to_OLD_for_BAD()
                        Find_in_Direct_Links = """" & BRITENIX_path & Find_in_Direct_Links & "/" & Pack.filename & """"
                        If BRITENIX_path.Contains("hotfix2") Then
                            Find_in_Direct_Links = ""
                            .allways_use_this_link = True
                        End If
                    End If

                    force_direct_link = .allways_use_this_link

                    Exit For
                End If
                If .Nr > Math.Abs(Pack.KB) Then
                    Exit For
                End If
nextloop:
            End With
        Next

    End Function

End Module
