' Sets up the optional-components section of a Windows Forms options dialog. For each component it
' sets a check box, a status label next to it, and a tooltip that both controls share, all from
' detection flags stored on the form. Each block works the same way. The installed flag first
' decides between checked and locked, or unchecked with a red "not found" label. Platform flags
' such as embedded, Server Core or server then decide whether the box may be checked. Override
' blocks, such as the DVD image and framework rules, run afterwards and overwrite what the first
' step wrote. The label copies its tooltip from the check box only after a block's last tooltip
' change, so the two stay identical. The method also writes several *_change_possible fields and
' reads others, so its result depends on those flags being set before it is called.
Partial Public Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites Checked, Enabled, label text and tooltips for each component from the current
    ''' flags, so a repeat call replaces any choices the user made on these boxes. Blocks are
    ''' independent except for the management framework ones, where later versions hide or lock
    ''' earlier ones.
    ''' </summary>
    Private Sub Set_Standard_Values_Other_Additions()
        ' This local is False and nothing here changes it. It is only read together with
        ' Foundation_is_Embedded in the 5.0 and 5.1 blocks, so as set, embedded systems take the
        ' same enabled path as other systems for those two boxes.
        Dim WinMan5x_blocked_for_Embedded As Boolean
        WinMan5x_blocked_for_Embedded = False
        ' Reused by all four management framework blocks and recomputed before each one. It is
        ' False only when the current-system mode lacks that block's .NET prerequisite, and for
        ' 5.1 also when 3.0 is installed. A False value forces the block into its "prohibited"
        ' state.
        Dim WMF_does_apply_for_ESU_Systems As Boolean

        'SystemReadiness
        If SystemReadiness_is_installed Then
            ' An installed component is shown checked and disabled, so the user cannot mark it as
            ' removable. The same pattern is used by every component below except SP2 and the two
            ' RDP boxes.
            Check_for_SystemReadiness.Checked = True
            Check_for_SystemReadiness.Enabled = False
            SystemReadiness_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_SystemReadiness, "SystemReadiness found!" + vbCrLf + "You can not uncheck this box!")
        Else
            SystemReadiness_TEXT.ForeColor = Color.Red
            SystemReadiness_TEXT.Text = "not found"
            Check_for_SystemReadiness.Checked = False
            Check_for_SystemReadiness.Enabled = True
            ToolTip1.SetToolTip(Check_for_SystemReadiness, "SystemReadiness not found!" + vbCrLf + "If this box is unchecked, SystemReadiness updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing SystemReadiness updates!")
        End If
        ' Runs after the installed/not-installed step so it overrides it. An installed
        ' SystemReadiness on a DVD image ends up unchecked, disabled and labelled "prohibited".
        ' The red colour is set here as well, because the found branch never sets it.
        If DVD_Image Then
            ' Records on the form that this option is locked, in addition to disabling the box.
            SystemReadiness_change_possible = False
            Check_for_SystemReadiness.Enabled = False
            Check_for_SystemReadiness.Checked = False
            SystemReadiness_TEXT.Text = "prohibited"
            SystemReadiness_TEXT.ForeColor = Color.Red
            If SystemReadiness_is_installed Then
                ToolTip1.SetToolTip(Check_for_SystemReadiness, "SystemReadiness found!" + vbCrLf + "But prohibited for DVD image!")
            Else
                ToolTip1.SetToolTip(Check_for_SystemReadiness, "SystemReadiness not found!" + vbCrLf + "And prohibited for DVD image!")
            End If
        End If
        ' Copied only after the DVD override so the label shows the final tooltip, not the one
        ' from the first step.
        ToolTip1.SetToolTip(SystemReadiness_TEXT, ToolTip1.GetToolTip(Check_for_SystemReadiness))
        SystemReadiness_TEXT.Visible = True

        'WinHelp
        If WinHelp_is_installed Then
            Check_for_WinHelp.Checked = True
            Check_for_WinHelp.Enabled = False
            WinHelp_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WinHelp, "WinHelp found!" + vbCrLf + "You can not uncheck this box!")
        Else
            WinHelp_TEXT.ForeColor = Color.Red
            Check_for_WinHelp.Checked = False
            WinHelp_TEXT.Text = "not found"
            ' Checked before anything else in the not-found case: on an embedded foundation the
            ' box stays disabled, so a missing WinHelp can never be requested there.
            If Foundation_is_Embedded Then
                Check_for_WinHelp.Enabled = False
                ToolTip1.SetToolTip(Check_for_WinHelp, "Doesn't apply!" + vbCrLf + "Foundation is embedded. You cannot check this box!")
            Else
                Check_for_WinHelp.Enabled = True
                ToolTip1.SetToolTip(Check_for_WinHelp, "WinHelp not found!" + vbCrLf + "If this box is unchecked, WinHelp updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing WinHelp updates!")
            End If
        End If
        ToolTip1.SetToolTip(WinHelp_TEXT, ToolTip1.GetToolTip(Check_for_WinHelp))
        WinHelp_TEXT.Visible = True

        'Fmapi
        If Fmapi_is_installed Then
            Check_for_Fmapi.Checked = True
            Check_for_Fmapi.Enabled = False
            Fmapi_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_Fmapi, "Fmapi found!" + vbCrLf + "You can not uncheck this box!")
        Else
            Fmapi_TEXT.ForeColor = Color.Red
            Check_for_Fmapi.Checked = False
            ' Server Core and embedded foundations both lock the box; the tooltip names which one
            ' applies.
            If Foundation_is_W2008R2CORE Or Foundation_is_Embedded Then
                Check_for_Fmapi.Enabled = False
                Fmapi_TEXT.Text = "not found"
                Dim case_text As String
                ' When both foundation flags are true, "embedded" wins because it is tested first.
                If Foundation_is_Embedded Then
                    case_text = "embedded"
                Else
                    case_text = "Server Core"
                End If
                ToolTip1.SetToolTip(Check_for_Fmapi, "Doesn't apply!" + vbCrLf + "Foundation is " + case_text + ". You cannot check this box!")
            Else
                Check_for_Fmapi.Enabled = True
                Fmapi_TEXT.Text = "not found"
                ToolTip1.SetToolTip(Check_for_Fmapi, "Fmapi not found!" + vbCrLf + "If this box is unchecked, Fmapi updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing Fmapi updates!")
            End If
        End If
        ToolTip1.SetToolTip(Fmapi_TEXT, ToolTip1.GetToolTip(Check_for_Fmapi))
        Fmapi_TEXT.Visible = True

        'EssConnector
        If EssConnector_is_installed Then
            Check_for_EssConnector.Checked = True
            Check_for_EssConnector.Enabled = False
            EssConnector_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_EssConnector, "2012R2 Esssentials Connector found!" + vbCrLf + "You can not uncheck this box!")
        Else
            EssConnector_TEXT.ForeColor = Color.Red
            Check_for_EssConnector.Checked = False
            EssConnector_TEXT.Text = "not found"
            ' Same lock as Fmapi but with a generic tooltip that does not name the foundation
            ' type.
            If Foundation_is_Embedded Or Foundation_is_W2008R2CORE Then
                Check_for_EssConnector.Enabled = False
                ToolTip1.SetToolTip(Check_for_EssConnector, "Doesn't apply!" + vbCrLf + "You cannot check this box!")
            Else
                Check_for_EssConnector.Enabled = True
                ToolTip1.SetToolTip(Check_for_EssConnector, "2012R2 Esssentials Connector not found!" + vbCrLf + "If this box is unchecked, 2012R2 Esssentials Connector updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing 2012R2 Esssentials Connector updates!")
            End If
        End If
        ToolTip1.SetToolTip(EssConnector_TEXT, ToolTip1.GetToolTip(Check_for_EssConnector))
        ' The label follows the check box's current visibility, which this method never changes.
        ' If the box is hidden, the label is not made visible here either.
        If Check_for_EssConnector.Visible Then
            EssConnector_TEXT.Visible = True
        End If

        'WorkFolder
        If WorkFolder_is_installed Then
            Check_for_WorkFolder.Checked = True
            Check_for_WorkFolder.Enabled = False
            WorkFolder_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WorkFolder, "Work Folder found!" + vbCrLf + "You can not uncheck this box!")
        Else
            WorkFolder_TEXT.ForeColor = Color.Red
            Check_for_WorkFolder.Checked = False
            WorkFolder_TEXT.Text = "not found"
            ' Unlike the other blocks, any server foundation, not only Server Core, keeps this box
            ' disabled.
            If Foundation_is_Embedded Or Foundation_is_Server Then
                Check_for_WorkFolder.Enabled = False
                ToolTip1.SetToolTip(Check_for_WorkFolder, "Doesn't apply!" + vbCrLf + "You cannot check this box!")
            Else
                Check_for_WorkFolder.Enabled = True
                ToolTip1.SetToolTip(Check_for_WorkFolder, "Work Folder not found!" + vbCrLf + "If this box is unchecked, Work Folder updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing Work Folder updates!")
            End If
        End If
        ToolTip1.SetToolTip(WorkFolder_TEXT, ToolTip1.GetToolTip(Check_for_WorkFolder))
        If Check_for_WorkFolder.Visible Then
            WorkFolder_TEXT.Visible = True
        End If

        'LockdownManager
        If LockdownManager_is_installed Then
            Check_for_LockdownManager.Checked = True
            Check_for_LockdownManager.Enabled = False
            LockdownManager_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_LockdownManager, "Lockdown Manager found!" + vbCrLf + "You can not uncheck this box!")
        Else
            LockdownManager_TEXT.ForeColor = Color.Red
            Check_for_LockdownManager.Checked = False
            LockdownManager_TEXT.Text = "not found"
            ' Only an embedded foundation locks this box; every other foundation lets the user
            ' request a missing Lockdown Manager.
            If Foundation_is_Embedded Then
                Check_for_LockdownManager.Enabled = False
                ToolTip1.SetToolTip(Check_for_LockdownManager, "Doesn't apply!" + vbCrLf + "You cannot check this box!")
            Else
                Check_for_LockdownManager.Enabled = True
                ToolTip1.SetToolTip(Check_for_LockdownManager, "Lockdown Manager not found!" + vbCrLf + "If this box is unchecked, Lockdown Manager updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing Lockdown Manager updates!")
            End If
        End If
        ToolTip1.SetToolTip(LockdownManager_TEXT, ToolTip1.GetToolTip(Check_for_LockdownManager))
        If Check_for_LockdownManager.Visible Then
            LockdownManager_TEXT.Visible = True
        End If

        'MSAgent
        If MSAgent_is_installed Then
            Check_for_MSAgent.Checked = True
            Check_for_MSAgent.Enabled = False
            MSAgent_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_MSAgent, "MSAgent found!" + vbCrLf + "You can not uncheck this box!")
        Else
            MSAgent_TEXT.ForeColor = Color.Red
            Check_for_MSAgent.Checked = False
            MSAgent_TEXT.Text = "not found"
            If Foundation_is_Embedded Then
                Check_for_MSAgent.Enabled = False
                ToolTip1.SetToolTip(Check_for_MSAgent, "Doesn't apply!" + vbCrLf + "Foundation is embedded. You cannot check this box!")
            Else
                Check_for_MSAgent.Enabled = True
                ToolTip1.SetToolTip(Check_for_MSAgent, "MSAgent not found!" + vbCrLf + "If this box is unchecked, MSAgent updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing MSAgent updates!")
            End If
        End If
        ToolTip1.SetToolTip(MSAgent_TEXT, ToolTip1.GetToolTip(Check_for_MSAgent))
        MSAgent_TEXT.Visible = True

        'NTBackup
        If NTBackup_is_installed Then
            Check_for_NTBackup.Checked = True
            Check_for_NTBackup.Enabled = False
            NTBackup_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_NTBackup, "NTBackup found!" + vbCrLf + "You can not uncheck this box!")
        Else
            NTBackup_TEXT.ForeColor = Color.Red
            Check_for_NTBackup.Checked = False
            NTBackup_TEXT.Text = "not found"
            ' The order of tests matters: embedded is reported first. Only on non-embedded systems
            ' does a missing English language pack disable the box, with a tooltip naming that
            ' prerequisite.
            If Foundation_is_Embedded Then
                Check_for_NTBackup.Enabled = False
                ToolTip1.SetToolTip(Check_for_NTBackup, "Doesn't apply!" + vbCrLf + "Foundation is embedded. You cannot check this box!")
            ElseIf Not English_LP_installed Then
                Check_for_NTBackup.Enabled = False
                ToolTip1.SetToolTip(Check_for_NTBackup, "NTBackup not found!" + vbCrLf + "English LP is a prerequisite.")
            Else
                Check_for_NTBackup.Enabled = True
                ToolTip1.SetToolTip(Check_for_NTBackup, "NTBackup not found!" + vbCrLf + "If this box is unchecked, NTBackup updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing NTBackup updates!")
            End If
        End If
        ToolTip1.SetToolTip(NTBackup_TEXT, ToolTip1.GetToolTip(Check_for_NTBackup))
        NTBackup_TEXT.Visible = True

        'BrowserChoice
        If BrowserChoice_is_installed Then
            Check_for_BrowserChoice.Checked = True
            Check_for_BrowserChoice.Enabled = False
            ' An installed BrowserChoice is labelled "found/expired" and locked like the others.
            ' When it is missing, the box is disabled with no way to request it.
            BrowserChoice_TEXT.Text = "found/expired"
            ToolTip1.SetToolTip(Check_for_BrowserChoice, "BrowserChoice found!" + vbCrLf + "You can not uncheck this box!")
        Else
            BrowserChoice_TEXT.ForeColor = Color.Red
            Check_for_BrowserChoice.Checked = False
            Check_for_BrowserChoice.Enabled = False
            BrowserChoice_TEXT.Text = "expired"
        End If
        ToolTip1.SetToolTip(BrowserChoice_TEXT, ToolTip1.GetToolTip(Check_for_BrowserChoice))
        BrowserChoice_TEXT.Visible = True

        'WindowsActivation
        If WindowsActivation_is_installed Then
            Check_for_WindowsActivation.Checked = True
            Check_for_WindowsActivation.Enabled = False
            WindowsActivation_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WindowsActivation, "WindowsActivation found!" + vbCrLf + "You can not uncheck this box!")
        Else
            WindowsActivation_TEXT.ForeColor = Color.Red
            Check_for_WindowsActivation.Checked = False
            WindowsActivation_TEXT.Text = "not found"
            If Foundation_is_Embedded Or Foundation_is_W2008R2CORE Then
                Check_for_WindowsActivation.Enabled = False
                Dim case_text As String
                If Foundation_is_Embedded Then
                    case_text = "embedded"
                Else
                    case_text = "Server Core"
                End If
                ToolTip1.SetToolTip(Check_for_WindowsActivation, "Doesn't apply!" + vbCrLf + "Foundation is " + case_text + ". You cannot check this box!")
            Else
                Check_for_WindowsActivation.Enabled = True
                ToolTip1.SetToolTip(Check_for_WindowsActivation, "WindowsActivation not found!" + vbCrLf + "If this box is unchecked, WindowsActivation updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing WindowsActivation updates!")
            End If
        End If
        ToolTip1.SetToolTip(WindowsActivation_TEXT, ToolTip1.GetToolTip(Check_for_WindowsActivation))
        WindowsActivation_TEXT.Visible = True

        'GetWindowsX
        Check_for_GetWindowsX.Checked = False
        Check_for_GetWindowsX.Enabled = False
        GetWindowsX_TEXT.ForeColor = Color.Red
        GetWindowsX_TEXT.Text = "expired"
        If GetWindowsX_is_installed Then
            ToolTip1.SetToolTip(Check_for_GetWindowsX, "Get Windows X found." + vbCrLf + "Will be uninstalled!")
        Else
            ToolTip1.SetToolTip(Check_for_GetWindowsX, "Get Windows X not found.")
        End If
        ToolTip1.SetToolTip(GetWindowsX_TEXT, ToolTip1.GetToolTip(Check_for_GetWindowsX))
        GetWindowsX_TEXT.Visible = True

        'Telemetry
        If Telemetry_is_installed Then
            ' An installed Telemetry is locked checked and labelled "included". The tooltip points
            ' to uninstalling the last rollup instead of the box.
            Check_for_Telemetry.Checked = True
            Check_for_Telemetry.Enabled = False
            Telemetry_TEXT.Text = "included"
            ToolTip1.SetToolTip(Check_for_Telemetry, "Telemetry found!" + vbCrLf + "To uninstall Telemetry uninstall last rollup.")
        Else
            Telemetry_TEXT.ForeColor = Color.Red
            Check_for_Telemetry.Checked = False
            Telemetry_TEXT.Text = "not found"
        End If
        ToolTip1.SetToolTip(Telemetry_TEXT, ToolTip1.GetToolTip(Check_for_Telemetry))
        Telemetry_TEXT.Visible = True


        'WinMan30
        WMF_does_apply_for_ESU_Systems = True
        ' For 3.0 the prerequisite is .NET 4.x. Example: current-system mode with
        ' dotNet4x_is_installed False makes the flag False, so the prohibited block below runs
        ' even when DVD_Image is False.
        If BRITENIX_updates_for_current_System AndAlso Not dotNet4x_is_installed Then
            WMF_does_apply_for_ESU_Systems = False
        End If
        If WinMan30_is_installed Then
            Check_for_WinMan30.Checked = True
            Check_for_WinMan30.Enabled = False
            WinMan30_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WinMan30, "Management Framework 3.0 found!" + vbCrLf + "You can not uncheck this box!")
        Else
            WinMan30_TEXT.ForeColor = Color.Red
            Check_for_WinMan30.Checked = False
            WinMan30_TEXT.Text = "not found"
            If Foundation_is_Embedded Then
                Check_for_WinMan30.Enabled = False
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Doesn't apply!" + vbCrLf + "Foundation is embedded. You cannot check this box!"
                ToolTip1.SetToolTip(Check_for_WinMan30, temp_tooltip_text)
            Else
                Check_for_WinMan30.Enabled = True
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Windows Management Framework 3.0 not found!" + vbCrLf + vbCrLf
                ' In current-system mode the .NET check decides the Enabled state. Otherwise the
                ' box stays enabled, and the tooltip and a yellow label background only warn about
                ' the prerequisite.
                If BRITENIX_updates_for_current_System Then
                    If dotNet4x_is_installed Then
                        temp_tooltip_text += ".Net 4.x found on current system"
                    Else
                        temp_tooltip_text += ".Net 4.x not found on current system"
                        Check_for_WinMan30.Enabled = False
                    End If
                Else
                    temp_tooltip_text += ".Net 4.x is a pre-request for WMF 3.0"
                    WinMan30_TEXT.BackColor = Color.Yellow
                End If
                ToolTip1.SetToolTip(Check_for_WinMan30, temp_tooltip_text)
            End If
        End If
        ' Overrides everything above. Example: DVD_Image True, dotNet4x False, 3.0 installed,
        ' VHD_Drive False gives the label "prohibited" and an unchecked, disabled box. The tooltip
        ' reads "WMF 3.0 found, but prohibited for installation!" followed by the .net4 line.
        If (DVD_Image And Not dotNet4x_is_installed) Or Not WMF_does_apply_for_ESU_Systems Then
            ' Stores the lock on the form so that later code can tell the user may not change this
            ' option.
            WinMan30_change_possible = False
            Check_for_WinMan30.Enabled = False
            WinMan30_TEXT.Text = "prohibited"
            WinMan30_TEXT.ForeColor = Color.Red
            If WinMan30_is_installed Then
                ' On a VHD drive an installed framework stays checked and its label is changed
                ' back from "prohibited" to "found". Otherwise the box is cleared, even though the
                ' framework is present.
                If Not VHD_Drive Then
                    Check_for_WinMan30.Checked = False
                Else
                    WinMan30_TEXT.Text = "found"
                End If
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 3.0 found, but prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan30, temp_tooltip_text)
            Else
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 3.0 not found, and prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan30, temp_tooltip_text)
            End If
            ' Appends to the tooltip just set rather than replacing it, so it reads the current
            ' text back with GetToolTip first.
            If Not dotNet4x_is_installed Then
                Dim temp_tooltip_text As String
                temp_tooltip_text = ToolTip1.GetToolTip(Check_for_WinMan30)
                temp_tooltip_text += vbCrLf + " .net4 not installed!"
                ToolTip1.SetToolTip(Check_for_WinMan30, temp_tooltip_text)
            End If
        End If
        ToolTip1.SetToolTip(WinMan30_TEXT, ToolTip1.GetToolTip(Check_for_WinMan30))
        WinMan30_TEXT.Visible = True
        WinMan30_TEXT.Visible = True
        ' Visibility is reset to True on every call before the hide step below, so a box hidden by
        ' an earlier call comes back if a newer framework is no longer reported.
        Check_for_WinMan30.Visible = True
        ' A newer framework locks the 3.0 box. If 3.0 itself is absent, the box and label are
        ' hidden. This runs after the tooltip copy, which only affects text, so the order has no
        ' effect on tooltips.
        If WinMan40_is_installed Or WinMan50_is_installed Or WinMan51_is_installed Then
            Check_for_WinMan30.Enabled = False
            If Not WinMan30_is_installed Then
                WinMan30_TEXT.Visible = False
                Check_for_WinMan30.Visible = False
            End If
        End If

        'WinMan40
        WMF_does_apply_for_ESU_Systems = True
        ' 4.0 and 5.0 use .NET 4.5 as their prerequisite instead of .NET 4.x.
        If BRITENIX_updates_for_current_System AndAlso Not (dotNet45_is_installed) Then
            WMF_does_apply_for_ESU_Systems = False
        End If

        If WinMan40_is_installed Then
            Check_for_WinMan40.Checked = True
            Check_for_WinMan40.Enabled = False
            WinMan40_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WinMan40, "Management Framework 4.0 found!" + vbCrLf + "You can not uncheck this box!")
            ' An installed 4.0 without .NET 4.5 keeps the box checked and locked, but replaces the
            ' label text and the whole tooltip with a warning.
            If Not dotNet45_is_installed Then
                WinMan40_TEXT.Text = "!!WARNING!!"
                ToolTip1.SetToolTip(Check_for_WinMan40, ".net 45 not found on your system!" + vbCrLf + "Install .net 45 to avoid problems!")
            End If
        Else
            WinMan40_TEXT.ForeColor = Color.Red
            Check_for_WinMan40.Checked = False
            WinMan40_TEXT.Text = "not found"
            If Foundation_is_Embedded Then
                Check_for_WinMan40.Enabled = False
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Can corrupt your image!" + vbCrLf + "You cannot check this box!"
                ToolTip1.SetToolTip(Check_for_WinMan40, temp_tooltip_text)
            Else
                Check_for_WinMan40.Enabled = True
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Windows Management Framework 4.0 not found!" + vbCrLf + vbCrLf
                If BRITENIX_updates_for_current_System Then
                    If dotNet45_is_installed Then
                        temp_tooltip_text += ".Net 4.5 found on current system"
                    Else
                        temp_tooltip_text += ".Net 4.5 not found on current system"
                        Check_for_WinMan40.Enabled = False
                    End If
                Else
                    WinMan40_TEXT.ForeColor = Color.Red
                    WinMan40_TEXT.BackColor = Color.Yellow
                    temp_tooltip_text += ".Net 4.5 is a pre-request for WMF 4.0"
                End If
                ToolTip1.SetToolTip(Check_for_WinMan40, temp_tooltip_text)
            End If
        End If
        ' Can overwrite the warning above. Example: DVD_Image True, 4.0 installed, no .NET 4.5.
        ' The label becomes "prohibited", and on a VHD drive "found", so "!!WARNING!!" disappears.
        ' The tooltip becomes the prohibited text plus ".net4.5 not installed!".
        If (DVD_Image And Not dotNet45_is_installed) Or Not WMF_does_apply_for_ESU_Systems Then
            WinMan40_change_possible = False
            Check_for_WinMan40.Enabled = False
            WinMan40_TEXT.Text = "prohibited"
            WinMan40_TEXT.ForeColor = Color.Red
            ' Unlike the 3.0 block, the prohibited state here also turns the label background
            ' yellow.
            WinMan40_TEXT.BackColor = Color.Yellow
            If WinMan40_is_installed Then
                If Not VHD_Drive Then
                    Check_for_WinMan40.Checked = False
                Else
                    WinMan40_TEXT.Text = "found"
                End If
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 4.0 found, but prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan40, temp_tooltip_text)
            Else
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 4.0 not found, and prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan40, temp_tooltip_text)
            End If
            If Not dotNet45_is_installed Then
                Dim temp_tooltip_text As String
                temp_tooltip_text = ToolTip1.GetToolTip(Check_for_WinMan40)
                temp_tooltip_text += vbCrLf + ".net4.5 not installed!"
                ToolTip1.SetToolTip(Check_for_WinMan40, temp_tooltip_text)
            End If
        End If
        ToolTip1.SetToolTip(WinMan40_TEXT, ToolTip1.GetToolTip(Check_for_WinMan40))
        WinMan40_TEXT.Visible = True
        ' Only 5.0 and 5.1 lock or hide the 4.0 box; an installed 3.0 has no effect here.
        If WinMan50_is_installed Or WinMan51_is_installed Then
            Check_for_WinMan40.Enabled = False
            If Not WinMan40_is_installed Then
                WinMan40_TEXT.Visible = False
                Check_for_WinMan40.Visible = False
            End If
        End If

        ' Same rule as for 4.0: current-system mode without .NET 4.5 prohibits 5.0.
        WMF_does_apply_for_ESU_Systems = True
        If BRITENIX_updates_for_current_System AndAlso Not (dotNet45_is_installed) Then
            WMF_does_apply_for_ESU_Systems = False
        End If
        'WinMan50
        If WinMan50_is_installed Then
            Check_for_WinMan50.Checked = True
            Check_for_WinMan50.Enabled = False
            WinMan50_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WinMan50, "Management Framework 5.0 found!" + vbCrLf + "You can not uncheck this box!")
            If Not dotNet45_is_installed Then
                WinMan50_TEXT.Text = "!!WARNING!!"
                ToolTip1.SetToolTip(Check_for_WinMan50, ".net 45 not found on your system!" + vbCrLf + "Install .net 45 to avoid problems!")
            End If
        Else
            WinMan50_TEXT.ForeColor = Color.Red
            Check_for_WinMan50.Checked = False
            ' A missing 5.0 label names the newest older framework found. 4.0 is tested before
            ' 3.0, so if both are present it shows "WMF4 found".
            If WinMan40_is_installed Then
                WinMan50_TEXT.Text = "WMF4 found"
            ElseIf WinMan30_is_installed Then
                WinMan50_TEXT.Text = "WMF3 found"
            Else
                WinMan50_TEXT.Text = "not found"
            End If

            ' With WinMan5x_blocked_for_Embedded False, as set at the top, this test is False and
            ' the enabled branch runs for embedded systems too.
            If Foundation_is_Embedded And WinMan5x_blocked_for_Embedded Then
                Check_for_WinMan50.Enabled = False
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Doesn't apply!" + vbCrLf + "Foundation is embedded. You cannot check this box!"
                ToolTip1.SetToolTip(Check_for_WinMan50, temp_tooltip_text)
            Else
                Check_for_WinMan50.Enabled = True
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Windows Management Framework 5.0 not found!" + vbCrLf + vbCrLf
                If BRITENIX_updates_for_current_System Then
                    If dotNet45_is_installed Then
                        temp_tooltip_text += ".Net 4.5 found on current system"
                    Else
                        temp_tooltip_text += ".Net 4.5 not found on current system"
                        Check_for_WinMan50.Enabled = False
                    End If
                Else
                    WinMan50_TEXT.ForeColor = Color.Red
                    WinMan50_TEXT.BackColor = Color.Yellow
                    temp_tooltip_text += ".Net 4.5 is a pre-request for WMF 5.0"
                End If
                ToolTip1.SetToolTip(Check_for_WinMan50, temp_tooltip_text)
            End If
        End If
        If (DVD_Image And Not dotNet45_is_installed) Or Not WMF_does_apply_for_ESU_Systems Then
            WinMan50_change_possible = False
            Check_for_WinMan50.Enabled = False
            WinMan50_TEXT.Text = "prohibited"
            WinMan50_TEXT.ForeColor = Color.Red
            WinMan50_TEXT.BackColor = Color.Yellow
            If WinMan50_is_installed Then
                If Not VHD_Drive Then
                    Check_for_WinMan50.Checked = False
                Else
                    WinMan50_TEXT.Text = "found"
                End If
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 5.0 found, but prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan50, temp_tooltip_text)
            Else
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 5.0 not found, and prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan50, temp_tooltip_text)
            End If
            If Not dotNet45_is_installed Then
                Dim temp_tooltip_text As String
                temp_tooltip_text = ToolTip1.GetToolTip(Check_for_WinMan50)
                temp_tooltip_text += vbCrLf + ".net4.5 not installed!"
                ToolTip1.SetToolTip(Check_for_WinMan50, temp_tooltip_text)
            End If
        End If
        ToolTip1.SetToolTip(WinMan50_TEXT, ToolTip1.GetToolTip(Check_for_WinMan50))
        WinMan50_TEXT.Visible = True
        ' Only 5.1 locks or hides the 5.0 box; 5.1 itself is never hidden by this method.
        If WinMan51_is_installed Then
            Check_for_WinMan50.Enabled = False
            If Not WinMan50_is_installed Then
                WinMan50_TEXT.Visible = False
                Check_for_WinMan50.Visible = False
            End If
        End If

        WMF_does_apply_for_ESU_Systems = True
        ' For 5.1 an installed 3.0 also counts. Example: current-system mode with .NET 4.5 present
        ' and 3.0 installed makes the flag False, so the prohibited block below applies.
        If BRITENIX_updates_for_current_System AndAlso (Not dotNet45_is_installed Or WinMan30_is_installed) Then
            WMF_does_apply_for_ESU_Systems = False
        End If

        'WinMan51
        If WinMan51_is_installed Then
            Check_for_WinMan51.Checked = True
            Check_for_WinMan51.Enabled = False
            WinMan51_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WinMan51, "Management Framework 5.1 found!" + vbCrLf + "You can not uncheck this box!")
            If Not dotNet45_is_installed Then
                WinMan51_TEXT.Text = "!!WARNING!!"
                ToolTip1.SetToolTip(Check_for_WinMan51, ".net 45 not found on your system!" + vbCrLf + "Install .net 45 to avoid problems!")
            End If
        Else
            WinMan51_TEXT.ForeColor = Color.Red
            Check_for_WinMan51.Checked = False
            ' Label order runs from newest to oldest: 5.0, then 4.0, then 3.0, then "not found".
            If WinMan50_is_installed Then
                WinMan51_TEXT.Text = "WMF50 found"
            ElseIf WinMan40_is_installed Then
                WinMan51_TEXT.Text = "WMF4 found"
            ElseIf WinMan30_is_installed Then
                WinMan51_TEXT.Text = "WMF3 found"
            Else
                WinMan51_TEXT.Text = "not found"
            End If

            If Foundation_is_Embedded And WinMan5x_blocked_for_Embedded Then
                Check_for_WinMan51.Enabled = False
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Doesn't apply!" + vbCrLf + "Foundation is embedded. You cannot check this box!"
                ToolTip1.SetToolTip(Check_for_WinMan51, temp_tooltip_text)
            Else
                Check_for_WinMan51.Enabled = True
                Dim temp_tooltip_text As String
                temp_tooltip_text = "Windows Management Framework 5.1 not found!" + vbCrLf + vbCrLf
                If BRITENIX_updates_for_current_System Then
                    If dotNet45_is_installed Then
                        temp_tooltip_text += ".Net 4.5 found on current system. "
                        ' Clears the box when 3.0 is present. In current-system mode the flag
                        ' computed above is then False, so the prohibited block below replaces
                        ' this tooltip with "WMF 5.1 not found, and prohibited for installation!".
                        If WinMan30_is_installed Then
                            temp_tooltip_text += vbCrLf + "Uninstall WMF3 first."
                            Check_for_WinMan51.Checked = False
                        End If
                    Else
                        temp_tooltip_text += ".Net 4.5 not found on current system"
                        Check_for_WinMan51.Enabled = False
                    End If
                Else
                    WinMan51_TEXT.ForeColor = Color.Red
                    WinMan51_TEXT.BackColor = Color.Yellow
                    temp_tooltip_text += ".Net 4.5 is a pre-request for WMF 5.1"
                End If
                ToolTip1.SetToolTip(Check_for_WinMan51, temp_tooltip_text)
            End If
        End If
        ' Same override as the earlier versions. Here the VHD check restores "found" only for an
        ' installed 5.1, and a missing .NET 4.5 adds a line to the tooltip.
        If (DVD_Image And Not dotNet45_is_installed) Or Not WMF_does_apply_for_ESU_Systems Then
            WinMan51_change_possible = False
            Check_for_WinMan51.Enabled = False
            WinMan51_TEXT.Text = "prohibited"
            WinMan51_TEXT.ForeColor = Color.Red
            WinMan51_TEXT.BackColor = Color.Yellow
            If WinMan51_is_installed Then
                If Not VHD_Drive Then
                    Check_for_WinMan51.Checked = False
                Else
                    WinMan51_TEXT.Text = "found"
                End If
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 5.1 found, but prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan51, temp_tooltip_text)
            Else
                Dim temp_tooltip_text As String
                temp_tooltip_text = "WMF 5.1 not found, and prohibited for installation!"
                ToolTip1.SetToolTip(Check_for_WinMan51, temp_tooltip_text)
            End If
            If Not dotNet45_is_installed Then
                Dim temp_tooltip_text As String
                temp_tooltip_text = ToolTip1.GetToolTip(Check_for_WinMan51)
                temp_tooltip_text += vbCrLf + ".net4.5 not installed!"
                ToolTip1.SetToolTip(Check_for_WinMan51, temp_tooltip_text)
            End If
        End If
        ToolTip1.SetToolTip(WinMan51_TEXT, ToolTip1.GetToolTip(Check_for_WinMan51))
        WinMan51_TEXT.Visible = True


        'PlatformUpdate
        If PlatformUpdate_is_installed Then
            Check_for_PlatformUpdate.Checked = True
            Check_for_PlatformUpdate.Enabled = False
            PlatformUpdate_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_PlatformUpdate, "PlatformUpdate found!" + vbCrLf + "You can not uncheck this box!")
        Else
            PlatformUpdate_TEXT.ForeColor = Color.Red
            Check_for_PlatformUpdate.Checked = False
            PlatformUpdate_TEXT.Text = "not found"
            ' Only Server Core blocks PlatformUpdate; an embedded foundation is not checked in
            ' this block.
            If Foundation_is_W2008R2CORE Then
                Check_for_PlatformUpdate.Enabled = False
                ToolTip1.SetToolTip(Check_for_PlatformUpdate, "Doesn't apply!" + vbCrLf + "Foundation is server core. You cannot check this box!")
            Else
                Check_for_PlatformUpdate.Enabled = True
                Check_for_PlatformUpdate.Checked = False
                ToolTip1.SetToolTip(Check_for_PlatformUpdate, "PlatformUpdate not found!" + vbCrLf + "If this box is unchecked, PlatformUpdate updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing PlatformUpdate updates!")
            End If
        End If
        ToolTip1.SetToolTip(PlatformUpdate_TEXT, ToolTip1.GetToolTip(Check_for_PlatformUpdate))
        PlatformUpdate_TEXT.Visible = True


        'DirectAccess20
        If DirectAccess20_is_installed Then
            Check_for_DirectAccess20.Checked = True
            Check_for_DirectAccess20.Enabled = False
            ' An installed Direct Access 2.0 on an embedded foundation is shown unchecked and
            ' labelled "REMOVE". Because the box is disabled, the user cannot keep it.
            If Foundation_is_Embedded Then
                DirectAccess20_TEXT.ForeColor = Color.Red
                Check_for_DirectAccess20.Checked = False
                DirectAccess20_TEXT.Text = "REMOVE"
                ToolTip1.SetToolTip(Check_for_DirectAccess20, "Direct Access 2.0 found!" + vbCrLf + "Does not work for embeded systems!")
            Else
                DirectAccess20_TEXT.Text = "found"
                ToolTip1.SetToolTip(Check_for_DirectAccess20, "Direct Access 2.0 found!" + vbCrLf + "You can not uncheck this box!")
            End If
        Else
            DirectAccess20_TEXT.ForeColor = Color.Red
            Check_for_DirectAccess20.Checked = False
            DirectAccess20_TEXT.Text = "not found"
            ' Whether a missing Direct Access 2.0 can be requested depends entirely on
            ' DirectAccess20_change_possible, which this method reads but does not set.
            If DirectAccess20_change_possible Then
                Check_for_DirectAccess20.Enabled = True
                ToolTip1.SetToolTip(Check_for_DirectAccess20, "Direct Access 2.0 not found!" + vbCrLf + "If this box is unchecked, Direct Access 2.0 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing Direct Access 2.0 updates!")
            Else
                Check_for_DirectAccess20.Enabled = False
                ToolTip1.SetToolTip(Check_for_DirectAccess20, "Doesn't apply!" + vbCrLf + "You cannot check this box!")
            End If
        End If
        ToolTip1.SetToolTip(DirectAccess20_TEXT, ToolTip1.GetToolTip(Check_for_DirectAccess20))
        DirectAccess20_TEXT.Visible = True


        'RDP80
        If RDP80_is_installed Then
            Check_for_RDP80.Checked = True
            ' Unlike most components, an installed RDP 8.0 stays enabled, so the user may uncheck
            ' it; the tooltip only advises against it.
            Check_for_RDP80.Enabled = True
            RDP80_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_RDP80, "Remote Desktop Protokol 8.0 found!" + vbCrLf + "You should not uncheck this box!")
        Else
            RDP80_TEXT.ForeColor = Color.Red
            Check_for_RDP80.Checked = False
            RDP80_TEXT.Text = "not found"
            ' RDP80_change_possible is read, not written here, and decides alone between the
            ' enabled and "Doesn't apply" states.
            If RDP80_change_possible Then
                Check_for_RDP80.Enabled = True
                ToolTip1.SetToolTip(Check_for_RDP80, "Remote Desktop Protokol 8.0 not found!" + vbCrLf + "If this box is unchecked, Remote Desktop Protokol 8.0 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing Remote Desktop Protokol 8.0 updates!")
            Else
                Check_for_RDP80.Enabled = False
                ToolTip1.SetToolTip(Check_for_RDP80, "Doesn't apply!" + vbCrLf + "You cannot check this box!")
            End If
        End If
        ToolTip1.SetToolTip(RDP80_TEXT, ToolTip1.GetToolTip(Check_for_RDP80))
        RDP80_TEXT.Visible = True


        'RDP81
        If RDP81_is_installed Then
            Check_for_RDP81.Checked = True
            Check_for_RDP81.Enabled = True
            RDP81_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_RDP81, "Remote Desktop Protokol 8.1 found!" + vbCrLf + "You should not uncheck this box!")
        Else
            RDP81_TEXT.ForeColor = Color.Red
            Check_for_RDP81.Checked = False
            ' A staged but not installed RDP 8.1 sets RDP81_change_possible to False, so the test
            ' below always takes the "Doesn't apply" branch for it.
            If RDP81_is_staged Then
                RDP81_TEXT.Text = "STAGED"
                Check_for_RDP81.Enabled = False
                RDP81_change_possible = False
            Else
                RDP81_TEXT.Text = "not found"
            End If

            ' Re-sets Enabled even though the staged branch already disabled it; for the
            ' non-staged case it depends on RDP81_change_possible as set before this call.
            If RDP81_change_possible Then
                Check_for_RDP81.Enabled = True
                ToolTip1.SetToolTip(Check_for_RDP81, "Remote Desktop Protokol 8.1 not found!" + vbCrLf + "If this box is unchecked, Remote Desktop Protokol 8.1 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing Remote Desktop Protokol 8.1 updates!")
            Else
                Check_for_RDP81.Enabled = False
                ToolTip1.SetToolTip(Check_for_RDP81, "Doesn't apply!" + vbCrLf + "You cannot check this box!")
            End If
        End If
        ToolTip1.SetToolTip(RDP81_TEXT, ToolTip1.GetToolTip(Check_for_RDP81))
        RDP81_TEXT.Visible = True

        'SP2
        If SP2_is_Installed Then
            ' The logic is the reverse of the other components: an installed SP2 starts unchecked
            ' and enabled, and checking the box asks for SP2 to be re-added.
            Check_for_SP2.Checked = False
            Check_for_SP2.Enabled = True
            SP2_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_SP2, vbCrLf + "If you check this box, SP2 will be re-added." + vbCrLf)
        Else
            ' The check box caption itself changes when SP2 is missing, so the box reads as an
            ' install option instead of a keep option.
            Check_for_SP2.Text = "Install ""SP2"""
            SP2_TEXT.ForeColor = Color.Red
            Check_for_SP2.Enabled = False
            SP2_TEXT.Text = "not found"
            ' Either listed KB flag is enough for a missing SP2 to be pre-checked, except on a DVD
            ' image. The box stays disabled in every not-found case, so the user cannot change
            ' that choice.
            If KB5010451_is_Installed Or KB4490628_is_Installed Then
                If DVD_Image Then
                    Check_for_SP2.Checked = False
                Else
                    Check_for_SP2.Checked = True
                    ToolTip1.SetToolTip(Check_for_SP2, """SP2"" not found!" + vbCrLf + """SP2"" can be installed.")
                End If
            Else
                ' Without either prerequisite SP2 stays unchecked, and the label gets the same red
                ' on yellow used for prohibited frameworks.
                Check_for_SP2.Checked = False
                SP2_TEXT.ForeColor = Color.Red
                SP2_TEXT.BackColor = Color.Yellow
                ToolTip1.SetToolTip(Check_for_SP2, "5010451/4490628 is a prerequest." + vbCrLf + """SP2"" will not be installed.")
            End If
        End If
        ToolTip1.SetToolTip(SP2_TEXT, ToolTip1.GetToolTip(Check_for_SP2))
        ' As with the other conditional labels, the SP2 label is shown only if its check box is
        ' already visible.
        If Check_for_SP2.Visible Then
            SP2_TEXT.Visible = True
        End If
    End Sub

End Class
