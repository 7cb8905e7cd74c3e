Partial Public Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Confirms the dialog and records the choice for the main program. JaClicked and NeinClicked
    ''' are always set as a pair, so after either button exactly one of them is True.
    ''' </summary>
    Private Sub YES_Button_Click(sender As Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        MainProgram.JaClicked = True
        MainProgram.NeinClicked = False
        ' The IE results are copied to MainProgram only while the progress bar is already visible.
        ' When it is hidden, this click only shows it and copies nothing.
        If ProgressBar1.Visible = True Then
            ' A version counts as installed if it is already marked for install or its box is
            ' checked. For example, install_IE9 False with Check_for_IE9 checked gives True. The
            ' IE10 and IE11 lines below follow the same rule.
            MainProgram.IE9_is_installed = install_IE9 Or Check_for_IE9.Checked
            MainProgram.IE10_is_installed = install_IE10 Or Check_for_IE10.Checked
            MainProgram.IE11_is_installed = install_IE11 Or Check_for_IE11.Checked
        Else
            ProgressBar1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' DialogResult is not set here. For a form shown as a modal dialog, Close leaves it as Cancel.
    ''' Callers should read NeinClicked.
    ''' </summary>
    Private Sub No_Button_Click(sender As Object, e As System.EventArgs) Handles CANCEL_Button.Click
        MainProgram.JaClicked = False
        MainProgram.NeinClicked = True
        Me.Close()
    End Sub

    Private Sub Linklabel_click(sender As Object, e As System.EventArgs) Handles Update_Link.Click
        System.Diagnostics.Process.Start("http://software-vendor.example/download")
    End Sub

    ''' <summary>
    ''' Tracks the "don't ignore any" switch. Checking it forces every changeable choice on and
    ''' locks it. Clearing it puts back the choices saved when it was checked.
    ''' </summary>
    Private Sub Do_not_ignore_any_click(sender As Object, e As System.EventArgs) Handles Do_not_ignore_any.CheckedChanged
        If Do_not_ignore_any.Checked = True Then
            ' Every old value must be saved before Set_Standard_Values runs and before any box is
            ' forced below. Otherwise the saved values would hold the forced states, not the
            ' user's own.
            OLD_Check_for_IE8_Checked = Check_for_IE8.Checked                     'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_IE9_Checked = Check_for_IE9.Checked                     'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_IE10_Checked = Check_for_IE10.Checked                   'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_IE11_Checked = Check_for_IE11.Checked                   'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_RSAT_Checked = Check_for_RSAT.Checked                   'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_ADLDS_Checked = Check_for_ADLDS.Checked                 'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_VPC_Checked = Check_for_VPC.Checked                     'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_WIF_Checked = Check_for_WIF.Checked                     'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_WUC_Checked = Check_for_WUC.Checked                     'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_Other_Addition_Checked = Check_for_Other_Addition.Checked 'Is done to restore the current values when unmark the option "do_not_ignore_any"
            OLD_Check_for_Server_Addition_Checked = Check_for_ServerAddition.Checked 'Is done to restore the current values when unmark the option "do_not_ignore_any"
            Set_Standard_Values()
            ' IE8 has no change_possible flag, so it is always locked and checked, with no
            ' condition.
            Check_for_IE8.Enabled = False
            Check_for_IE8.Checked = True
            ' Each *_change_possible flag guards its box. A box whose flag is False is left as it
            ' is, neither locked nor forced.
            If IE9_change_possible = True Then
                Check_for_IE9.Enabled = False
                Check_for_IE9.Checked = True
            End If
            If IE10_change_possible = True Then
                Check_for_IE10.Enabled = False
                Check_for_IE10.Checked = True
            End If
            If IE11_change_possible = True Then
                Check_for_IE11.Enabled = False
                Check_for_IE11.Checked = True
            End If
            If RSAT_change_possible = True Then
                Check_for_RSAT.Enabled = False
                Check_for_RSAT.Checked = True
            End If
            If ADLDS_change_possible = True Then
                Check_for_ADLDS.Enabled = False
                Check_for_ADLDS.Checked = True
            End If
            If VPC_change_possible = True Then
                Check_for_VPC.Enabled = False
                Check_for_VPC.Checked = True
            End If
            If WIF_change_possible = True Then
                Check_for_WIF.Enabled = False
                Check_for_WIF.Checked = True
            End If
            If WUC_change_possible = True Then
                Check_for_WUC.Enabled = False
                Check_for_WUC.Checked = True
            End If
            If Other_Addition_change_possible = True Then
                Check_for_Other_Addition.Enabled = False
                Check_for_Other_Addition.Checked = True
            End If
            If Server_Addition_change_possible = True Then
                Check_for_ServerAddition.Enabled = False
                Check_for_ServerAddition.Checked = True
            End If
        Else
            ' The restore runs after Set_Standard_Values, so the saved user choices win over
            ' whatever that call sets.
            Set_Standard_Values()
            ' IE8 is restored without a condition, matching the unconditional force above.
            Check_for_IE8.Checked = OLD_Check_for_IE8_Checked
            ' Only boxes that were forced can be restored. A box with change_possible False keeps
            ' its current state, and its saved OLD_ value is ignored.
            If IE9_change_possible = True Then
                Check_for_IE9.Checked = OLD_Check_for_IE9_Checked
            End If
            If IE10_change_possible = True Then
                Check_for_IE10.Checked = OLD_Check_for_IE10_Checked
            End If
            If IE11_change_possible = True Then
                Check_for_IE11.Checked = OLD_Check_for_IE11_Checked
            End If
            If RSAT_change_possible = True Then
                Check_for_RSAT.Checked = OLD_Check_for_RSAT_Checked
            End If
            If ADLDS_change_possible = True Then
                Check_for_ADLDS.Checked = OLD_Check_for_ADLDS_Checked
            End If
            If VPC_change_possible = True Then
                Check_for_VPC.Checked = OLD_Check_for_VPC_Checked
            End If
            If WIF_change_possible = True Then
                Check_for_WIF.Checked = OLD_Check_for_WIF_Checked
            End If
            If WUC_change_possible = True Then
                Check_for_WUC.Checked = OLD_Check_for_WUC_Checked
            End If
            If Other_Addition_change_possible = True Then
                Check_for_Other_Addition.Checked = OLD_Check_for_Other_Addition_Checked
            End If
            If Server_Addition_change_possible = True Then
                Check_for_ServerAddition.Checked = OLD_Check_for_Server_Addition_Checked
            End If
        End If

    End Sub

End Class
