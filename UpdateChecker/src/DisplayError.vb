''' <summary>
''' Shows an error or info message in Label1, headed by Testlauf, until OK is pressed.
''' </summary>
Public Class DisplayError

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
