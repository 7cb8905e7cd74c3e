''' <summary>
''' Shows an information text in Label1 until OK is pressed.
''' </summary>
Public Class DisplayInfo

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
