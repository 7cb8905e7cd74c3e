' A partial Windows Forms dialog that declares its designer-built controls: labels, check boxes, a
' list box and a button, one label/check-box pair per optional component. It keeps a public
' counter, Number_of_new_Addtions, together with private per-component state. That state is a
' saved snapshot of check-box states (OLD_ fields), a change_possible flag per component and
' install flags for IE9 to IE11. The constructor builds the controls through InitializeComponent.
' The Dispose override releases the designer component container before the base form disposes
' itself and its child controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these with WithEvents means any Handles clauses bound to them are re-attached
    ''' automatically whenever a new control instance is assigned to the field. Labels named *_TEXT
    ''' pair by name with the Check_for_* check box of the same component.
    ''' </summary>
    Friend WithEvents NTBackup_TEXT As Label
    Friend WithEvents BrowserChoice_TEXT As Label
    Friend WithEvents WindowsActivation_TEXT As Label
    Friend WithEvents GetWindowsX_TEXT As Label
    Friend WithEvents ADFS_TEXT As Label
    Friend WithEvents MediaServer_TEXT As Label
    Friend WithEvents ServerBPA_TEXT As Label
    Friend WithEvents ServerAddition_TEXT As Label
    Friend WithEvents IE9_TEXT As Label
    Friend WithEvents PlatformUpdate_TEXT As Label
    Friend WithEvents Check_for_PlatformUpdate As CheckBox
    Friend WithEvents Check_for_DirectAccess20 As CheckBox
    Friend WithEvents DirectAccess20_TEXT As Label
    Friend WithEvents Check_for_IE9 As CheckBox
    ''' <summary>
    ''' The only list control on the form; its companion label is ADD_IE_LP_TXT rather than
    ''' following the *_TEXT naming used elsewhere.
    ''' </summary>
    Friend WithEvents ADD_IE_LP As ListBox
    Friend WithEvents ADD_IE_LP_TXT As Label
    Friend WithEvents Check_for_iSCSI_TargetDisk As CheckBox
    Friend WithEvents iSCSI_TargetDisk_TEXT As Label
    Friend WithEvents Check_for_RDP80 As CheckBox
    Friend WithEvents RDP80_TEXT As Label
    Friend WithEvents Check_for_IE10 As CheckBox
    Friend WithEvents IE10_TEXT As Label
    Friend WithEvents IE11_TEXT As Label
    Friend WithEvents Check_for_IE11 As CheckBox
    Friend WithEvents Check_Ignore_Hotfix As CheckBox
    Friend WithEvents Check_for_EssConnector As CheckBox
    Friend WithEvents EssConnector_TEXT As Label
    Friend WithEvents Check_for_RDP81 As CheckBox
    Friend WithEvents RDP81_TEXT As Label
    Friend WithEvents WinMan40_TEXT As Label
    Friend WithEvents Check_for_WinMan40 As CheckBox
    Friend WithEvents WorkFolder_TEXT As Label
    Friend WithEvents Check_for_WorkFolder As CheckBox
    Friend WithEvents LockdownManager_TEXT As Label
    Friend WithEvents Check_for_LockdownManager As CheckBox
    Friend WithEvents WinMan50_TEXT As Label
    Friend WithEvents Check_for_WinMan50 As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents SP2_TEXT As Label
    Friend WithEvents Check_for_SP2 As CheckBox
    Friend WithEvents Telemetry_TEXT As Label
    Friend WithEvents Check_for_Telemetry As CheckBox
    Friend WithEvents ReAdd_LP_Updates As CheckBox
    Friend WithEvents WinMan51_TEXT As Label
    Friend WithEvents Check_for_WinMan51 As CheckBox

    ''' <summary>
    ''' Public so code outside the form can read it; it starts at zero for every new instance
    ''' because field initializers run during construction, before InitializeComponent.
    ''' </summary>
    Public Number_of_new_Addtions As Integer = 0
    Dim blick As String

    ''' <summary>
    ''' Snapshot fields, one Checked value per component, named after the component. Only IE8, IE9,
    ''' IE10, IE11 and Server_Addition also keep an Enabled value. Each starts as False until
    ''' assigned.
    ''' </summary>
    Dim OLD_Check_for_IE8_Checked As Boolean
    Dim OLD_Check_for_IE8_Enabled As Boolean
    Dim OLD_Check_for_IE9_Checked As Boolean
    Dim OLD_Check_for_IE9_Enabled As Boolean
    Dim OLD_Check_for_IE10_Checked As Boolean
    Dim OLD_Check_for_IE10_Enabled As Boolean
    Dim OLD_Check_for_IE11_Checked As Boolean
    Dim OLD_Check_for_IE11_Enabled As Boolean
    Dim OLD_Check_for_RSAT_Checked As Boolean
    Dim OLD_Check_for_ADLDS_Checked As Boolean
    Dim OLD_Check_for_VPC_Checked As Boolean
    Dim OLD_Check_for_WIF_Checked As Boolean
    Dim OLD_Check_for_WUC_Checked As Boolean
    Dim OLD_Check_for_Other_Addition_Checked As Boolean
    Dim OLD_Check_for_SystemReadiness_Checked As Boolean
    Dim OLD_Check_for_WinHelp_Checked As Boolean
    Dim OLD_Check_for_Fmapi_Checked As Boolean
    Dim OLD_Check_for_EssConnector_Checked As Boolean
    Dim OLD_Check_for_WorkFolder_Checked As Boolean
    Dim OLD_Check_for_LockdownManager_Checked As Boolean
    Dim OLD_Check_for_SP2_Checked As Boolean
    Dim OLD_Check_for_MSAgent_Checked As Boolean
    Dim OLD_Check_for_NTBackup_Checked As Boolean
    Dim OLD_Check_for_BrowserChoice_Checked As Boolean
    Dim OLD_Check_for_PlatformUpdate_Checked As Boolean
    Dim OLD_Check_for_DirectAccess20_Checked As Boolean
    Dim OLD_Check_for_RDP80_Checked As Boolean
    Dim OLD_Check_for_RDP81_Checked As Boolean
    Dim OLD_Check_for_WindowsActivation_Checked As Boolean
    Dim OLD_Check_for_GetWindowsX_Checked As Boolean
    Dim OLD_Check_for_Telemetry_Checked As Boolean
    Dim OLD_Check_for_WinMan30_Checked As Boolean
    Dim OLD_Check_for_WinMan40_Checked As Boolean
    Dim OLD_Check_for_WinMan50_Checked As Boolean
    Dim OLD_Check_for_WinMan51_Checked As Boolean
    Dim OLD_Check_for_Server_Addition_Checked As Boolean
    Dim OLD_Check_for_Server_Addition_Enabled As Boolean
    Dim OLD_Check_for_ADFS_Checked As Boolean
    Dim OLD_Check_for_MediaServer_Checked As Boolean
    Dim OLD_Check_for_iSCSI_TargetDisk_Checked As Boolean
    Dim OLD_Check_for_ServerBPA_Checked As Boolean

    ''' <summary>
    ''' Per-component flags named like the OLD_ fields, e.g. IE9 has OLD_Check_for_IE9_Checked and
    ''' IE9_change_possible.
    ''' </summary>
    Dim IE9_change_possible As Boolean = False
    Dim IE10_change_possible As Boolean = False
    Dim IE11_change_possible As Boolean = False
    Dim RSAT_change_possible As Boolean = False
    Dim ADLDS_change_possible As Boolean = False
    Dim VPC_change_possible As Boolean = False
    Dim WIF_change_possible As Boolean = False
    Dim WUC_change_possible As Boolean = False
    Dim Other_Addition_change_possible As Boolean = False
    Dim SystemReadiness_change_possible As Boolean = False
    Dim WinHelp_change_possible As Boolean = False
    Dim Fmapi_change_possible As Boolean = False
    Dim EssConnector_change_possible As Boolean = False
    Dim WorkFolder_change_possible As Boolean = False
    Dim LockdownManager_change_possible As Boolean = False
    ''' <summary>
    ''' SP2 is the one change_possible flag initialised to True; every other flag in this group
    ''' starts as False.
    ''' </summary>
    Dim SP2_change_possible As Boolean = True
    Dim MSAgent_change_possible As Boolean = False
    Dim NTBackup_change_possible As Boolean = False
    Dim BrowserChoice_change_possible As Boolean = False
    Dim PlatformUpdate_change_possible As Boolean = False
    Dim DirectAccess20_change_possible As Boolean = False
    Dim RDP80_change_possible As Boolean = False
    Dim RDP81_change_possible As Boolean = False
    Dim WindowsActivation_change_possible As Boolean = False
    Dim GetWindowsX_change_possible As Boolean = False
    Dim Telemetry_change_possible As Boolean = False
    Dim WinMan30_change_possible As Boolean = False
    Dim WinMan40_change_possible As Boolean = False
    Dim WinMan50_change_possible As Boolean = False
    Dim WinMan51_change_possible As Boolean = False
    Dim Server_Addition_change_possible As Boolean = False
    Dim ADFS_change_possible As Boolean = False
    Dim MediaServer_change_possible As Boolean = False
    Dim iSCSI_TargetDisk_change_possible As Boolean = False
    Dim ServerBPA_change_possible As Boolean = False

    ''' <summary>
    ''' Install flags exist only for IE9, IE10 and IE11, matching the three IE versions that also
    ''' have Checked and Enabled snapshots plus a change_possible flag.
    ''' </summary>
    Dim install_IE9 As Boolean = False
    Dim install_IE10 As Boolean = False
    Dim install_IE11 As Boolean = False

    ''' <summary>
    ''' Field initializers above run first, then InitializeComponent creates and lays out the
    ''' controls. No WithEvents control field is usable before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees MyBase.Dispose runs even if releasing the component container
        ' throws.
        Try
            ' The disposing argument is False when called from finalization, so managed components
            ' are left alone then. components can be Nothing when the designer placed no
            ' non-visual components, and AndAlso skips the call in that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposal also disposes the child controls, so the WithEvents control
            ' fields need no separate cleanup here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
