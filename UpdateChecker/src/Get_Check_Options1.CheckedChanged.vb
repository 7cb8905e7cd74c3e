' Handles the check-box events of an options form and keeps shared state in step with the user's
' choices: the counter Number_of_new_Addtions and the install_IE9, install_IE10 and install_IE11
' flags. Most component handlers call Change_Number_of_new_Addition, which adds one when a box is
' checked and subtracts one when it is cleared, but only while that component's *_is_installed
' flag is False. The IE handlers share one visibility rule for the language-pack list and, for a
' DVD image, keep IE8 locked on until a newer IE box is chosen. Setting Checked from code raises
' CheckedChanged again, so several handlers re-enter one another, and the flags and counter depend
' on that chain.
Partial Public Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

    Private Sub Check_for_IE9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_IE9.CheckedChanged
        ' The list and its label are shown only when the list has entries, at least one of IE9,
        ' IE10 or IE11 is installed, and at least one IE9–IE11 box is checked. Otherwise both are
        ' hidden. The block is the same in all three IE handlers, so the result does not depend on
        ' which box changed.
        If ADD_IE_LP.Items.Count <> 0 And (IE9_is_installed Or IE10_is_installed Or IE11_is_installed) Then
            ADD_IE_LP.Visible = Check_for_IE9.Checked Or Check_for_IE10.Checked Or Check_for_IE11.Checked
            ADD_IE_LP_TXT.Visible = Check_for_IE9.Checked Or Check_for_IE10.Checked Or Check_for_IE11.Checked
        Else
            ADD_IE_LP.Visible = False
            ADD_IE_LP_TXT.Visible = False
        End If
        ' The rest runs only for a DVD image where IE9 is not installed and Do_not_ignore_any is
        ' cleared. Any one of these returns early and leaves install_IE9 and the IE8 box
        ' untouched.
        If IE9_is_installed Then Exit Sub
        If Do_not_ignore_any.Checked Then Exit Sub
        If DVD_Image = False Then Exit Sub
        ' Cleared first, so clearing the IE9 box, or having it cleared by the IE10 or IE11
        ' handler, leaves install_IE9 False.
        install_IE9 = False
        ' With no newer IE box checked, IE8 is forced on and disabled. It is released only when
        ' one of those boxes is checked again.
        If Check_for_IE9.Checked = False And Check_for_IE10.Checked = False And Check_for_IE11.Checked = False Then
            Check_for_IE8.Enabled = False
            Check_for_IE8.Checked = True
            Exit Sub
        End If
        If Check_for_IE9.Checked = True Then
            Check_for_IE8.Enabled = True
            Check_for_IE8.Checked = False
            install_IE9 = True
        End If
    End Sub

    Private Sub Check_for_IE10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_IE10.CheckedChanged
        If ADD_IE_LP.Items.Count <> 0 And (IE9_is_installed Or IE10_is_installed Or IE11_is_installed) Then
            ADD_IE_LP.Visible = Check_for_IE9.Checked Or Check_for_IE10.Checked Or Check_for_IE11.Checked
            ADD_IE_LP_TXT.Visible = Check_for_IE9.Checked Or Check_for_IE10.Checked Or Check_for_IE11.Checked
        Else
            ADD_IE_LP.Visible = False
            ADD_IE_LP_TXT.Visible = False
        End If
        If DVD_Image = False Then Exit Sub
        If IE10_is_installed Then Exit Sub
        If Do_not_ignore_any.Checked Then Exit Sub
        install_IE10 = False
        If Check_for_IE9.Checked = False And Check_for_IE10.Checked = False And Check_for_IE11.Checked = False Then
            Check_for_IE8.Enabled = False
            Check_for_IE8.Checked = True
            Exit Sub
        End If
        ' Checking IE10 clears and re-enables IE8 and IE9. If IE9 was checked, clearing it raises
        ' its handler, which resets install_IE9 and takes neither branch because IE10 is now
        ' checked. That leaves only install_IE10 True.
        If Check_for_IE10.Checked = True Then
            Check_for_IE8.Enabled = True
            Check_for_IE8.Checked = False
            Check_for_IE9.Enabled = True
            Check_for_IE9.Checked = False
            install_IE10 = True
        End If
    End Sub

    Private Sub Check_for_IE11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_IE11.CheckedChanged
        If ADD_IE_LP.Items.Count <> 0 And (IE9_is_installed Or IE10_is_installed Or IE11_is_installed) Then
            ADD_IE_LP.Visible = Check_for_IE9.Checked Or Check_for_IE10.Checked Or Check_for_IE11.Checked
            ADD_IE_LP_TXT.Visible = Check_for_IE9.Checked Or Check_for_IE10.Checked Or Check_for_IE11.Checked
        Else
            ADD_IE_LP.Visible = False
            ADD_IE_LP_TXT.Visible = False
        End If
        If DVD_Image = False Then Exit Sub
        If IE11_is_installed Then Exit Sub
        If Do_not_ignore_any.Checked Then Exit Sub
        install_IE11 = False
        If Check_for_IE9.Checked = False And Check_for_IE10.Checked = False And Check_for_IE11.Checked = False Then
            Check_for_IE8.Enabled = False
            Check_for_IE8.Checked = True
            Exit Sub
        End If
        ' Checking IE11 clears IE8, IE9 and IE10 in turn, and their handlers reset their own
        ' flags. Example: with IE10 checked, checking IE11 ends with install_IE10 False and
        ' install_IE11 True.
        If Check_for_IE11.Checked = True Then
            Check_for_IE8.Enabled = True
            Check_for_IE8.Checked = False
            Check_for_IE9.Enabled = True
            Check_for_IE9.Checked = False
            Check_for_IE10.Enabled = True
            Check_for_IE10.Checked = False
            install_IE11 = True
        End If
    End Sub

    Private Sub Check_for_RSAT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_RSAT.CheckedChanged
        ' RSAT is counted only when it is not installed and Foundation_is_Server is False. On a
        ' server foundation, toggling it leaves the counter unchanged.
        If RSAT_is_installed = False And Foundation_is_Server = False Then
            Change_Number_of_new_Addition(Check_for_RSAT.Checked)
        End If
    End Sub

    Private Sub Check_for_ADLDS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_ADLDS.CheckedChanged
        If ADLDS_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_ADLDS.Checked)
        End If
    End Sub

    Private Sub Check_for_VPC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_VPC.CheckedChanged
        If VPC_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_VPC.Checked)
        End If
    End Sub

    Private Sub Check_for_WIF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_WIF.CheckedChanged
    End Sub

    Private Sub Check_for_WUC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_WUC.CheckedChanged
    End Sub

    Private Sub Check_for_ADFS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_ADFS.CheckedChanged
        If ADFS_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_ADFS.Checked)
        End If
    End Sub

    Private Sub Check_for_WorkFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_WorkFolder.CheckedChanged
        If WorkFolder_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_WorkFolder.Checked)
        End If
    End Sub

    Private Sub Check_for_EssConnector_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_EssConnector.CheckedChanged
        If EssConnector_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_EssConnector.Checked)
        End If
    End Sub

    Private Sub Check_for_MSAgent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_MSAgent.CheckedChanged
    End Sub

    Private Sub Check_for_WinMan40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_WinMan40.CheckedChanged
        If WinMan40_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_WinMan40.Checked)
        End If
        ' Checking WinMan40 clears each other WinMan version that is not installed; installed
        ' versions keep their state. The cleared boxes raise their own handlers, which do nothing
        ' when unchecked.
        If Check_for_WinMan40.Checked = True Then
            If Not WinMan30_is_installed Then
                Check_for_WinMan30.Checked = False
            End If
            If Not WinMan50_is_installed Then
                Check_for_WinMan50.Checked = False
            End If
            If Not WinMan51_is_installed Then
                Check_for_WinMan51.Checked = False
            End If
        End If
    End Sub

    Private Sub Check_for_PlatformUpdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_PlatformUpdate.CheckedChanged
        If PlatformUpdate_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_PlatformUpdate.Checked)
        End If
    End Sub

    Private Sub Check_for_DirectAccess20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_DirectAccess20.CheckedChanged
        If DirectAccess20_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_DirectAccess20.Checked)
        End If
    End Sub
    Private Sub Check_for_RDP80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_RDP80.CheckedChanged
        If RDP80_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_RDP80.Checked)
        Else
            If Check_for_RDP80.Checked = False Then
                ' For an installed RDP 8.0, clearing the box asks for confirmation. Answering No
                ' sets Checked back to True, which re-enters this handler, and that pass does
                ' nothing because the box is checked. The counter is never changed for an
                ' installed component.
                Check_for_RDP80.Checked = (MsgBox("Do you want to uninstall RDP 8.0?", MsgBoxStyle.YesNo) = MsgBoxResult.No)
            End If
        End If
    End Sub

    Private Sub Check_for_RDP81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_RDP81.CheckedChanged
        If RDP81_is_installed = False Then
            Change_Number_of_new_Addition(Check_for_RDP81.Checked)
        Else
            If Check_for_RDP81.Checked = False Then
                Check_for_RDP81.Checked = (MsgBox("Do you want to uninstall RDP 8.1?", MsgBoxStyle.YesNo) = MsgBoxResult.No)
            End If
        End If
    End Sub

    Private Sub Check_for_SP2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_SP2.CheckedChanged
        ' Unlike the other components, SP2 moves the counter only when SP2_is_Installed is True.
        ' Checking adds one and clearing subtracts one.
        If SP2_is_Installed Then
            If Check_for_SP2.Checked Then
                Number_of_new_Addtions += 1
            Else
                Number_of_new_Addtions -= 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' The argument is the box's new Checked value, so a check followed by a clear returns the
    ''' counter to its starting value. No bound is applied here.
    ''' </summary>
    Private Sub Change_Number_of_new_Addition(ByRef add_new As Boolean)
        If add_new Then
            Number_of_new_Addtions += 1
        Else
            Number_of_new_Addtions -= 1
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Passes False to SatisfyWU_UpdateInfo.Display_SatisfyWU_UpdateInfo and does not read or
        ' change this form's state.
        Call SatisfyWU_UpdateInfo.Display_SatisfyWU_UpdateInfo(False)
    End Sub

    Private Sub Check_for_WinMan30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_WinMan30.CheckedChanged
        ' Checking WinMan30 clears the other versions that are not installed, but WinMan30 itself
        ' is not counted. Clearing a checked WinMan40 runs its handler, which subtracts one if
        ' WinMan40 is not installed. Example: counter 2 with WinMan40 checked; checking WinMan30
        ' leaves the counter at 1.
        If Check_for_WinMan30.Checked = True Then
            If Not WinMan51_is_installed Then
                Check_for_WinMan51.Checked = False
            End If
            If Not WinMan50_is_installed Then
                Check_for_WinMan50.Checked = False
            End If
            If Not WinMan40_is_installed Then
                Check_for_WinMan40.Checked = False
            End If
        End If
    End Sub

    Private Sub Check_for_WinMan50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_for_WinMan50.CheckedChanged
        ' Same group rule as WinMan30, and likewise uncounted, so only the clearing of WinMan40
        ' can move the counter.
        If Check_for_WinMan50.Checked = True Then
            If Not WinMan30_is_installed Then
                Check_for_WinMan30.Checked = False
            End If
            If Not WinMan40_is_installed Then
                Check_for_WinMan40.Checked = False
            End If
            If Not WinMan51_is_installed Then
                Check_for_WinMan51.Checked = False
            End If
        End If
    End Sub

    Private Sub Check_for_WinMan51_CheckedChanged(sender As Object, e As EventArgs) Handles Check_for_WinMan51.CheckedChanged
        ' Same group rule again, so at most one non-installed WinMan box stays checked after any
        ' check.
        If Check_for_WinMan51.Checked = True Then
            If Not WinMan30_is_installed Then
                Check_for_WinMan30.Checked = False
            End If
            If Not WinMan40_is_installed Then
                Check_for_WinMan40.Checked = False
            End If
            If Not WinMan50_is_installed Then
                Check_for_WinMan50.Checked = False
            End If
        End If
    End Sub

    Private Sub ReAdd_LP_Updates_CheckedChanged(sender As Object, e As EventArgs) Handles ReAdd_LP_Updates.CheckedChanged
        ' Checking the box asks whether a language pack was added. Answering No sets Checked to
        ' False, which re-enters this handler and stops at this test.
        If ReAdd_LP_Updates.Checked Then
            ReAdd_LP_Updates.Checked = (MsgBox("Did you add a new Language Pack?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes)
        End If
    End Sub

End Class
