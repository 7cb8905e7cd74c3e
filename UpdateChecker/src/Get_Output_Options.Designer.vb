<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Get_Output_Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Working_Folder = New System.Windows.Forms.TextBox()
        Me.Outputfilename = New System.Windows.Forms.Label()
        Me.Update_Link = New System.Windows.Forms.LinkLabel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Working folder:"
        '
        'Working_Folder
        '
        Me.Working_Folder.Location = New System.Drawing.Point(20, 40)
        Me.Working_Folder.Name = "Working_Folder"
        Me.Working_Folder.Size = New System.Drawing.Size(560, 20)
        '
        'Outputfilename
        '
        Me.Outputfilename.Location = New System.Drawing.Point(20, 70)
        Me.Outputfilename.Name = "Outputfilename"
        Me.Outputfilename.Size = New System.Drawing.Size(560, 20)
        Me.Outputfilename.Text = ""
        '
        'Update_Link
        '
        Me.Update_Link.AutoSize = True
        Me.Update_Link.Location = New System.Drawing.Point(20, 110)
        Me.Update_Link.Name = "Update_Link"
        Me.Update_Link.Text = "check for new version"
        Me.Update_Link.TabStop = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(410, 104)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(80, 26)
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(500, 104)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 26)
        Me.Cancel_Button.Text = "Cancel"
        '
        'Get_Output_Options
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 145)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Update_Link)
        Me.Controls.Add(Me.Outputfilename)
        Me.Controls.Add(Me.Working_Folder)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Get_Output_Options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Output Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Working_Folder As System.Windows.Forms.TextBox
    Friend WithEvents Outputfilename As System.Windows.Forms.Label
    Friend WithEvents Update_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
