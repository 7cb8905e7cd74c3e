''' <summary>
''' Modal yes/no prompt whose buttons record the choice in the shared JaClicked and NeinClicked
''' flags before closing, while two text boxes keep the text they had at load.
''' </summary>
Public Class ProgramStart
    Private SaveText(0 To 1) As String
    Private Sub YES_Button_Click(sender As Object, e As EventArgs) Handles YES_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Only this path also sets DialogResult, so callers may read either it or the flags.
        JaClicked = True
        NeinClicked = False
        Me.Close()
    End Sub

    Private Sub No_Button_Click(sender As Object, e As EventArgs) Handles NO_Button.Click
        JaClicked = False
        NeinClicked = True
        Me.Close()
    End Sub

    Private Sub Linklabel_click(sender As Object, e As EventArgs) Handles LinkLabel1.Click
        Process.Start("http://tool-downloads.example/download")
    End Sub

    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        JaClicked = False
        NeinClicked = False

        SaveText(0) = TextBox1.Text
        SaveText(1) = TextBox2.Text

        YES_Button.Focus()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' SaveText holds Nothing until Load runs, and VB compares Nothing as equal to an empty
        ' string, so restoring starts only after a non-empty text is saved.
        If SaveText(0) <> "" Then TextBox1.Text = SaveText(0)
    End Sub

    Private Sub TextBox1_Leave(sender As Object, e As EventArgs) Handles TextBox1.Leave
        ' Clearing raises TextChanged, whose handler writes the saved text back.
        If SaveText(0) <> "" Then TextBox1.Text = ""
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If SaveText(1) <> "" Then TextBox2.Text = SaveText(1)
    End Sub

    Private Sub TextBox2_Leave(sender As Object, e As EventArgs) Handles TextBox2.Leave
        If SaveText(1) <> "" Then TextBox2.Text = ""
    End Sub
End Class
