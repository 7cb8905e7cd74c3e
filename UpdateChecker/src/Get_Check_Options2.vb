''' <summary>
''' The second options screen: the add-on checks run here and their counters are shown.
''' </summary>
Public Class Get_Check_Options2

    ''' <summary>
    ''' Once shown, the packages of each add-on are checked against the choices of Check Options.
    ''' </summary>
    Private Sub Get_Check_Options2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        MainProgram.Check_Addons()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        MainProgram.JaClicked = True
        MainProgram.NeinClicked = False
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        MainProgram.JaClicked = False
        MainProgram.NeinClicked = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Switches between the totals and the details of the counters.
    ''' </summary>
    Private Sub ShowTotal_Click(sender As Object, e As EventArgs) Handles ShowTotal.Click
        ShowTotal.Text = If(ShowTotal.Text = "Show Details", "Show Totals", "Show Details")
        MainProgram.show_counters()
    End Sub

    Private Sub Linklabel_click(sender As Object, e As EventArgs) Handles Update_Link.Click
        System.Diagnostics.Process.Start("http://software-vendor.example/download")
    End Sub

End Class
