' Keeps running totals, compares and parses four-part versions, and marks packages that belong to
' one chosen component. Check_XX_State is the main path: it sets up a progress bar on getop2,
' walks Packinput from 1 to DataLines, and picks each package's flag for the component named by
' XX_text. For each flagged package it rewrites StatusOfPack and appends advice to
' StatusInfoOfPack. The shared DVD_Image flag changes that advice for a few packages. The updated
' array then goes to Cal_counters.
Partial Module MainProgram

    ''' <summary>
    ''' Adds each count to the shared Counters_in, Counters_new, Counters_ADD and Counters_remove
    ''' arrays at the same index, so repeated calls accumulate; index must lie within the bounds of
    ''' all four arrays.
    ''' </summary>
    Public Sub add_counters(ByVal index As Integer, ByVal count_in As Integer, ByVal count_ref As Integer, ByVal count_Add As Integer, ByVal count_remove As Integer, Optional ByVal CatFound As Boolean = True)
        Counters_in(index) += count_in
        Counters_new(index) += count_ref
        Counters_ADD(index) += count_Add
        Counters_remove(index) += count_remove
    End Sub

    ''' <summary>
    ''' Compares field by field in the order Major, Minor, Build, Revision and stops at the first
    ''' difference, giving 1 if Version1 is larger, -1 if smaller, 0 if all four match; e.g.
    ''' 6.1.7601.0 against 6.1.7600.9 differs first at Build, so 1.
    ''' </summary>
    Public Function CompVersion(ByRef Version1 As Version, ByRef Version2 As Version) As Integer
        Dim result As Integer

        ' Every branch below overwrites this value, so only 1, -1 or 0 can be returned.
        result = 2
        If Version1.Major > Version2.Major Then
            result = 1
        ElseIf Version1.Major < Version2.Major Then
            result = -1
        ElseIf Version1.Minor > Version2.Minor Then
            result = 1
        ElseIf Version1.Minor < Version2.Minor Then
            result = -1
        ElseIf Version1.Build > Version2.Build Then
            result = 1
        ElseIf Version1.Build < Version2.Build Then
            result = -1
        ElseIf Version1.Revision > Version2.Revision Then
            result = 1
        ElseIf Version1.Revision < Version2.Revision Then
            result = -1
        Else
            result = 0
        End If

        Return result
    End Function

    ''' <summary>
    ''' Splits the text into up to four numeric parts; e.g. "6.1.7601.17514 extra" gives 6, 1, 7601,
    ''' 17514, while "6.1" sets only Major and Minor; a non-numeric part makes CInt throw.
    ''' </summary>
    Public Function Get_Version(ByVal TextVersion As String) As Version
        Dim result As Version
        Dim pos As Integer

        ' Parts that the text does not reach keep the values they have in Version0.
        result = Version0
        pos = InStr(TextVersion, ".")
        ' With no further dot, the whole remaining text is this part, and parsing ends here.
        If pos = 0 Then
            result.Major = CInt(TextVersion)
            Return result
        ElseIf pos = 1 Then
            result.Major = 0
        Else
            result.Major = CInt(Mid(TextVersion, 1, pos - 1))
        End If
        ' Drops the part just read and its dot; Mid past the end of the string yields an empty
        ' string.
        TextVersion = Mid(TextVersion, pos + 1)

        pos = InStr(TextVersion, ".")
        If pos = 0 Then
            result.Minor = CInt(TextVersion)
            Return result
        ElseIf pos = 1 Then
            result.Minor = 0
        Else
            result.Minor = CInt(Mid(TextVersion, 1, pos - 1))
        End If
        TextVersion = Mid(TextVersion, pos + 1)

        pos = InStr(TextVersion, ".")
        If pos = 0 Then
            result.Build = CInt(TextVersion)
            Return result
        ElseIf pos = 1 Then
            result.Build = 0
        Else
            result.Build = CInt(Mid(TextVersion, 1, pos - 1))
        End If
        TextVersion = Mid(TextVersion, pos + 1)

        ' The last part ends at a space instead of a dot, so any trailing words after the revision
        ' are ignored.
        pos = InStr(TextVersion, " ")
        If pos = 0 Then
            result.Revision = CInt(TextVersion)
            Return result
        ElseIf pos = 1 Then
            result.Revision = 0
        Else
            result.Revision = CInt(Mid(TextVersion, 1, pos - 1))
        End If
        TextVersion = Mid(TextVersion, pos + 1)

        Return result
    End Function

    ''' <summary>
    ''' Packinput is indexed from 1 to DataLines, and each package's own flag selects it for the
    ''' component named by XX_text. Check_for_XX_checked chooses between forcing removal statuses
    ''' and only appending advice text.
    ''' </summary>
    Public Sub Check_XX_State(ByVal XX_text As String, ByVal Check_for_XX_checked As Boolean, ByRef Packinput As Package(), ByVal DataLines As Long, ByRef getop2 As Get_Check_Options2, ByRef getop1 As Get_Check_Options1)
        Dim Is_XX_update As Boolean = False

        Dim XX_text_IE11 As String = XX_text
        With getop2
            .Action_Text.Text = "Checking " + XX_text + " updates"
            .ProgressBar1.Visible = False
            .ProgressBar1.Maximum = CInt(DataLines)
            .ProgressBar1.Minimum = 0
            .ProgressBar1.Value = 0
            ' The step is at least 20; e.g. DataLines 500 gives 5 * 2 * 10 = 100, while 50 gives
            ' Max(0.5, 1) * 20 = 20.
            .ProgressBar1.Step = CInt(Math.Max(DataLines / 100, 1) * 2 * 10)
            .Update()
        End With

        For i As Long = 1 To DataLines
            With Packinput(CInt(i))
                ' Redraws only when i has moved a full step past the last shown value, and on the
                ' first and last package, which keeps form updates rare on long lists.
                If i >= getop2.ProgressBar1.Value + getop2.ProgressBar1.Step Or i = 1 Or i = DataLines Then
                    getop2.ProgressBar1.Value = CInt(i)
                    getop2.Update()
                End If

                ' XX_text is the same for every package, so each pass takes the same branch; a
                ' name with no branch leaves Is_XX_update False and changes no package.
                Select Case XX_text
                    Case "IE8"
                        Is_XX_update = .Is_IE8_update
                        ' For older IE versions, this holds the newer versions whose presence
                        ' makes the package removable, for use in the advice text.
                        XX_text_IE11 = "IE9/IE10/IE11"
                    Case "IE9"
                        Is_XX_update = .Is_IE9_update
                        XX_text_IE11 = "IE10/IE11"
                    Case "IE10"
                        Is_XX_update = .Is_IE10_update
                        XX_text_IE11 = "IE11"
                    Case "IE11"
                        Is_XX_update = .Is_IE11_update
                    Case "RSAT"
                        Is_XX_update = .Is_RSAT_update
                    Case "ADLDS"
                        Is_XX_update = .Is_ADLDS_update
                    Case "VPC"
                        Is_XX_update = .Is_VPC_update
                    Case "WIF"
                        Is_XX_update = .Is_WIF_update
                    Case "WUC"
                        Is_XX_update = .Is_WUC_update
                    Case "ADFS 2.0"
                        Is_XX_update = .Is_ADFS_update
                    Case "MediaServer"
                        Is_XX_update = .Is_MediaServer_update
                    Case "iSCSI TargetDisk"
                        Is_XX_update = .Is_iSCSI_TargetDisk_update
                    Case ServerBPA
                        Is_XX_update = .Is_BPA_update
                        ' For BPA the advice names the package's own BPA name rather than XX_text.
                        XX_text_IE11 = .Is_BPA_Name
                    Case SystemReadiness
                        ' Shared addition flags need the package's addition name to match XX_text
                        ' too, since one flag serves many components.
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WinHelp
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case Fmapi
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case EssConnector
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WorkFolder
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case LockdownManager
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case MSAgent
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case NTBackup
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case BrowserChoice
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case DisableCoreParking
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case PlatformUpdate
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case DirectAccess20
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case RDP80
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case RDP81
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WindowsActivation
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case GetWindowsX
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WinMan30
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WinMan40
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WinMan50
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case WinMan51
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case SP2
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                    Case Telemetry
                        Is_XX_update = .Is_Other_Addition_update And .Is_Other_Addition_name = XX_text
                End Select

                If Is_XX_update = True Then
                    Dim Add_text As String
                    Dim Add_text_add As String
                    ' The IE texts differ: Add_text advises removal, while Add_text_add is
                    ' appended instead when the status already counts as installed or wanted.
                    If XX_text = "IE8" Or XX_text = "IE9" Or XX_text = "IE10" Then
                        Add_text = XX_text_IE11 & " present." & " You can remove this package for " & XX_text & "! "

                        Add_text_add = "Nevertheless, this is a package for " + XX_text + ", but " + XX_text_IE11 + " is/are installed! "
                        ' On an offline image, KB 976932 or a package pending uninstall cannot be
                        ' removed, so the advice is replaced and the status becomes REMOVEONLINE.
                        If DVD_Image = True And (.KB = 976932 Or .State = "Uninstall Pending") Then
                            Add_text = XX_text_IE11 & " present." & " You can NOT remove this package for " & XX_text & " offline! You must uninstall IE9/IE10/IE11 first or remove it online! "
                            .StatusOfPack = "REMOVEONLINE"
                        End If
                    Else
                        ' Packages added from the reference get no advice; others lose the ADD
                        ' half of REMOVE/ADD and get removal advice.
                        If .Is_added_from_Ref = False Then
                            If .StatusOfPack = "REMOVE/ADD" Then
                                .StatusOfPack = "REMOVE"
                            End If
                            Add_text = "You can remove this package for " & XX_text_IE11 & "! "
                        Else
                            Add_text = ""
                        End If
                        Add_text_add = ""
                    End If
                    ' Unchecked means the component's packages should go, so installed statuses
                    ' become REMOVE, wanted-but-missing ones become XXX, and unknown keeps its
                    ' value with /REMOVE appended.
                    If Check_for_XX_checked = False Then
                        Select Case .StatusOfPack
                            Case "OK", "OK/GDR", "REMOVE/ADD"
                                .StatusOfPack = "REMOVE"
                                ' Math.Abs makes a negated KB 976932 match as well.
                                If DVD_Image = True And Math.Abs(.KB) = 976932 Then
                                    .StatusOfPack = "REMOVEONLINE"
                                End If
                            Case "ADD/GDR", "ADD"
                                .StatusOfPack = "XXX"
                            Case "unknown"
                                .StatusOfPack = .StatusOfPack & "/REMOVE"
                        End Select

                        .StatusInfoOfPack = .StatusInfoOfPack & Add_text
                    Else
                        ' When checked, statuses are left as they are and only advice is added,
                        ' with the softer Add_text_add for OK-like or ADD states.
                        Select Case .StatusOfPack
                            Case "OK", "OK/GDR", "OK/ADD", "OK/LDR", "ADD"
                                .StatusInfoOfPack = .StatusInfoOfPack & Add_text_add
                            Case Else
                                .StatusInfoOfPack = .StatusInfoOfPack & Add_text
                        End Select
                    End If
                End If
            End With
        Next

        ' This runs only after every package's status has been set.
        Cal_counters(Packinput, DataLines)
    End Sub

End Module
