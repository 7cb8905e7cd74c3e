<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Download_File
Inherits System.Windows.Forms.Form

'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

'Wird vom Windows Form-Designer benötigt.
Private components As System.ComponentModel.IContainer

'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
  Me.components = New System.ComponentModel.Container()
  Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Download_File))
  Me.PictureBox1 = New System.Windows.Forms.PictureBox()
  Me.URL1 = New System.Windows.Forms.TextBox()
  Me.URL_show = New System.Windows.Forms.TextBox()
  Me.Download_Dir = New System.Windows.Forms.TextBox()
  Me.cmdDownload = New System.Windows.Forms.Button()
  Me.Cancel_Button = New System.Windows.Forms.Button()
  Me.ProgBar = New System.Windows.Forms.ProgressBar()
  Me.lblProgress = New System.Windows.Forms.Label()
  Me.Diftime = New System.Windows.Forms.Label()
  Me.Ratexxx = New System.Windows.Forms.Label()
  Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
  Me.Browse_Download_Dir = New System.Windows.Forms.Button()
  Me.Label1 = New System.Windows.Forms.Label()
  Me.Label2 = New System.Windows.Forms.Label()
  Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
  Me.Download_folder_not_found = New System.Windows.Forms.Label()
  Me.KBnumber = New System.Windows.Forms.Label()
  Me.ErrorMSG = New System.Windows.Forms.Label()
  Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
  Me.Thread = New System.Windows.Forms.Label()
  Me.Search_Link = New System.Windows.Forms.LinkLabel()
  CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
  Me.SuspendLayout()
  '
  'PictureBox1
  '
  Me.PictureBox1.Image = My.Resources.Resources.BRITENIX_104x115_fest
  Me.PictureBox1.Location = New System.Drawing.Point(494, 11)
  Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
  Me.PictureBox1.Name = "PictureBox1"
  Me.PictureBox1.Size = New System.Drawing.Size(130, 144)
  Me.PictureBox1.TabIndex = 15
  Me.PictureBox1.TabStop = False
  '
  'URL1
  '
  Me.URL1.Enabled = False
  Me.URL1.Location = New System.Drawing.Point(18, 11)
  Me.URL1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.URL1.Name = "URL"
  Me.URL1.Size = New System.Drawing.Size(463, 22)
  Me.URL1.TabIndex = 16
  Me.URL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
  Me.ToolTip1.SetToolTip(Me.URL1, "Enter URL of file")
  Me.URL1.Visible = False
  '
  'URL_show
  '
  Me.URL_show.Enabled = False
  Me.URL_show.Location = New System.Drawing.Point(18, 11)
  Me.URL_show.Margin = New System.Windows.Forms.Padding(4)
  Me.URL_show.Name = "URL_show"
  Me.URL_show.Size = New System.Drawing.Size(463, 22)
  Me.URL_show.TabIndex = 16
  Me.ToolTip1.SetToolTip(Me.URL_show, "Enter URL of file")
  '
  'Download_Dir
  '
  Me.Download_Dir.Location = New System.Drawing.Point(18, 50)
  Me.Download_Dir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.Download_Dir.Name = "Download_Dir"
  Me.Download_Dir.Size = New System.Drawing.Size(423, 22)
  Me.Download_Dir.TabIndex = 17
  Me.Download_Dir.Text = "Download dir"
  Me.ToolTip1.SetToolTip(Me.Download_Dir, "Enter folder to download to")
  '
  'cmdDownload
  '
  Me.cmdDownload.FlatStyle = System.Windows.Forms.FlatStyle.System
  Me.cmdDownload.Location = New System.Drawing.Point(384, 121)
  Me.cmdDownload.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.cmdDownload.Name = "cmdDownload"
  Me.cmdDownload.Size = New System.Drawing.Size(90, 30)
  Me.cmdDownload.TabIndex = 18
  Me.cmdDownload.Text = "Download"
  Me.ToolTip1.SetToolTip(Me.cmdDownload, "Start Download")
  '
  'Cancel_Button
  '
  Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
  Me.Cancel_Button.Location = New System.Drawing.Point(384, 159)
  Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.Cancel_Button.Name = "Cancel_Button"
  Me.Cancel_Button.Size = New System.Drawing.Size(90, 30)
  Me.Cancel_Button.TabIndex = 19
  Me.Cancel_Button.Text = "Cancel"
  '
  'ProgBar
  '
  Me.ProgBar.Location = New System.Drawing.Point(18, 89)
  Me.ProgBar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.ProgBar.Name = "ProgBar"
  Me.ProgBar.Size = New System.Drawing.Size(464, 20)
  Me.ProgBar.Step = 1
  Me.ProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
  Me.ProgBar.TabIndex = 20
  '
  'lblProgress
  '
  Me.lblProgress.Location = New System.Drawing.Point(18, 119)
  Me.lblProgress.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
  Me.lblProgress.Name = "lblProgress"
  Me.lblProgress.Size = New System.Drawing.Size(340, 20)
  Me.lblProgress.TabIndex = 21
  Me.lblProgress.Text = "#Progress"
  '
  'Diftime
  '
  Me.Diftime.AutoSize = True
  Me.Diftime.Location = New System.Drawing.Point(265, 168)
  Me.Diftime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
  Me.Diftime.Name = "Diftime"
  Me.Diftime.Size = New System.Drawing.Size(31, 17)
  Me.Diftime.TabIndex = 23
  Me.Diftime.Text = "N/A"
  Me.ToolTip1.SetToolTip(Me.Diftime, "estimated time arrival")
  '
  'Ratexxx
  '
  Me.Ratexxx.AutoSize = True
  Me.Ratexxx.Location = New System.Drawing.Point(265, 142)
  Me.Ratexxx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
  Me.Ratexxx.Name = "Ratexxx"
  Me.Ratexxx.Size = New System.Drawing.Size(31, 17)
  Me.Ratexxx.TabIndex = 22
  Me.Ratexxx.Text = "N/A"
  '
  'Browse_Download_Dir
  '
  Me.Browse_Download_Dir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
  Me.Browse_Download_Dir.DialogResult = System.Windows.Forms.DialogResult.Cancel
  Me.Browse_Download_Dir.ForeColor = System.Drawing.SystemColors.Control
  Me.Browse_Download_Dir.Image = My.Resources.Resources.Open
  Me.Browse_Download_Dir.Location = New System.Drawing.Point(451, 45)
  Me.Browse_Download_Dir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.Browse_Download_Dir.Name = "Browse_Download_Dir"
  Me.Browse_Download_Dir.Size = New System.Drawing.Size(30, 30)
  Me.Browse_Download_Dir.TabIndex = 105
  Me.ToolTip1.SetToolTip(Me.Browse_Download_Dir, "Browse download folder")
  Me.Browse_Download_Dir.UseVisualStyleBackColor = True
  '
  'Label1
  '
  Me.Label1.AutoSize = True
  Me.Label1.Location = New System.Drawing.Point(219, 168)
  Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
  Me.Label1.Name = "Label1"
  Me.Label1.Size = New System.Drawing.Size(32, 17)
  Me.Label1.TabIndex = 107
  Me.Label1.Text = "eta:"
  '
  'Label2
  '
  Me.Label2.AutoSize = True
  Me.Label2.Location = New System.Drawing.Point(219, 142)
  Me.Label2.Margin = New System.Windows.Forms.Padding(0)
  Me.Label2.Name = "Label2"
  Me.Label2.Size = New System.Drawing.Size(51, 17)
  Me.Label2.TabIndex = 106
  Me.Label2.Text = "speed:"
  '
  'Download_folder_not_found
  '
  Me.Download_folder_not_found.AutoSize = True
  Me.Download_folder_not_found.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Download_folder_not_found.ForeColor = System.Drawing.Color.Red
  Me.Download_folder_not_found.Location = New System.Drawing.Point(336, 38)
  Me.Download_folder_not_found.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Download_folder_not_found.Name = "Download_folder_not_found"
  Me.Download_folder_not_found.Size = New System.Drawing.Size(119, 13)
  Me.Download_folder_not_found.TabIndex = 108
  Me.Download_folder_not_found.Text = "the folder does not exist"
  Me.Download_folder_not_found.Visible = False
  '
  'KBnumber
  '
  Me.KBnumber.AutoSize = True
  Me.KBnumber.Location = New System.Drawing.Point(18, 145)
  Me.KBnumber.Margin = New System.Windows.Forms.Padding(0)
  Me.KBnumber.Name = "KBnumber"
  Me.KBnumber.Size = New System.Drawing.Size(31, 17)
  Me.KBnumber.TabIndex = 109
  Me.KBnumber.Text = "N/A"
  '
  'ErrorMSG
  '
  Me.ErrorMSG.AutoSize = True
  Me.ErrorMSG.Location = New System.Drawing.Point(18, 190)
  Me.ErrorMSG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
  Me.ErrorMSG.Name = "ErrorMSG"
  Me.ErrorMSG.Size = New System.Drawing.Size(0, 17)
  Me.ErrorMSG.TabIndex = 110
  '
  'Thread
  '
  Me.Thread.AutoSize = True
  Me.Thread.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Thread.Location = New System.Drawing.Point(538, 171)
  Me.Thread.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
  Me.Thread.Name = "Thread"
  Me.Thread.Size = New System.Drawing.Size(0, 20)
  Me.Thread.TabIndex = 111
  '
  'Search_Link
  '
  Me.Search_Link.AutoSize = True
  Me.Search_Link.Enabled = False
  Me.Search_Link.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Search_Link.Location = New System.Drawing.Point(18, 164)
  Me.Search_Link.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Search_Link.Name = "Search_Link"
  Me.Search_Link.Size = New System.Drawing.Size(175, 20)
  Me.Search_Link.TabIndex = 112
  Me.Search_Link.TabStop = True
  Me.Search_Link.Text = "search for missing file"
  Me.Search_Link.Visible = False
  '
  'Download_File
  '
  Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
  Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
  Me.AutoSize = True
  Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
  Me.ClientSize = New System.Drawing.Size(642, 225)
  Me.Controls.Add(Me.Search_Link)
  Me.Controls.Add(Me.Thread)
  Me.Controls.Add(Me.ErrorMSG)
  Me.Controls.Add(Me.KBnumber)
  Me.Controls.Add(Me.Download_Dir)
  Me.Controls.Add(Me.Download_folder_not_found)
  Me.Controls.Add(Me.Label1)
  Me.Controls.Add(Me.Label2)
  Me.Controls.Add(Me.Browse_Download_Dir)
  Me.Controls.Add(Me.Diftime)
  Me.Controls.Add(Me.Ratexxx)
  Me.Controls.Add(Me.lblProgress)
  Me.Controls.Add(Me.ProgBar)
  Me.Controls.Add(Me.Cancel_Button)
  Me.Controls.Add(Me.cmdDownload)
  Me.Controls.Add(Me.URL_show)
  Me.Controls.Add(Me.PictureBox1)
  Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
  Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
  Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
  Me.MaximizeBox = False
  Me.Name = "Download_File"
  Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
  Me.Text = "Download File"
  CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
  Me.ResumeLayout(False)
  Me.PerformLayout()

End Sub

Friend WithEvents PictureBox1 As PictureBox
Friend WithEvents URL1 As TextBox
Friend WithEvents URL_show As TextBox
Friend WithEvents Download_Dir As TextBox
Friend WithEvents cmdDownload As Button
Friend WithEvents Cancel_Button As Button
Friend WithEvents ProgBar As ProgressBar
Friend WithEvents lblProgress As Label
Friend WithEvents Diftime As Label
Friend WithEvents Ratexxx As Label
Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
Friend WithEvents Browse_Download_Dir As Button
Friend WithEvents Label1 As Label
Friend WithEvents Label2 As Label
Friend WithEvents ToolTip1 As ToolTip
Friend WithEvents Download_folder_not_found As Label
Friend WithEvents KBnumber As Label
Friend WithEvents ErrorMSG As Label
Friend WithEvents Timer1 As System.Windows.Forms.Timer
Friend WithEvents Thread As Label
Friend WithEvents Search_Link As LinkLabel
End Class
