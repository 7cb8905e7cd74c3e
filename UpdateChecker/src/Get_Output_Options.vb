''' <summary>
''' The output screen: the working folder that takes the install scripts and the downloads.
''' </summary>
Public Class Get_Output_Options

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

    Private Sub Linklabel_click(sender As Object, e As EventArgs) Handles Update_Link.Click
        System.Diagnostics.Process.Start("http://software-vendor.example/download")
    End Sub

End Class
