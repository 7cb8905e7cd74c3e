' Keeps two groups of component checkboxes in step with their group box and with what MainProgram
' reports as installed. Ticking a group box first saves each member's Checked state into the
' matching OLD_ field, then resets the group to its standard values, then ticks and locks every
' member whose change_possible flag is set. Unticking it resets the group again and puts the saved
' states back, but only on members whose change_possible flag is set.
' Set_Standard_Values_ServerAdditions builds those standard values for the four server components
' from MainProgram's installed, DVD_Image and readd_ALL flags, and also sets each component's
' label text, colour and tooltip. In both directions the reset has to come after the snapshot,
' because it overwrites Checked.
Partial Public Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

    Dim n As Boolean

    ''' <summary>
    ''' Runs whenever the group box changes, whether the user clicks it or code sets its Checked,
    ''' and takes its branch from the new state. In both branches
    ''' Set_Standard_Values_Other_Additions runs, and this handler sets Enabled only when it locks
    ''' members in the ticked branch. So in the unticked branch every member's enabled state comes
    ''' from that reset.
    ''' </summary>
    Private Sub Other_Addition_click(sender As Object, e As EventArgs) Handles Check_for_Other_Addition.CheckedChanged
        If Check_for_Other_Addition.Checked Then
            ' These snapshots must be taken before Set_Standard_Values_Other_Additions runs below,
            ' because that call rewrites the Checked states. Without them, the user's own choices
            ' could not be put back when the group box is unticked.
            OLD_Check_for_SystemReadiness_Checked = Check_for_SystemReadiness.Checked
            OLD_Check_for_WinHelp_Checked = Check_for_WinHelp.Checked
            OLD_Check_for_Fmapi_Checked = Check_for_Fmapi.Checked
            OLD_Check_for_EssConnector_Checked = Check_for_EssConnector.Checked
            OLD_Check_for_WorkFolder_Checked = Check_for_WorkFolder.Checked
            OLD_Check_for_LockdownManager_Checked = Check_for_LockdownManager.Checked
            OLD_Check_for_SP2_Checked = Check_for_SP2.Checked
            OLD_Check_for_MSAgent_Checked = Check_for_MSAgent.Checked
            OLD_Check_for_NTBackup_Checked = Check_for_NTBackup.Checked
            OLD_Check_for_BrowserChoice_Checked = Check_for_BrowserChoice.Checked
            OLD_Check_for_PlatformUpdate_Checked = Check_for_PlatformUpdate.Checked
            OLD_Check_for_DirectAccess20_Checked = Check_for_DirectAccess20.Checked
            OLD_Check_for_RDP80_Checked = Check_for_RDP80.Checked
            OLD_Check_for_RDP81_Checked = Check_for_RDP81.Checked
            OLD_Check_for_WindowsActivation_Checked = Check_for_WindowsActivation.Checked
            OLD_Check_for_GetWindowsX_Checked = Check_for_GetWindowsX.Checked
            OLD_Check_for_Telemetry_Checked = Check_for_Telemetry.Checked
            OLD_Check_for_WinMan30_Checked = Check_for_WinMan30.Checked
            OLD_Check_for_WinMan40_Checked = Check_for_WinMan40.Checked
            OLD_Check_for_WinMan50_Checked = Check_for_WinMan50.Checked
            OLD_Check_for_WinMan51_Checked = Check_for_WinMan51.Checked
            Set_Standard_Values_Other_Additions()
            ' Each member the user could otherwise change is ticked and disabled, so the whole
            ' group stays selected and cannot be narrowed while the group box is on. Members whose
            ' change is not possible keep the state the reset gave them.
            If SystemReadiness_change_possible Then
                Check_for_SystemReadiness.Enabled = False
                Check_for_SystemReadiness.Checked = True
            End If
            If WinHelp_change_possible Then
                Check_for_WinHelp.Enabled = False
                Check_for_WinHelp.Checked = True
            End If
            If Fmapi_change_possible Then
                Check_for_Fmapi.Enabled = False
                Check_for_Fmapi.Checked = True
            End If
            If EssConnector_change_possible Then
                Check_for_EssConnector.Enabled = False
                Check_for_EssConnector.Checked = True
            End If
            If WorkFolder_change_possible Then
                Check_for_WorkFolder.Enabled = False
                Check_for_WorkFolder.Checked = True
            End If
            If LockdownManager_change_possible Then
                Check_for_LockdownManager.Enabled = False
                Check_for_LockdownManager.Checked = True
            End If
            If SP2_change_possible Then
                Check_for_SP2.Enabled = False
                Check_for_SP2.Checked = True
            End If
            If MSAgent_change_possible Then
                Check_for_MSAgent.Enabled = False
                Check_for_MSAgent.Checked = True
            End If
            If NTBackup_change_possible Then
                Check_for_NTBackup.Enabled = False
                Check_for_NTBackup.Checked = True
            End If
            If BrowserChoice_change_possible Then
                Check_for_BrowserChoice.Enabled = False
                Check_for_BrowserChoice.Checked = True
            End If
            If PlatformUpdate_change_possible Then
                Check_for_PlatformUpdate.Enabled = False
                Check_for_PlatformUpdate.Checked = True
            End If
            If DirectAccess20_change_possible Then
                Check_for_DirectAccess20.Enabled = False
                Check_for_DirectAccess20.Checked = True
            End If
            If RDP80_change_possible Then
                Check_for_RDP80.Enabled = False
                Check_for_RDP80.Checked = True
            End If
            If RDP81_change_possible Then
                Check_for_RDP81.Enabled = False
                Check_for_RDP81.Checked = True
            End If
            If WindowsActivation_change_possible Then
                Check_for_WindowsActivation.Enabled = False
                Check_for_WindowsActivation.Checked = True
            End If
            If GetWindowsX_change_possible Then
                Check_for_GetWindowsX.Enabled = False
                Check_for_GetWindowsX.Checked = True
            End If
            If Telemetry_change_possible Then
                Check_for_Telemetry.Enabled = False
                Check_for_Telemetry.Checked = True
            End If
            If WinMan30_change_possible Then
                Check_for_WinMan30.Enabled = False
                Check_for_WinMan30.Checked = True
            End If
            If WinMan40_change_possible Then
                Check_for_WinMan40.Enabled = False
                Check_for_WinMan40.Checked = True
            End If
            If WinMan50_change_possible Then
                Check_for_WinMan50.Enabled = False
                Check_for_WinMan50.Checked = True
            End If
            If WinMan51_change_possible Then
                Check_for_WinMan51.Enabled = False
                Check_for_WinMan51.Checked = True
            End If
        Else
            ' Example: WinHelp is changeable and the user had it unticked. Ticking the group saved
            ' False and forced WinHelp ticked and disabled. Unticking now resets it and then sets
            ' Checked back to False, while Enabled stays whatever the reset chose.
            Set_Standard_Values_Other_Additions()
            'MEMO: OLD values restoration depends, whether the value CAN be changed or not. If the value may not not be changed, the old value REMAINS (because the REAL, underlying values might have changed in the meantime). If the value CAN be changed, then it HAS TO be restored to the value, which was/is temporarily set to disable the change!
            If SystemReadiness_change_possible Then Check_for_SystemReadiness.Checked = OLD_Check_for_SystemReadiness_Checked
            If WinHelp_change_possible Then Check_for_WinHelp.Checked = OLD_Check_for_WinHelp_Checked
            If Fmapi_change_possible Then Check_for_Fmapi.Checked = OLD_Check_for_Fmapi_Checked
            If EssConnector_change_possible Then Check_for_EssConnector.Checked = OLD_Check_for_EssConnector_Checked
            If WorkFolder_change_possible Then Check_for_WorkFolder.Checked = OLD_Check_for_WorkFolder_Checked
            If LockdownManager_change_possible Then Check_for_LockdownManager.Checked = OLD_Check_for_LockdownManager_Checked
            If SP2_change_possible Then Check_for_SP2.Checked = OLD_Check_for_SP2_Checked
            If MSAgent_change_possible Then Check_for_MSAgent.Checked = OLD_Check_for_MSAgent_Checked
            If NTBackup_change_possible Then Check_for_NTBackup.Checked = OLD_Check_for_NTBackup_Checked
            If BrowserChoice_change_possible Then Check_for_BrowserChoice.Checked = OLD_Check_for_BrowserChoice_Checked
            If PlatformUpdate_change_possible Then Check_for_PlatformUpdate.Checked = OLD_Check_for_PlatformUpdate_Checked
            If DirectAccess20_change_possible Then Check_for_DirectAccess20.Checked = OLD_Check_for_DirectAccess20_Checked
            If RDP80_change_possible Then Check_for_RDP80.Checked = OLD_Check_for_RDP80_Checked
            If RDP81_change_possible Then Check_for_RDP81.Checked = OLD_Check_for_RDP81_Checked
            If WindowsActivation_change_possible Then Check_for_WindowsActivation.Checked = OLD_Check_for_WindowsActivation_Checked
            If GetWindowsX_change_possible Then Check_for_GetWindowsX.Checked = OLD_Check_for_GetWindowsX_Checked
            If Telemetry_change_possible Then Check_for_Telemetry.Checked = OLD_Check_for_Telemetry_Checked
            If WinMan30_change_possible Then Check_for_WinMan30.Checked = OLD_Check_for_WinMan30_Checked
            If WinMan40_change_possible Then Check_for_WinMan40.Checked = OLD_Check_for_WinMan40_Checked
            If WinMan50_change_possible Then Check_for_WinMan50.Checked = OLD_Check_for_WinMan50_Checked
            If WinMan51_change_possible Then Check_for_WinMan51.Checked = OLD_Check_for_WinMan51_Checked
        End If
    End Sub

    ''' <summary>
    ''' Follows the same save, reset, force and restore sequence as Other_Addition_click, applied to
    ''' the four server components and using Set_Standard_Values_ServerAdditions as the reset.
    ''' </summary>
    Private Sub Server_Addition_click(sender As Object, e As EventArgs) Handles Check_for_ServerAddition.CheckedChanged
        If Check_for_ServerAddition.Checked Then
            OLD_Check_for_ADFS_Checked = Check_for_ADFS.Checked
            OLD_Check_for_MediaServer_Checked = Check_for_MediaServer.Checked
            OLD_Check_for_iSCSI_TargetDisk_Checked = Check_for_iSCSI_TargetDisk.Checked
            OLD_Check_for_ServerBPA_Checked = Check_for_ServerBPA.Checked
            Set_Standard_Values_ServerAdditions()
            ' ADFS has two extra conditions: it is forced only when it is not installed and the
            ' run is not from a DVD image. Example: change possible, not installed and DVD_Image
            ' True gives True And True And False = False, so ADFS keeps the unticked, disabled
            ' state the reset gives it for a DVD image. When ADFS is installed, the reset has
            ' already ticked and locked it.
            If ADFS_change_possible And Not MainProgram.ADFS_is_installed And Not MainProgram.DVD_Image Then
                Check_for_ADFS.Enabled = False
                Check_for_ADFS.Checked = True
            End If
            If MediaServer_change_possible Then
                Check_for_MediaServer.Enabled = False
                Check_for_MediaServer.Checked = True
            End If
            If iSCSI_TargetDisk_change_possible Then
                Check_for_iSCSI_TargetDisk.Enabled = False
                Check_for_iSCSI_TargetDisk.Checked = True
            End If
            If ServerBPA_change_possible Then
                Check_for_ServerBPA.Enabled = False
                Check_for_ServerBPA.Checked = True
            End If
        Else
            ' The ADFS restore checks only ADFS_change_possible. It therefore sets the saved state
            ' even in the installed and DVD cases, which the ticking branch left untouched.
            Set_Standard_Values_ServerAdditions()
            'MEMO: OLD values restoration depends, whether the value CAN be changed or not. If the value may not not be changed, the old value REMAINS (because the REAL, underlying values might have changed in the meantime). If the value CAN be changed, then it HAS TO be restored to the value, which was/is temporarily set to disable the change!
            If ADFS_change_possible Then Check_for_ADFS.Checked = OLD_Check_for_ADFS_Checked
            If MediaServer_change_possible Then Check_for_MediaServer.Checked = OLD_Check_for_MediaServer_Checked
            If iSCSI_TargetDisk_change_possible Then Check_for_iSCSI_TargetDisk.Checked = OLD_Check_for_iSCSI_TargetDisk_Checked
            If ServerBPA_change_possible Then Check_for_ServerBPA.Checked = OLD_Check_for_ServerBPA_Checked
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the baseline state of the four server components, each by the same pattern. An
    ''' installed component is ticked, locked and labelled found. Otherwise its label turns red and
    ''' reads not found, the box is unticked, and the box is enabled only if its change_possible
    ''' flag allows. Each label then copies its box's tooltip and is made visible.
    ''' </summary>
    Private Sub Set_Standard_Values_ServerAdditions()
        If MainProgram.ADFS_is_installed Then
            Check_for_ADFS.Checked = True
            Check_for_ADFS.Enabled = False
            ADFS_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_ADFS, "ADFS 2.0 found!" & vbCrLf & "You cannot uncheck this box!")
        Else
            ADFS_TEXT.ForeColor = Color.Red
            Check_for_ADFS.Checked = False
            ADFS_TEXT.Text = "not found"
            If Not ADFS_change_possible Then
                Check_for_ADFS.Enabled = False
                ToolTip1.SetToolTip(Check_for_ADFS, "Doesn't apply!" & vbCrLf & "Foundation does not support ADFS 2.0. You cannot check this box!")
            Else
                ' When a change is possible, the box is locked while MainProgram.readd_ALL is set:
                ' readd_ALL True gives Enabled False, and False gives Enabled True.
                Check_for_ADFS.Enabled = Not MainProgram.readd_ALL   'invert
                ToolTip1.SetToolTip(Check_for_ADFS, "ADFS 2.0 not found!" & vbCrLf & "If this box is unchecked, ADFS 2.0 updates will be treated as removable!" & vbCrLf & "If you check this box, BRITENIX will search for missing ADFS 2.0 updates!")
                ' This check comes after the general case so that, for a DVD image, it overrides
                ' both the enabled state and the tooltip set just above, leaving ADFS unticked and
                ' locked.
                If MainProgram.DVD_Image Then
                    Check_for_ADFS.Enabled = False
                    Check_for_ADFS.Checked = False
                    ToolTip1.SetToolTip(Check_for_ADFS, "DVD prohibited!")
                End If
            End If
        End If
        ' Copied only after all branches have run, so the label's tooltip matches whatever the box
        ' ended with, including the DVD override.
        ToolTip1.SetToolTip(ADFS_TEXT, ToolTip1.GetToolTip(Check_for_ADFS))
        ADFS_TEXT.Visible = True
        ' MediaServer follows the ADFS pattern without the readd_ALL and DVD cases. Its installed
        ' branch sets no tooltip, so the copy to the label below takes whatever tooltip the box
        ' already carries.
        If MainProgram.MediaServer_is_installed Then
            Check_for_MediaServer.Checked = True
            Check_for_MediaServer.Enabled = False
            MediaServer_TEXT.Text = "found"
        Else
            MediaServer_TEXT.ForeColor = Color.Red
            Check_for_MediaServer.Checked = False
            MediaServer_TEXT.Text = "not found"
            If Not MediaServer_change_possible Then
                Check_for_MediaServer.Enabled = False
                ToolTip1.SetToolTip(Check_for_MediaServer, "Doesn't apply!" & vbCrLf & "Foundation does not support Media Server. You cannot check this box!")
            Else
                Check_for_MediaServer.Enabled = True
                ToolTip1.SetToolTip(Check_for_MediaServer, "Media Server not found!" & vbCrLf & "If this box is unchecked, Media Server updates will be treated as removable!" & vbCrLf & "If you check this box, BRITENIX will search for missing Media Server updates!")
            End If
        End If
        ToolTip1.SetToolTip(MediaServer_TEXT, ToolTip1.GetToolTip(Check_for_MediaServer))
        MediaServer_TEXT.Visible = True
        If MainProgram.iSCSI_TargetDisk_is_installed Then
            Check_for_iSCSI_TargetDisk.Checked = True
            Check_for_iSCSI_TargetDisk.Enabled = False
            iSCSI_TargetDisk_TEXT.Text = "found"
        Else
            iSCSI_TargetDisk_TEXT.ForeColor = Color.Red
            Check_for_iSCSI_TargetDisk.Checked = False
            iSCSI_TargetDisk_TEXT.Text = "not found"
            ' When iSCSI TargetDisk cannot be changed, MainProgram.Foundation_is_Server picks the
            ' tooltip: the text asking for SP2 first, or the doesn't-apply text otherwise.
            If Not iSCSI_TargetDisk_change_possible Then
                Check_for_iSCSI_TargetDisk.Enabled = False
                If MainProgram.Foundation_is_Server Then
                    ToolTip1.SetToolTip(Check_for_iSCSI_TargetDisk, "Install ""SP2"" first!")
                Else
                    ToolTip1.SetToolTip(Check_for_iSCSI_TargetDisk, "Doesn't apply!" & vbCrLf & "Foundation does not support iSCSI TargetDisk. You cannot check this box!")
                End If
            Else
                Check_for_iSCSI_TargetDisk.Enabled = True
                ToolTip1.SetToolTip(Check_for_iSCSI_TargetDisk, "WARNING: may cause problems with some backup programs!!!!!!" & vbCrLf & "         iSCSI TargetDisk not found!" & vbCrLf & "         If this box is unchecked, iSCSI TargetDisk updates will be treated as removable!" & vbCrLf & "         If you check this box, BRITENIX will search for missing iSCSI TargetDisk updates!")
            End If
        End If
        ToolTip1.SetToolTip(iSCSI_TargetDisk_TEXT, ToolTip1.GetToolTip(Check_for_iSCSI_TargetDisk))
        iSCSI_TargetDisk_TEXT.Visible = True
        If MainProgram.ServerBPA_is_installed Then
            Check_for_ServerBPA.Checked = True
            Check_for_ServerBPA.Enabled = False
            ServerBPA_TEXT.Text = "found"
            ' For an installed ServerBPA, the tooltip is built here. MainProgram.ServerBPA_Txt is
            ' appended after a blank line only when it is not empty. For example, a two-line text
            ' gives the found line, an empty line, and then those two lines.
            Dim A As String = "ServerBPA found! "
            If Not MainProgram.ServerBPA_Txt = "" Then
                A &= vbCrLf & vbCrLf & MainProgram.ServerBPA_Txt
            End If
            ToolTip1.SetToolTip(Check_for_ServerBPA, A)
        Else
            ServerBPA_TEXT.ForeColor = Color.Red
            Check_for_ServerBPA.Checked = False
            ServerBPA_TEXT.Text = "not found"
            If Not ServerBPA_change_possible Then
                Check_for_ServerBPA.Enabled = False
                ToolTip1.SetToolTip(Check_for_ServerBPA, "Doesn't apply!" & vbCrLf & "Foundation does not support ServerBPA. You cannot check this box!")
            Else
                Check_for_ServerBPA.Enabled = True
                ToolTip1.SetToolTip(Check_for_ServerBPA, "ServerBPA not found!" & vbCrLf & "If this box is unchecked, ServerBPA updates will be treated as removable!" & vbCrLf & "If you check this box, BRITENIX will search for missing ServerBPA updates!")
            End If
        End If
        ToolTip1.SetToolTip(ServerBPA_TEXT, ToolTip1.GetToolTip(Check_for_ServerBPA))
        ServerBPA_TEXT.Visible = True
    End Sub

End Class
