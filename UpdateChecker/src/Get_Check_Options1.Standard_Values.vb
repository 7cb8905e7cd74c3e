' Lays out the options form's checkboxes for optional Windows components and additions, and
' decides for each whether it is ticked, whether the user may change it, and what its status label
' and tooltip say. The Load handler first derives per-foundation "change possible" flags from the
' MainProgram foundation properties and FoundationTypeInp, then calls Set_Standard_Values and the
' other standard-value routines, which read those flags together with MainProgram's "is installed"
' state. Every status label copies its checkbox tooltip, so the checkbox tooltip must be set
' first. Three timers make warning labels blink while their triggering condition holds.
Partial Public Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

#Region "Standard values"

#Region "Set_Standard_Values"
    ''' <summary>
    ''' Applies one rule per component: found and not removable means ticked and locked, not found
    ''' and not possible means unticked and locked, and otherwise unticked but enabled. Unticked
    ''' means the component's updates count as removable, and ticking asks for install plus update
    ''' search. The *_change_possible flags it reads are set in Get_Options_Load, so they must be
    ''' set before this runs. Labels turn red when the component is missing. Nothing here resets
    ''' ForeColor back to the default.
    ''' </summary>
    Private Sub Set_Standard_Values()
        'unchecked = REMOVE // checked = INSTALL // enable false = CONST (cannot be changed) // 
        '1. IE8 -- NOT AS STANDALONE installable and no removable possible
        If (MainProgram.IE9_is_installed Or MainProgram.IE10_is_installed Or MainProgram.IE11_is_installed) Then
            ' A newer IE makes IE8 optional. The box starts unticked but enabled, so IE8 updates
            ' count as removable unless the user ticks it.
            ToolTip1.SetToolTip(Check_for_IE8, "IE9/IE10/IE11 found!" + vbCrLf + "If this box is unchecked, IE8 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing IE8 updates!")
            Check_for_IE8.Checked = False
            Check_for_IE8.Enabled = True
            If MainProgram.IE8_is_installed Then
                IE8_TEXT.Text = "IE8 packs found"
            Else
                IE8_TEXT.Text = "no IE8 packs found"
                IE8_TEXT.ForeColor = Color.Red
            End If
        Else
            'Not installable 
            ToolTip1.SetToolTip(Check_for_IE8, "IE9/IE10/IE11 not found. You cannot uncheck this box.")
            ' With no newer IE present, IE8 is treated as the base browser and stays ticked and
            ' locked.
            Check_for_IE8.Checked = True
            Check_for_IE8.Enabled = False
            IE8_TEXT.Text = "IE8 found"
        End If
        ' Copies the checkbox tooltip onto the label. This must come after both branches above, or
        ' the label would show the tooltip from an earlier run.
        ToolTip1.SetToolTip(IE8_TEXT, ToolTip1.GetToolTip(Check_for_IE8))
        IE8_TEXT.Visible = True
        ' IE8 always installed:  Not removable
        '2. IE9 -- NOT AS STANDALONE installable and no removable possible
        If (MainProgram.IE10_is_installed Or MainProgram.IE11_is_installed) Then
            ToolTip1.SetToolTip(Check_for_IE9, "IE10/IE11 found!" + vbCrLf + "If this box is unchecked, IE9 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing IE9 updates!")
            Check_for_IE9.Checked = False
            ' On either W7Ex foundation the IE9 box stays locked even when IE10 or IE11 exists.
            ' Example: W7Ex64I with IE11 gives IE9 unticked and disabled.
            Check_for_IE9.Enabled = Not (MainProgram.Foundation_is_W7Ex64I Or MainProgram.Foundation_is_W7Ex86I)
            If MainProgram.IE9_is_installed Then
                IE9_TEXT.Text = "IE9 packs found"
            Else
                IE9_TEXT.Text = "no IE9 packs found"
                IE9_TEXT.ForeColor = Color.Red
            End If
        Else
            If MainProgram.IE9_is_installed Then
                'Not removable:  Installable !
                Check_for_IE9.Checked = True
                Check_for_IE9.Enabled = False
                IE9_TEXT.Text = "IE9 found"
                ToolTip1.SetToolTip(Check_for_IE9, IE9_TEXT.Text + ". You cannot uncheck this box!")
            Else
                'Not installable / not removable
                IE9_TEXT.ForeColor = Color.Red
                IE9_TEXT.Text = "IE9 not found"
                ' These three foundations cannot receive IE9, so a missing IE9 stays unticked and
                ' locked there. Other foundations fall through to the enabled, installable case.
                If MainProgram.Foundation_is_W2008R2CORE Or MainProgram.Foundation_is_W7Ex86I Or MainProgram.Foundation_is_W7Ex64I Then
                    ToolTip1.SetToolTip(Check_for_IE9, "IE9 cannot be installed!" + vbCrLf + "You cannot check this box!")
                    Check_for_IE9.Checked = False
                    Check_for_IE9.Enabled = False
                Else
                    ToolTip1.SetToolTip(Check_for_IE9, "IE9 not found!" + vbCrLf + "If this box is unchecked, IE9 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install IE9 and search for missing IE9 updates!")
                    Check_for_IE9.Checked = False
                    Check_for_IE9.Enabled = True
                End If
            End If
        End If
        ToolTip1.SetToolTip(IE9_TEXT, ToolTip1.GetToolTip(Check_for_IE9))
        IE9_TEXT.Visible = True

        '3. IE10 -- only with PlatformUpdate and several IE10 pre-requests AS STANDALONE installable and removable possible
        'IE10 with information for PlatFormUpdate and all IE10 pre-requests needed
        If MainProgram.IE11_is_installed Then
            ToolTip1.SetToolTip(Check_for_IE10, "IE11 found!" + vbCrLf + "If this box is unchecked, IE10 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will search for missing IE10 updates!")
            Check_for_IE10.Checked = False
            Check_for_IE10.Enabled = True
            ' The label only reports whether IE10 packs remain beside IE11. Either way the box
            ' stays unticked and enabled.
            If MainProgram.IE10_is_installed Then
                IE10_TEXT.Text = "IE10 packs found"
            Else
                IE10_TEXT.Text = "no IE10 packs found"
                IE10_TEXT.ForeColor = Color.Red
            End If
        Else
            If MainProgram.IE10_is_installed Then
                'Not removable:  Installable !
                Check_for_IE10.Checked = True
                Check_for_IE10.Enabled = False
                IE10_TEXT.Text = "IE10 found"
                ToolTip1.SetToolTip(Check_for_IE10, IE10_TEXT.Text + ". You cannot uncheck this box!")
            Else
                'Not installable / not removable
                IE10_TEXT.ForeColor = Color.Red
                IE10_TEXT.Text = "IE10 not found"
                ' IE10_change_possible is not consulted in this routine; only the W2008R2CORE
                ' check and the prerequisite state decide this branch.
                If MainProgram.Foundation_is_W2008R2CORE Then
                    ToolTip1.SetToolTip(Check_for_IE10, "You cannot install IE10 on this system!" + vbCrLf + "You cannot check this box!")
                    Check_for_IE10.Checked = False
                    Check_for_IE10.Enabled = False
                Else
                    ' IE10 can be offered only when PlatformUpdate is present and the
                    ' missing-prerequisite list is empty. The tooltip appends that list after
                    ' "missing: ".
                    If Not MainProgram.PlatformUpdate_is_installed Or Not (MainProgram.Missing_IE10_PreRequest_Updates = "") Then
                        ToolTip1.SetToolTip(Check_for_IE10, vbCrLf + "To enable IE10 installation you must first install the PlatformUpdate and other IE10 pre-requests.  " + vbCrLf + "missing: " + MainProgram.Missing_IE10_PreRequest_Updates)
                        If Not MainProgram.PlatformUpdate_is_installed Then IE10_TEXT.Text = "install PlatformUpdate"
                        ' When both conditions fail, this second assignment overwrites the first.
                        ' Example: no PlatformUpdate and a non-empty list gives "install IE10
                        ' pre-requests".
                        If MainProgram.Missing_IE10_PreRequest_Updates <> "" Then IE10_TEXT.Text = "install IE10 pre-requests"
                        Check_for_IE10.Checked = False
                        Check_for_IE10.Enabled = False
                    Else
                        ToolTip1.SetToolTip(Check_for_IE10, "IE10 not found!" + vbCrLf + "If this box is unchecked, IE10 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install IE10 and search for missing IE10 updates!")
                        Check_for_IE10.Checked = False
                        Check_for_IE10.Enabled = True
                    End If
                End If
            End If
        End If
        ToolTip1.SetToolTip(IE10_TEXT, ToolTip1.GetToolTip(Check_for_IE10))

        IE10_TEXT.Visible = True

        '4. IE11 -- needs W7 SP1 +  PlatformUpdate and several 10 pre-requests as PREINSTALL AS STANDALONE not installable and  NOT removable possible
        If MainProgram.IE11_is_installed Then
            'Not removable:  Installable !
            Check_for_IE11.Checked = True
            Check_for_IE11.Enabled = False
            IE11_TEXT.Text = "IE11 found"
            ToolTip1.SetToolTip(Check_for_IE11, IE11_TEXT.Text + ". You cannot uncheck this box!")
        Else
            'Not installable / not removable
            IE11_TEXT.ForeColor = Color.Red
            IE11_TEXT.Text = "IE11 not found"
            If MainProgram.Foundation_is_W2008R2CORE Then
                ToolTip1.SetToolTip(Check_for_IE11, "You cannot install IE11 on this system!" + vbCrLf + "You cannot check this box!")
                Check_for_IE11.Checked = False
                Check_for_IE11.Enabled = False
            Else
                If Not MainProgram.PlatformUpdate_is_installed Or Not (MainProgram.Missing_IE11_PreRequest_Updates = "") Then
                    If MainProgram.Missing_IE11_PreRequest_Updates <> "" Then IE11_TEXT.Text = "install IE11 pre-requests"
                    ' The order is the reverse of the IE10 block. With both PlatformUpdate and
                    ' prerequisites missing, "install PlatformUpdate" wins here.
                    If Not MainProgram.PlatformUpdate_is_installed Then IE11_TEXT.Text = "install PlatformUpdate"
                    ToolTip1.SetToolTip(Check_for_IE11, vbCrLf + "To enable IE11 installation you must first install the PlatformUpdate and other IE11 pre-requests.  " + vbCrLf + "missing: " + MainProgram.Missing_IE11_PreRequest_Updates)
                    Check_for_IE11.Checked = False
                    Check_for_IE11.Enabled = False
                Else
                    ToolTip1.SetToolTip(Check_for_IE11, "IE11 not found!" + vbCrLf + "If this box is unchecked, IE11 updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install IE11 and search for missing IE11 updates!")
                    Check_for_IE11.Checked = False
                    Check_for_IE11.Enabled = True
                End If
            End If
        End If
        ToolTip1.SetToolTip(IE11_TEXT, ToolTip1.GetToolTip(Check_for_IE11))
        IE11_TEXT.Visible = True

        '5. RSAT --  AS STANDALONE installable and removable possible
        If MainProgram.RSAT_is_installed Or MainProgram.Foundation_is_Server Then
            Check_for_RSAT.Checked = True
            Check_for_RSAT.Enabled = False
            If MainProgram.Foundation_is_Server Then
                RSAT_TEXT.Text = "Foundation is Server"
                ToolTip1.SetToolTip(Check_for_RSAT, "Remote Server Admin Tool (RSAT) packages are also normal server packages!" + vbCrLf + "You cannot uncheck this box!")
            Else
                RSAT_TEXT.Text = "found"
                ToolTip1.SetToolTip(Check_for_RSAT, "Remote Server Admin Tool (RSAT) is installed. You cannot uncheck this box!")
            End If
        Else
            'Not installable / not removable
            RSAT_TEXT.ForeColor = Color.Red
            RSAT_TEXT.Text = "not found"
            ' RSAT_change_possible is not read here; only an Embedded foundation blocks adding
            ' RSAT.
            If MainProgram.Foundation_is_Embedded Then
                ToolTip1.SetToolTip(Check_for_RSAT, "Remote Server Admin Tool (RSAT) cannot be installed on Windows Embedded!" + vbCrLf + "You cannot check this box!")
                Check_for_RSAT.Checked = False
                Check_for_RSAT.Enabled = False
            Else
                ToolTip1.SetToolTip(Check_for_RSAT, "Remote Server Admin Tool (RSAT) not found!" + vbCrLf + "If this box is unchecked, RSAT updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install RSAT and search for missing RSAT updates!")
                Check_for_RSAT.Checked = False
                Check_for_RSAT.Enabled = True
            End If
        End If
        ToolTip1.SetToolTip(RSAT_TEXT, ToolTip1.GetToolTip(Check_for_RSAT))
        RSAT_TEXT.Visible = True

        '6. ADLDS --  AS STANDALONE installable and removable possible
        If MainProgram.ADLDS_is_installed Then
            Check_for_ADLDS.Checked = True
            Check_for_ADLDS.Enabled = False
            ADLDS_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_ADLDS, "Active Directory Lightweight Directory Services (AD LDS) found. " + vbCrLf + "You cannot uncheck this box!")
        Else
            'Not installable / not removable
            ADLDS_TEXT.ForeColor = Color.Red
            ADLDS_TEXT.Text = "not found"
            ' ADLDS_change_possible comes from the FoundationTypeInp switch in Get_Options_Load.
            ' For example, case 2 sets it False, so a missing AD LDS stays locked off.
            If ADLDS_change_possible = False Then
                ToolTip1.SetToolTip(Check_for_ADLDS, "Active Directory Lightweight Directory Services (AD LDS) cannot be installed on this foundation!" + vbCrLf + "You cannot check this box!")
                Check_for_ADLDS.Checked = False
                Check_for_ADLDS.Enabled = False
            Else
                ToolTip1.SetToolTip(Check_for_ADLDS, "Active Directory Lightweight Directory Services (AD LDS) not found!" + vbCrLf + "If this box is unchecked, AD LDS updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install AD LDS and search for missing AD LDS updates!")
                Check_for_ADLDS.Checked = False
                Check_for_ADLDS.Enabled = True
            End If
        End If
        ToolTip1.SetToolTip(ADLDS_TEXT, ToolTip1.GetToolTip(Check_for_ADLDS))
        ADLDS_TEXT.Visible = True

        '6. VPC --  Not on W8/W7
        If MainProgram.VPC_is_installed Then
            ' Found VPC is locked in both sub-branches. On Embedded it is additionally unticked
            ' and labelled REMOVE, so its updates count as removable.
            Check_for_VPC.Enabled = False
            'Installable
            Check_for_VPC.Checked = True
            'Not removable
            If MainProgram.Foundation_is_Embedded Then
                'Windows Embedded
                VPC_TEXT.ForeColor = Color.Red
                Check_for_VPC.Checked = False
                VPC_TEXT.Text = "REMOVE"
                ToolTip1.SetToolTip(Check_for_VPC, "Virtual PC (VPC) found. Does not work for embeded systems!")
            Else
                VPC_TEXT.Text = "found"
                ToolTip1.SetToolTip(Check_for_VPC, "Virtual PC (VPC) found. You cannot uncheck this box!")
            End If
        Else
            'Not installable / not removable
            VPC_TEXT.ForeColor = Color.Red
            VPC_TEXT.Text = "not found"
            ' VPC_change_possible is True only for FoundationTypeInp 3 and 4 in the Load switch,
            ' so elsewhere a missing VPC stays locked off.
            If VPC_change_possible = False Then
                ToolTip1.SetToolTip(Check_for_VPC, "Virtual PC (VPC) cannot be installed on this foundation!" + vbCrLf + "You cannot check this box!")
                Check_for_VPC.Checked = False
                Check_for_VPC.Enabled = False
            Else
                ToolTip1.SetToolTip(Check_for_VPC, "Virtual PC (VPC) not found!" + vbCrLf + "If this box is unchecked, VPC updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install VPC and search for missing VPC updates!")
                Check_for_VPC.Checked = False
                Check_for_VPC.Enabled = True
            End If
        End If
        ToolTip1.SetToolTip(VPC_TEXT, ToolTip1.GetToolTip(Check_for_VPC))
        VPC_TEXT.Visible = True

        '7. WIF --  in Windows 8 / 7 AS (part of) STANDALONE installable and removable possible
        If MainProgram.WIF_is_installed Then
            'Installable
            Check_for_WIF.Enabled = False
            'Installable/ removable
            Check_for_WIF.Checked = True
            WIF_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WIF, "Windows Identity Foundation (WIF) found. You cannot uncheck this box!")
        Else
            'Not installable / not removable
            WIF_TEXT.ForeColor = Color.Red
            WIF_TEXT.Text = "not found"
            ' WIF_change_possible is False for cases 2 and 6–9, so on those foundations a missing
            ' WIF cannot be ticked.
            If WIF_change_possible = False Then
                ToolTip1.SetToolTip(Check_for_WIF, "Windows Identity Foundation (WIF) cannot be installed on this foundation!" + vbCrLf + "You cannot check this box!")
                Check_for_WIF.Checked = False
                Check_for_WIF.Enabled = False
            Else
                ToolTip1.SetToolTip(Check_for_WIF, "Windows Identity Foundation (WIF) not found!" + vbCrLf + "If this box is unchecked, WIF updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install WIF and search for missing WIF updates!")
                Check_for_WIF.Checked = False
                Check_for_WIF.Enabled = True
            End If
        End If
        ToolTip1.SetToolTip(WIF_TEXT, ToolTip1.GetToolTip(Check_for_WIF))
        WIF_TEXT.Visible = True
        '8. WUC--   in Windows 8 / 7 as *ENHANCER* installable and removable possible
        If MainProgram.WUC_is_installed Then
            'Installable
            Check_for_WUC.Enabled = True
            'Installable/ removable
            Check_for_WUC.Checked = True
            WUC_TEXT.Text = "found"
            ToolTip1.SetToolTip(Check_for_WUC, "Windows Update Client found. " + vbLf + "You can uncheck this box, to uninstall!")
        Else
            'Not installable / not removable
            WUC_TEXT.ForeColor = Color.Red
            WUC_TEXT.Text = "not found"
            If WUC_change_possible = False Then
                ToolTip1.SetToolTip(Check_for_WUC, "Windows Update Client cannot be installed on this foundation!" + vbCrLf + "You cannot check this box!")
                Check_for_WUC.Checked = False
                Check_for_WUC.Enabled = False
            Else
                ToolTip1.SetToolTip(Check_for_WUC, "Windows Update Client not found!" + vbCrLf + "If this box is unchecked, WUC updates will be treated as removable!" + vbCrLf + "If you check this box, BRITENIX will install WUC and search for missing WUC updates!")
                Check_for_WUC.Checked = False
                Check_for_WUC.Enabled = True
            End If
        End If
        ToolTip1.SetToolTip(WUC_TEXT, ToolTip1.GetToolTip(Check_for_WUC))
        WUC_TEXT.Visible = True

        ' Missing SUBSERVER
        ' no standalone installation --> _CMD Files will CREATE the MAIN update`s
        ' SUBSERVER, ENTERPRISE AND PROFESSIONAL

        Check_for_Other_Addition.Enabled = True
        Check_for_Other_Addition.Checked = False

        If MainProgram.Other_Addition_is_installed Then
            Other_Addition_TEXT.Text = "Other Additions found"
            Dim Other_Addition_TEXT_TEXT As String = Other_Addition_TEXT.Text + "! "
            ' Extra detail from Other_Addition_Txt is added after a blank line only when that text
            ' is non-empty.
            If MainProgram.Other_Addition_Txt <> "" Then Other_Addition_TEXT_TEXT = Other_Addition_TEXT_TEXT + vbCrLf + vbCrLf + MainProgram.Other_Addition_Txt
            ToolTip1.SetToolTip(Check_for_Other_Addition, Other_Addition_TEXT_TEXT)
        Else
            'Not installable / not removable
            Other_Addition_TEXT.ForeColor = Color.Red
            Other_Addition_TEXT.Text = "No Other Additions found"
            ToolTip1.SetToolTip(Check_for_Other_Addition, "No Other Additions found!" + vbCrLf + "If you check this box, BRITENIX will search for ALL missing Other Additions updates!")
        End If
        ToolTip1.SetToolTip(Other_Addition_TEXT, ToolTip1.GetToolTip(Check_for_Other_Addition))

        If MainProgram.ServerAddition_is_installed Then
            ' Found ServerAdditions are left unticked but enabled, so they are handled like a
            ' removable group unless the user ticks the box.
            Check_for_ServerAddition.Checked = False
            Check_for_ServerAddition.Enabled = True
            ServerAddition_TEXT.Text = "ServerAdditions found"
        Else
            'Not installable / not removable
            ServerAddition_TEXT.ForeColor = Color.Red
            ServerAddition_TEXT.Text = " not found"
            ' Server_Addition_change_possible is True for the server types (2, 1, 5, 10, 11, 12)
            ' and False for client types 3, 4 and 6–9.
            If Server_Addition_change_possible = False Then
                ToolTip1.SetToolTip(Check_for_ServerAddition, "ServerAdditions cannot be installed on this foundation!" + vbCrLf + "You cannot check this box!")
                Check_for_ServerAddition.Enabled = False
                Check_for_ServerAddition.Checked = False
            Else
                ToolTip1.SetToolTip(Check_for_ServerAddition, "No ServerAdditions found!" + vbCrLf + "If you check this box, BRITENIX will install ALL ServerAdditions and search for missing ServerAdditions updates!")
                Check_for_ServerAddition.Checked = False
                Check_for_ServerAddition.Enabled = True
            End If
        End If
        ToolTip1.SetToolTip(ServerAddition_TEXT, ToolTip1.GetToolTip(Check_for_ServerAddition))
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Runs when the form loads. It performs a one-time scroll-size adjustment, derives the
    ''' *_change_possible flags from the foundation, then fills in every checkbox through the three
    ''' standard-value routines. Finally it clears the shared yes/no click flags. The flags must be
    ''' assigned before the last three calls, because those routines read them.
    ''' </summary>
    Private Sub Get_Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' https://www.vbforums.com/showthread.php?834030-Get-Screen-Scaling-Factor
        ' https://www.vbforums.com/showthread.php?834030-Get-Screen-Scaling-Factor


#Region "Klassic"


        ' The dpi adjust
        ' Size Adjustement in higher dpi
        Static dpiAdjustOnShown As Boolean = False
        ' Static keeps this flag for the life of this form instance. The AutoScrollMinSize shrink
        ' therefore happens only on the first Load, not on later reloads.
        If Not dpiAdjustOnShown Then
            Dim newSize = Me.Size
            newSize.Width -= 18
            ' The height shrinks by a quarter of the current font scale height plus 18. Example:
            ' Size 800x600 with CurrentAutoScaleDimensions.Height 20 gives a minimum scroll size
            ' of 782x577. The Double result is converted back to Integer.
            newSize.Height -= (0.25 * Me.CurrentAutoScaleDimensions.Height) + 18
            Me.AutoScrollMinSize = newSize
            dpiAdjustOnShown = True
        End If
        ' The superseded-files warning is shown only when RTM files were found. Its blinking is
        ' driven by Timer2 through the label's TextChanged handler.
        spsuperseded_NOT_RUN.Visible = MainProgram.RTM_FILES_FOUND

#End Region

        ' This earlier pass runs only while Do_not_ignore_any is enabled. It uses whatever
        ' *_change_possible values the form already holds, because they are assigned only below.
        ' The calls near the end repeat it with the updated flags.
        If Do_not_ignore_any.Enabled = True Then
            Set_Standard_Values()
            Set_Standard_Values_Other_Additions()
            Set_Standard_Values_ServerAdditions()
        End If
        '0. Set Other Additions and ServerAdditions change POSSIBLE
        Other_Addition_change_possible = True

        SystemReadiness_change_possible = True
        ' Fmapi and Windows Activation cannot be changed on Server Core or Embedded foundations;
        ' all other foundations allow it.
        If MainProgram.Foundation_is_W2008R2CORE Or MainProgram.Foundation_is_Embedded Then
            Fmapi_change_possible = False
            WindowsActivation_change_possible = False
        Else
            Fmapi_change_possible = True
            WindowsActivation_change_possible = True
        End If
        ' On Embedded the WinMan checkboxes are also disabled here directly, not just flagged.
        ' Nothing in this method re-enables them in the Else branch.
        If MainProgram.Foundation_is_Embedded Then
            WinMan30_change_possible = False
            Check_for_WinMan30.Enabled = False
            WinMan40_change_possible = False
            Check_for_WinMan40.Enabled = False
            WinMan50_change_possible = False
            Check_for_WinMan50.Enabled = False
            WinMan51_change_possible = False
            Check_for_WinMan51.Enabled = False
        Else
            WinMan30_change_possible = True
            WinMan40_change_possible = True
            WinMan50_change_possible = True
            WinMan51_change_possible = True
        End If
        If MainProgram.Foundation_is_Embedded Or MainProgram.Foundation_is_W2008R2CORE Then
            EssConnector_change_possible = False
        Else
            EssConnector_change_possible = True
        End If

        If MainProgram.Foundation_is_Embedded Or MainProgram.Foundation_is_Server Then
            WorkFolder_change_possible = False
        Else
            WorkFolder_change_possible = True
        End If
        If MainProgram.Foundation_is_Embedded Then
            LockdownManager_change_possible = False
        Else
            LockdownManager_change_possible = True
        End If
        If MainProgram.Foundation_is_Embedded Then
            WinHelp_change_possible = False
            MSAgent_change_possible = False
            NTBackup_change_possible = False
            BrowserChoice_change_possible = False
        Else
            'W7 W8 Win10
            WinHelp_change_possible = True
            MSAgent_change_possible = True
            NTBackup_change_possible = True
            ' BrowserChoice_change_possible ends up False on every foundation, since both branches
            ' assign False.
            BrowserChoice_change_possible = False
        End If

        ' ONLY WINDOWS 7 SP1 IF ANY
        If MainProgram.Foundation_is_Client And (Not MainProgram.Foundation_is_Embedded) Then
            GetWindowsX_change_possible = True
        Else
            GetWindowsX_change_possible = False
        End If

        If Not MainProgram.Foundation_is_W2008R2CORE Then
            Telemetry_change_possible = True
        Else
            Telemetry_change_possible = False
        End If

        If Not MainProgram.Foundation_is_W2008R2CORE Then
            PlatformUpdate_change_possible = True
            ' PlatformUpdate is pre-ticked wherever it can be changed. On Server Core it is
            ' unticked and locked as not changeable.
            Check_for_PlatformUpdate.Checked = True
        Else
            Check_for_PlatformUpdate.Checked = False
            PlatformUpdate_change_possible = False
        End If

        If MainProgram.Foundation_is_Embedded Or MainProgram.Foundation_is_Server Then
            DirectAccess20_change_possible = False
        Else
            DirectAccess20_change_possible = True
        End If

        ' Sets the foundation-specific flags read by Set_Standard_Values and the other routines.
        ' Any FoundationTypeInp value not listed here leaves these flags at whatever they already
        ' held.
        Select Case MainProgram.FoundationTypeInp
            Case 2
                'Server2008R2
                Server_Addition_change_possible = True
                ADFS_change_possible = False
                MediaServer_change_possible = False
                ' In every server case the iSCSI target disk option follows SP2_is_Installed
                ' rather than a fixed value.
                iSCSI_TargetDisk_change_possible = MainProgram.SP2_is_Installed
                ServerBPA_change_possible = True
                RSAT_change_possible = False
                IE9_change_possible = False
                IE10_change_possible = False
                IE11_change_possible = False
                ADLDS_change_possible = False
                VPC_change_possible = False
                WIF_change_possible = False
                WUC_change_possible = True
                RDP80_change_possible = True
                RDP81_change_possible = False
            Case 1
                'Server2012R2
                Server_Addition_change_possible = True
                ADFS_change_possible = True
                MediaServer_change_possible = True
                iSCSI_TargetDisk_change_possible = MainProgram.SP2_is_Installed
                ServerBPA_change_possible = True
                RSAT_change_possible = False
                IE9_change_possible = True
                IE10_change_possible = True
                IE11_change_possible = True
                ADLDS_change_possible = True
                VPC_change_possible = False
                WIF_change_possible = True
                WUC_change_possible = True
                RDP80_change_possible = True
                RDP81_change_possible = True
            Case 5
                ' WINDOWS 2016
                Server_Addition_change_possible = True
                ADFS_change_possible = True
                MediaServer_change_possible = False
                iSCSI_TargetDisk_change_possible = MainProgram.SP2_is_Installed
                ServerBPA_change_possible = True
                RSAT_change_possible = False
                IE9_change_possible = True
                IE10_change_possible = True
                IE11_change_possible = True
                ADLDS_change_possible = True
                VPC_change_possible = False
                WIF_change_possible = True
                WUC_change_possible = True
                RDP80_change_possible = True
                RDP81_change_possible = True
            Case 10
                ' WINDOWS Cloud 2019
                Server_Addition_change_possible = True
                ADFS_change_possible = True
                MediaServer_change_possible = False
                iSCSI_TargetDisk_change_possible = MainProgram.SP2_is_Installed
                ServerBPA_change_possible = True
                RSAT_change_possible = False
                IE9_change_possible = True
                IE10_change_possible = True
                IE11_change_possible = True
                ADLDS_change_possible = True
                VPC_change_possible = False
                WIF_change_possible = True
                WUC_change_possible = True
                RDP80_change_possible = True
                RDP81_change_possible = True
            Case 11, 12
                'FutureServer2021+
                Server_Addition_change_possible = True
                ADFS_change_possible = False
                MediaServer_change_possible = False
                iSCSI_TargetDisk_change_possible = MainProgram.SP2_is_Installed
                ServerBPA_change_possible = True
                RSAT_change_possible = False
                IE9_change_possible = True
                IE10_change_possible = True
                IE11_change_possible = True
                ADLDS_change_possible = False
                VPC_change_possible = False
                WIF_change_possible = True
                WUC_change_possible = True
                RDP80_change_possible = True
                RDP81_change_possible = True
            Case 3, 4
                'W10/ W10 EX
                Server_Addition_change_possible = False
                ADFS_change_possible = False
                MediaServer_change_possible = False
                iSCSI_TargetDisk_change_possible = False
                ServerBPA_change_possible = False
                RSAT_change_possible = True
                IE9_change_possible = True
                IE10_change_possible = True
                IE11_change_possible = True
                ADLDS_change_possible = True
                VPC_change_possible = True
                WIF_change_possible = True
                WUC_change_possible = True
                RDP80_change_possible = True
                RDP81_change_possible = True
            Case 6, 7, 8, 9
                'W7/W7Ex/W7POS/W8/W8Ex
                Server_Addition_change_possible = False
                ADFS_change_possible = False
                MediaServer_change_possible = False
                iSCSI_TargetDisk_change_possible = False
                ServerBPA_change_possible = False
                RSAT_change_possible = False
                ' The W7Ex variants lock IE9 and both RDP options. The IE9 checkbox is disabled
                ' here too, before Set_Standard_Values recomputes it.
                If MainProgram.Foundation_is_W7Ex64I Or MainProgram.Foundation_is_W7Ex86I Then
                    IE9_change_possible = False
                    Check_for_IE9.Enabled = False
                    RDP80_change_possible = False
                    RDP81_change_possible = False
                Else
                    IE9_change_possible = True
                    RDP80_change_possible = True
                    RDP81_change_possible = True
                End If
                IE10_change_possible = True
                IE11_change_possible = True
                ADLDS_change_possible = False
                VPC_change_possible = False
                WIF_change_possible = False
                WUC_change_possible = True

        End Select

        ' Final pass, after all flags above are assigned. It overwrites checkbox states from the
        ' earlier conditional pass.
        Set_Standard_Values()
        Set_Standard_Values_Other_Additions()
        Set_Standard_Values_ServerAdditions()

        ' The shared MainProgram yes/no click flags start cleared each time this form loads.
        MainProgram.JaClicked = False
        MainProgram.NeinClicked = False

    End Sub

#Region "BrowseFile Button" 'SUB
    Private Sub Browse_Button_Click(sender As System.Object, e As System.EventArgs)

        ' Opens a single-file picker limited to *.txt. The chosen name is checked for being
        ' non-empty only when the dialog returns OK.
        Dim OPFD As New OpenFileDialog()
        OPFD.Filter = "packages files|*.txt"
        OPFD.Title = "select package file"
        OPFD.Multiselect = False

        If OPFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OPFD.FileName <> "" Then
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Any change to Num_of_Bad_Found's text starts or stops its blinking. Non-empty text shows the
    ''' count and Label14 and starts Timer1. Empty text stops the timer and hides both.
    ''' </summary>
    Private Sub Timer1_Change(sender As Object, e As EventArgs) Handles Num_of_Bad_Found.TextChanged

        If Not Num_of_Bad_Found.Text = "" Then
            Timer1.Interval = 1000
            Timer1.Start()
            Label14.Visible = True
            Num_of_Bad_Found.Visible = True
        Else
            Timer1.Stop()
            Label14.Visible = False
            Num_of_Bad_Found.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Blinks the count with an uneven rhythm. A tick while visible sets a 100 ms interval and
    ''' hides it; the next tick sets 1000 ms and shows it. The result is roughly 1 s shown and 0.1 s
    ''' hidden.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If Not Num_of_Bad_Found.Text = "" Then
            If Num_of_Bad_Found.Visible Then
                Timer1.Interval = 100
            Else
                Timer1.Interval = 1000
            End If
            If Not Num_of_Bad_Found.Text = "" Then Num_of_Bad_Found.Visible = Not Num_of_Bad_Found.Visible

        End If
    End Sub

    ''' <summary>
    ''' Tied to the warning label's TextChanged. It blinks only while MainProgram.RTM_FILES_FOUND is
    ''' set, and otherwise stops Timer2 and hides the label.
    ''' </summary>
    Private Sub Timer2_Change(sender As Object, e As EventArgs) Handles spsuperseded_NOT_RUN.TextChanged
        If MainProgram.RTM_FILES_FOUND Then
            Timer2.Start()
            Timer2.Interval = 1000
            spsuperseded_NOT_RUN.Visible = True
        Else
            spsuperseded_NOT_RUN.Visible = False
            Timer2.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Uses the same rhythm as Timer1_Tick: about 1000 ms visible and 100 ms hidden while
    ''' RTM_FILES_FOUND stays set. If the flag is cleared, ticks leave the label as it is.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If MainProgram.RTM_FILES_FOUND Then
            If spsuperseded_NOT_RUN.Visible Then
                Timer2.Interval = 100
            Else
                Timer2.Interval = 1000
            End If
            spsuperseded_NOT_RUN.Visible = Not spsuperseded_NOT_RUN.Visible
        End If
    End Sub

    ''' <summary>
    ''' Any text change on RDP81_TEXT re-evaluates MainProgram.RDP81_is_staged. Blinking runs only
    ''' while RDP 8.1 is staged, and otherwise the label is hidden and Timer3 stopped.
    ''' </summary>
    Private Sub Timer3_Change(sender As Object, e As EventArgs) Handles RDP81_TEXT.TextChanged

        If MainProgram.RDP81_is_staged Then
            Timer3.Interval = 1000
            Timer3.Start()
            RDP81_TEXT.Visible = True
        Else
            Timer3.Stop()
            RDP81_TEXT.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same long-visible, short-hidden blink as the other timers, gated each tick on
    ''' RDP81_is_staged.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

        If MainProgram.RDP81_is_staged Then
            If RDP81_TEXT.Visible Then
                Timer3.Interval = 100
            Else
                Timer3.Interval = 1000
            End If
            If MainProgram.RDP81_is_staged Then RDP81_TEXT.Visible = Not RDP81_TEXT.Visible

        End If
    End Sub

    ''' <summary>
    ''' Repaints the whole form on every scroll, so controls redraw fully at their new positions.
    ''' </summary>
    Private Sub Scrolled(sender As Object, e As EventArgs) Handles Me.Scroll
        Me.Refresh()
    End Sub

End Class
