<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Get_Check_Options2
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
        Me.Output_Text = New System.Windows.Forms.Label()
        Me.DataLinesOut = New System.Windows.Forms.Label()
        Me.New_TXT = New System.Windows.Forms.Label()
        Me.New_NUM = New System.Windows.Forms.Label()
        Me.Removed_TXT = New System.Windows.Forms.Label()
        Me.Removed_NUM = New System.Windows.Forms.Label()
        Me.BF_TXT = New System.Windows.Forms.Label()
        Me.BF_NUM = New System.Windows.Forms.Label()
        Me.GDRLDR_TXT = New System.Windows.Forms.Label()
        Me.GDRLDR_NUM = New System.Windows.Forms.Label()
        Me.Superseded_TXT = New System.Windows.Forms.Label()
        Me.Superseded_NUM = New System.Windows.Forms.Label()
        Me.NoCat_TXT = New System.Windows.Forms.Label()
        Me.NoCat_NUM = New System.Windows.Forms.Label()
        Me.Cluster_TXT = New System.Windows.Forms.Label()
        Me.Cluster_NUM = New System.Windows.Forms.Label()
        Me.Driver_TXT = New System.Windows.Forms.Label()
        Me.Driver_NUM = New System.Windows.Forms.Label()
        Me.Embedded_TXT = New System.Windows.Forms.Label()
        Me.Embedded_NUM = New System.Windows.Forms.Label()
        Me.HyperV_TXT = New System.Windows.Forms.Label()
        Me.HyperV_NUM = New System.Windows.Forms.Label()
        Me.IIS_TXT = New System.Windows.Forms.Label()
        Me.IIS_NUM = New System.Windows.Forms.Label()
        Me.MSMQ_TXT = New System.Windows.Forms.Label()
        Me.MSMQ_NUM = New System.Windows.Forms.Label()
        Me.NFS_TXT = New System.Windows.Forms.Label()
        Me.NFS_NUM = New System.Windows.Forms.Label()
        Me.remoteFX_TXT = New System.Windows.Forms.Label()
        Me.remoteFX_NUM = New System.Windows.Forms.Label()
        Me.SNMP_TXT = New System.Windows.Forms.Label()
        Me.SNMP_NUM = New System.Windows.Forms.Label()
        Me.SUA_TXT = New System.Windows.Forms.Label()
        Me.SUA_NUM = New System.Windows.Forms.Label()
        Me.WMP_TXT = New System.Windows.Forms.Label()
        Me.WMP_NUM = New System.Windows.Forms.Label()
        Me.GroupP_TXT = New System.Windows.Forms.Label()
        Me.GroupP_NUM = New System.Windows.Forms.Label()
        Me.VMdriver_TXT = New System.Windows.Forms.Label()
        Me.VMdriver_NUM = New System.Windows.Forms.Label()
        Me.ShowTotal = New System.Windows.Forms.Button()
        Me.CheckBox_Remove_preview_SatisfyWU = New System.Windows.Forms.CheckBox()
        Me.USE_VMdriver = New System.Windows.Forms.CheckBox()
        Me.USE_GroupP = New System.Windows.Forms.CheckBox()
        Me.Action_Text = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Update_Link = New System.Windows.Forms.LinkLabel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Output_Text
        '
        Me.Output_Text.AutoSize = True
        Me.Output_Text.Location = New System.Drawing.Point(20, 20)
        Me.Output_Text.Name = "Output_Text"
        Me.Output_Text.Text = "packages :"
        '
        'DataLinesOut
        '
        Me.DataLinesOut.AutoSize = True
        Me.DataLinesOut.Location = New System.Drawing.Point(160, 20)
        Me.DataLinesOut.Name = "DataLinesOut"
        Me.DataLinesOut.Text = "0"
        '
        'New_TXT
        '
        Me.New_TXT.AutoSize = True
        Me.New_TXT.Location = New System.Drawing.Point(20, 50)
        Me.New_TXT.Name = "New_TXT"
        Me.New_TXT.Text = "new:"
        '
        'New_NUM
        '
        Me.New_NUM.AutoSize = True
        Me.New_NUM.Location = New System.Drawing.Point(170, 50)
        Me.New_NUM.Name = "New_NUM"
        Me.New_NUM.Text = "0"
        '
        'Removed_TXT
        '
        Me.Removed_TXT.AutoSize = True
        Me.Removed_TXT.Location = New System.Drawing.Point(320, 50)
        Me.Removed_TXT.Name = "Removed_TXT"
        Me.Removed_TXT.Text = "removed:"
        '
        'Removed_NUM
        '
        Me.Removed_NUM.AutoSize = True
        Me.Removed_NUM.Location = New System.Drawing.Point(470, 50)
        Me.Removed_NUM.Name = "Removed_NUM"
        Me.Removed_NUM.Text = "0"
        '
        'BF_TXT
        '
        Me.BF_TXT.AutoSize = True
        Me.BF_TXT.Location = New System.Drawing.Point(20, 72)
        Me.BF_TXT.Name = "BF_TXT"
        Me.BF_TXT.Text = "LDR (BF):"
        '
        'BF_NUM
        '
        Me.BF_NUM.AutoSize = True
        Me.BF_NUM.Location = New System.Drawing.Point(170, 72)
        Me.BF_NUM.Name = "BF_NUM"
        Me.BF_NUM.Text = "0"
        '
        'GDRLDR_TXT
        '
        Me.GDRLDR_TXT.AutoSize = True
        Me.GDRLDR_TXT.Location = New System.Drawing.Point(320, 72)
        Me.GDRLDR_TXT.Name = "GDRLDR_TXT"
        Me.GDRLDR_TXT.Text = "GDR/LDR pairs:"
        '
        'GDRLDR_NUM
        '
        Me.GDRLDR_NUM.AutoSize = True
        Me.GDRLDR_NUM.Location = New System.Drawing.Point(470, 72)
        Me.GDRLDR_NUM.Name = "GDRLDR_NUM"
        Me.GDRLDR_NUM.Text = "0"
        '
        'Superseded_TXT
        '
        Me.Superseded_TXT.AutoSize = True
        Me.Superseded_TXT.Location = New System.Drawing.Point(20, 94)
        Me.Superseded_TXT.Name = "Superseded_TXT"
        Me.Superseded_TXT.Text = "superseded:"
        '
        'Superseded_NUM
        '
        Me.Superseded_NUM.AutoSize = True
        Me.Superseded_NUM.Location = New System.Drawing.Point(170, 94)
        Me.Superseded_NUM.Name = "Superseded_NUM"
        Me.Superseded_NUM.Text = "0"
        '
        'NoCat_TXT
        '
        Me.NoCat_TXT.AutoSize = True
        Me.NoCat_TXT.Location = New System.Drawing.Point(320, 94)
        Me.NoCat_TXT.Name = "NoCat_TXT"
        Me.NoCat_TXT.Text = "no category:"
        '
        'NoCat_NUM
        '
        Me.NoCat_NUM.AutoSize = True
        Me.NoCat_NUM.Location = New System.Drawing.Point(470, 94)
        Me.NoCat_NUM.Name = "NoCat_NUM"
        Me.NoCat_NUM.Text = "0"
        '
        'Cluster_TXT
        '
        Me.Cluster_TXT.AutoSize = True
        Me.Cluster_TXT.Location = New System.Drawing.Point(20, 116)
        Me.Cluster_TXT.Name = "Cluster_TXT"
        Me.Cluster_TXT.Text = "Cluster:"
        '
        'Cluster_NUM
        '
        Me.Cluster_NUM.AutoSize = True
        Me.Cluster_NUM.Location = New System.Drawing.Point(170, 116)
        Me.Cluster_NUM.Name = "Cluster_NUM"
        Me.Cluster_NUM.Text = "0"
        '
        'Driver_TXT
        '
        Me.Driver_TXT.AutoSize = True
        Me.Driver_TXT.Location = New System.Drawing.Point(320, 116)
        Me.Driver_TXT.Name = "Driver_TXT"
        Me.Driver_TXT.Text = "Drivers:"
        '
        'Driver_NUM
        '
        Me.Driver_NUM.AutoSize = True
        Me.Driver_NUM.Location = New System.Drawing.Point(470, 116)
        Me.Driver_NUM.Name = "Driver_NUM"
        Me.Driver_NUM.Text = "0"
        '
        'Embedded_TXT
        '
        Me.Embedded_TXT.AutoSize = True
        Me.Embedded_TXT.Location = New System.Drawing.Point(20, 138)
        Me.Embedded_TXT.Name = "Embedded_TXT"
        Me.Embedded_TXT.Text = "Embedded:"
        '
        'Embedded_NUM
        '
        Me.Embedded_NUM.AutoSize = True
        Me.Embedded_NUM.Location = New System.Drawing.Point(170, 138)
        Me.Embedded_NUM.Name = "Embedded_NUM"
        Me.Embedded_NUM.Text = "0"
        '
        'HyperV_TXT
        '
        Me.HyperV_TXT.AutoSize = True
        Me.HyperV_TXT.Location = New System.Drawing.Point(320, 138)
        Me.HyperV_TXT.Name = "HyperV_TXT"
        Me.HyperV_TXT.Text = "Hyper-V:"
        '
        'HyperV_NUM
        '
        Me.HyperV_NUM.AutoSize = True
        Me.HyperV_NUM.Location = New System.Drawing.Point(470, 138)
        Me.HyperV_NUM.Name = "HyperV_NUM"
        Me.HyperV_NUM.Text = "0"
        '
        'IIS_TXT
        '
        Me.IIS_TXT.AutoSize = True
        Me.IIS_TXT.Location = New System.Drawing.Point(20, 160)
        Me.IIS_TXT.Name = "IIS_TXT"
        Me.IIS_TXT.Text = "IIS:"
        '
        'IIS_NUM
        '
        Me.IIS_NUM.AutoSize = True
        Me.IIS_NUM.Location = New System.Drawing.Point(170, 160)
        Me.IIS_NUM.Name = "IIS_NUM"
        Me.IIS_NUM.Text = "0"
        '
        'MSMQ_TXT
        '
        Me.MSMQ_TXT.AutoSize = True
        Me.MSMQ_TXT.Location = New System.Drawing.Point(320, 160)
        Me.MSMQ_TXT.Name = "MSMQ_TXT"
        Me.MSMQ_TXT.Text = "MSMQ:"
        '
        'MSMQ_NUM
        '
        Me.MSMQ_NUM.AutoSize = True
        Me.MSMQ_NUM.Location = New System.Drawing.Point(470, 160)
        Me.MSMQ_NUM.Name = "MSMQ_NUM"
        Me.MSMQ_NUM.Text = "0"
        '
        'NFS_TXT
        '
        Me.NFS_TXT.AutoSize = True
        Me.NFS_TXT.Location = New System.Drawing.Point(20, 182)
        Me.NFS_TXT.Name = "NFS_TXT"
        Me.NFS_TXT.Text = "NFS:"
        '
        'NFS_NUM
        '
        Me.NFS_NUM.AutoSize = True
        Me.NFS_NUM.Location = New System.Drawing.Point(170, 182)
        Me.NFS_NUM.Name = "NFS_NUM"
        Me.NFS_NUM.Text = "0"
        '
        'remoteFX_TXT
        '
        Me.remoteFX_TXT.AutoSize = True
        Me.remoteFX_TXT.Location = New System.Drawing.Point(320, 182)
        Me.remoteFX_TXT.Name = "remoteFX_TXT"
        Me.remoteFX_TXT.Text = "RemoteFX:"
        '
        'remoteFX_NUM
        '
        Me.remoteFX_NUM.AutoSize = True
        Me.remoteFX_NUM.Location = New System.Drawing.Point(470, 182)
        Me.remoteFX_NUM.Name = "remoteFX_NUM"
        Me.remoteFX_NUM.Text = "0"
        '
        'SNMP_TXT
        '
        Me.SNMP_TXT.AutoSize = True
        Me.SNMP_TXT.Location = New System.Drawing.Point(20, 204)
        Me.SNMP_TXT.Name = "SNMP_TXT"
        Me.SNMP_TXT.Text = "SNMP:"
        '
        'SNMP_NUM
        '
        Me.SNMP_NUM.AutoSize = True
        Me.SNMP_NUM.Location = New System.Drawing.Point(170, 204)
        Me.SNMP_NUM.Name = "SNMP_NUM"
        Me.SNMP_NUM.Text = "0"
        '
        'SUA_TXT
        '
        Me.SUA_TXT.AutoSize = True
        Me.SUA_TXT.Location = New System.Drawing.Point(320, 204)
        Me.SUA_TXT.Name = "SUA_TXT"
        Me.SUA_TXT.Text = "SUA:"
        '
        'SUA_NUM
        '
        Me.SUA_NUM.AutoSize = True
        Me.SUA_NUM.Location = New System.Drawing.Point(470, 204)
        Me.SUA_NUM.Name = "SUA_NUM"
        Me.SUA_NUM.Text = "0"
        '
        'WMP_TXT
        '
        Me.WMP_TXT.AutoSize = True
        Me.WMP_TXT.Location = New System.Drawing.Point(20, 226)
        Me.WMP_TXT.Name = "WMP_TXT"
        Me.WMP_TXT.Text = "WMP network sharing:"
        '
        'WMP_NUM
        '
        Me.WMP_NUM.AutoSize = True
        Me.WMP_NUM.Location = New System.Drawing.Point(170, 226)
        Me.WMP_NUM.Name = "WMP_NUM"
        Me.WMP_NUM.Text = "0"
        '
        'GroupP_TXT
        '
        Me.GroupP_TXT.AutoSize = True
        Me.GroupP_TXT.Location = New System.Drawing.Point(320, 226)
        Me.GroupP_TXT.Name = "GroupP_TXT"
        Me.GroupP_TXT.Text = "Group Policy:"
        '
        'GroupP_NUM
        '
        Me.GroupP_NUM.AutoSize = True
        Me.GroupP_NUM.Location = New System.Drawing.Point(470, 226)
        Me.GroupP_NUM.Name = "GroupP_NUM"
        Me.GroupP_NUM.Text = "0"
        '
        'VMdriver_TXT
        '
        Me.VMdriver_TXT.AutoSize = True
        Me.VMdriver_TXT.Location = New System.Drawing.Point(20, 248)
        Me.VMdriver_TXT.Name = "VMdriver_TXT"
        Me.VMdriver_TXT.Text = "VM drivers:"
        '
        'VMdriver_NUM
        '
        Me.VMdriver_NUM.AutoSize = True
        Me.VMdriver_NUM.Location = New System.Drawing.Point(170, 248)
        Me.VMdriver_NUM.Name = "VMdriver_NUM"
        Me.VMdriver_NUM.Text = "0"
        '
        'ShowTotal
        '
        Me.ShowTotal.Location = New System.Drawing.Point(20, 280)
        Me.ShowTotal.Name = "ShowTotal"
        Me.ShowTotal.Size = New System.Drawing.Size(120, 26)
        Me.ShowTotal.Text = "Show Details"
        '
        'CheckBox_Remove_preview_SatisfyWU
        '
        Me.CheckBox_Remove_preview_SatisfyWU.AutoSize = True
        Me.CheckBox_Remove_preview_SatisfyWU.Location = New System.Drawing.Point(20, 316)
        Me.CheckBox_Remove_preview_SatisfyWU.Name = "CheckBox_Remove_preview_SatisfyWU"
        Me.CheckBox_Remove_preview_SatisfyWU.Text = "remove preview updates of the SatisfyWU list"
        '
        'USE_VMdriver
        '
        Me.USE_VMdriver.AutoSize = True
        Me.USE_VMdriver.Location = New System.Drawing.Point(20, 340)
        Me.USE_VMdriver.Name = "USE_VMdriver"
        Me.USE_VMdriver.Text = "use the VM driver updates"
        '
        'USE_GroupP
        '
        Me.USE_GroupP.AutoSize = True
        Me.USE_GroupP.Location = New System.Drawing.Point(20, 364)
        Me.USE_GroupP.Name = "USE_GroupP"
        Me.USE_GroupP.Text = "use the Group Policy updates"
        '
        'Action_Text
        '
        Me.Action_Text.Location = New System.Drawing.Point(20, 396)
        Me.Action_Text.Name = "Action_Text"
        Me.Action_Text.Size = New System.Drawing.Size(580, 20)
        Me.Action_Text.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 420)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(580, 20)
        '
        'Update_Link
        '
        Me.Update_Link.AutoSize = True
        Me.Update_Link.Location = New System.Drawing.Point(20, 456)
        Me.Update_Link.Name = "Update_Link"
        Me.Update_Link.Text = "check for new version"
        Me.Update_Link.TabStop = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(430, 450)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(80, 26)
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(520, 450)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 26)
        Me.Cancel_Button.Text = "Cancel"
        '
        'Get_Check_Options2
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 490)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Update_Link)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Action_Text)
        Me.Controls.Add(Me.USE_GroupP)
        Me.Controls.Add(Me.USE_VMdriver)
        Me.Controls.Add(Me.CheckBox_Remove_preview_SatisfyWU)
        Me.Controls.Add(Me.ShowTotal)
        Me.Controls.Add(Me.VMdriver_NUM)
        Me.Controls.Add(Me.VMdriver_TXT)
        Me.Controls.Add(Me.GroupP_NUM)
        Me.Controls.Add(Me.GroupP_TXT)
        Me.Controls.Add(Me.WMP_NUM)
        Me.Controls.Add(Me.WMP_TXT)
        Me.Controls.Add(Me.SUA_NUM)
        Me.Controls.Add(Me.SUA_TXT)
        Me.Controls.Add(Me.SNMP_NUM)
        Me.Controls.Add(Me.SNMP_TXT)
        Me.Controls.Add(Me.remoteFX_NUM)
        Me.Controls.Add(Me.remoteFX_TXT)
        Me.Controls.Add(Me.NFS_NUM)
        Me.Controls.Add(Me.NFS_TXT)
        Me.Controls.Add(Me.MSMQ_NUM)
        Me.Controls.Add(Me.MSMQ_TXT)
        Me.Controls.Add(Me.IIS_NUM)
        Me.Controls.Add(Me.IIS_TXT)
        Me.Controls.Add(Me.HyperV_NUM)
        Me.Controls.Add(Me.HyperV_TXT)
        Me.Controls.Add(Me.Embedded_NUM)
        Me.Controls.Add(Me.Embedded_TXT)
        Me.Controls.Add(Me.Driver_NUM)
        Me.Controls.Add(Me.Driver_TXT)
        Me.Controls.Add(Me.Cluster_NUM)
        Me.Controls.Add(Me.Cluster_TXT)
        Me.Controls.Add(Me.NoCat_NUM)
        Me.Controls.Add(Me.NoCat_TXT)
        Me.Controls.Add(Me.Superseded_NUM)
        Me.Controls.Add(Me.Superseded_TXT)
        Me.Controls.Add(Me.GDRLDR_NUM)
        Me.Controls.Add(Me.GDRLDR_TXT)
        Me.Controls.Add(Me.BF_NUM)
        Me.Controls.Add(Me.BF_TXT)
        Me.Controls.Add(Me.Removed_NUM)
        Me.Controls.Add(Me.Removed_TXT)
        Me.Controls.Add(Me.New_NUM)
        Me.Controls.Add(Me.New_TXT)
        Me.Controls.Add(Me.DataLinesOut)
        Me.Controls.Add(Me.Output_Text)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Get_Check_Options2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Options 2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Output_Text As System.Windows.Forms.Label
    Friend WithEvents DataLinesOut As System.Windows.Forms.Label
    Friend WithEvents New_TXT As System.Windows.Forms.Label
    Friend WithEvents New_NUM As System.Windows.Forms.Label
    Friend WithEvents Removed_TXT As System.Windows.Forms.Label
    Friend WithEvents Removed_NUM As System.Windows.Forms.Label
    Friend WithEvents BF_TXT As System.Windows.Forms.Label
    Friend WithEvents BF_NUM As System.Windows.Forms.Label
    Friend WithEvents GDRLDR_TXT As System.Windows.Forms.Label
    Friend WithEvents GDRLDR_NUM As System.Windows.Forms.Label
    Friend WithEvents Superseded_TXT As System.Windows.Forms.Label
    Friend WithEvents Superseded_NUM As System.Windows.Forms.Label
    Friend WithEvents NoCat_TXT As System.Windows.Forms.Label
    Friend WithEvents NoCat_NUM As System.Windows.Forms.Label
    Friend WithEvents Cluster_TXT As System.Windows.Forms.Label
    Friend WithEvents Cluster_NUM As System.Windows.Forms.Label
    Friend WithEvents Driver_TXT As System.Windows.Forms.Label
    Friend WithEvents Driver_NUM As System.Windows.Forms.Label
    Friend WithEvents Embedded_TXT As System.Windows.Forms.Label
    Friend WithEvents Embedded_NUM As System.Windows.Forms.Label
    Friend WithEvents HyperV_TXT As System.Windows.Forms.Label
    Friend WithEvents HyperV_NUM As System.Windows.Forms.Label
    Friend WithEvents IIS_TXT As System.Windows.Forms.Label
    Friend WithEvents IIS_NUM As System.Windows.Forms.Label
    Friend WithEvents MSMQ_TXT As System.Windows.Forms.Label
    Friend WithEvents MSMQ_NUM As System.Windows.Forms.Label
    Friend WithEvents NFS_TXT As System.Windows.Forms.Label
    Friend WithEvents NFS_NUM As System.Windows.Forms.Label
    Friend WithEvents remoteFX_TXT As System.Windows.Forms.Label
    Friend WithEvents remoteFX_NUM As System.Windows.Forms.Label
    Friend WithEvents SNMP_TXT As System.Windows.Forms.Label
    Friend WithEvents SNMP_NUM As System.Windows.Forms.Label
    Friend WithEvents SUA_TXT As System.Windows.Forms.Label
    Friend WithEvents SUA_NUM As System.Windows.Forms.Label
    Friend WithEvents WMP_TXT As System.Windows.Forms.Label
    Friend WithEvents WMP_NUM As System.Windows.Forms.Label
    Friend WithEvents GroupP_TXT As System.Windows.Forms.Label
    Friend WithEvents GroupP_NUM As System.Windows.Forms.Label
    Friend WithEvents VMdriver_TXT As System.Windows.Forms.Label
    Friend WithEvents VMdriver_NUM As System.Windows.Forms.Label
    Friend WithEvents ShowTotal As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Remove_preview_SatisfyWU As System.Windows.Forms.CheckBox
    Friend WithEvents USE_VMdriver As System.Windows.Forms.CheckBox
    Friend WithEvents USE_GroupP As System.Windows.Forms.CheckBox
    Friend WithEvents Action_Text As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Update_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
