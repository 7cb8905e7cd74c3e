Partial Class Get_Check_Options1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Get_Check_Options1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.CANCEL_Button = New System.Windows.Forms.Button()
        Me.Update_Link = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Action_Text = New System.Windows.Forms.Label()
        Me.Testlauf = New System.Windows.Forms.Label()
        Me.Filiale = New System.Windows.Forms.Label()
        Me.Outputfilename = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FoundationIn = New System.Windows.Forms.Label()
        Me.FoundationRef = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataLines = New System.Windows.Forms.Label()
        Me.DataLinesRef = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MissingPackages = New System.Windows.Forms.Label()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Check_for_IE8 = New System.Windows.Forms.CheckBox()
        Me.Do_not_ignore_any = New System.Windows.Forms.CheckBox()
        Me.Num_of_Bad_Found = New System.Windows.Forms.Label()
        Me.Check_for_RSAT = New System.Windows.Forms.CheckBox()
        Me.Check_for_VPC = New System.Windows.Forms.CheckBox()
        Me.spsuperseded_NOT_RUN = New System.Windows.Forms.Label()
        Me.WUC_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_PlatformUpdate = New System.Windows.Forms.CheckBox()
        Me.ADD_IE_LP = New System.Windows.Forms.ListBox()
        Me.Check_Ignore_Hotfix = New System.Windows.Forms.CheckBox()
        Me.Check_for_IE9 = New System.Windows.Forms.CheckBox()
        Me.Check_for_ADFS = New System.Windows.Forms.CheckBox()
        Me.Check_for_MediaServer = New System.Windows.Forms.CheckBox()
        Me.Check_for_ServerBPA = New System.Windows.Forms.CheckBox()
        Me.Check_for_ServerAddition = New System.Windows.Forms.CheckBox()
        Me.Check_for_WIF = New System.Windows.Forms.CheckBox()
        Me.Check_for_ADLDS = New System.Windows.Forms.CheckBox()
        Me.UpdateListVersion = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.IE8_TEXT = New System.Windows.Forms.Label()
        Me.RSAT_TEXT = New System.Windows.Forms.Label()
        Me.ADLDS_TEXT = New System.Windows.Forms.Label()
        Me.WIF_TEXT = New System.Windows.Forms.Label()
        Me.VPC_TEXT = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Check_for_WUC = New System.Windows.Forms.CheckBox()
        Me.Other_Addition_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_Other_Addition = New System.Windows.Forms.CheckBox()
        Me.Check_for_WinHelp = New System.Windows.Forms.CheckBox()
        Me.Check_for_Fmapi = New System.Windows.Forms.CheckBox()
        Me.Check_for_SystemReadiness = New System.Windows.Forms.CheckBox()
        Me.Check_for_MSAgent = New System.Windows.Forms.CheckBox()
        Me.Check_for_NTBackup = New System.Windows.Forms.CheckBox()
        Me.Check_for_BrowserChoice = New System.Windows.Forms.CheckBox()
        Me.Check_for_WinMan30 = New System.Windows.Forms.CheckBox()
        Me.Check_for_GetWindowsX = New System.Windows.Forms.CheckBox()
        Me.Check_for_WindowsActivation = New System.Windows.Forms.CheckBox()
        Me.SystemReadiness_TEXT = New System.Windows.Forms.Label()
        Me.WinMan30_TEXT = New System.Windows.Forms.Label()
        Me.WinHelp_TEXT = New System.Windows.Forms.Label()
        Me.Fmapi_TEXT = New System.Windows.Forms.Label()
        Me.MSAgent_TEXT = New System.Windows.Forms.Label()
        Me.NTBackup_TEXT = New System.Windows.Forms.Label()
        Me.BrowserChoice_TEXT = New System.Windows.Forms.Label()
        Me.WindowsActivation_TEXT = New System.Windows.Forms.Label()
        Me.GetWindowsX_TEXT = New System.Windows.Forms.Label()
        Me.ADFS_TEXT = New System.Windows.Forms.Label()
        Me.MediaServer_TEXT = New System.Windows.Forms.Label()
        Me.ServerBPA_TEXT = New System.Windows.Forms.Label()
        Me.ServerAddition_TEXT = New System.Windows.Forms.Label()
        Me.IE9_TEXT = New System.Windows.Forms.Label()
        Me.PlatformUpdate_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_DirectAccess20 = New System.Windows.Forms.CheckBox()
        Me.DirectAccess20_TEXT = New System.Windows.Forms.Label()
        Me.ADD_IE_LP_TXT = New System.Windows.Forms.Label()
        Me.Check_for_iSCSI_TargetDisk = New System.Windows.Forms.CheckBox()
        Me.iSCSI_TargetDisk_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_RDP80 = New System.Windows.Forms.CheckBox()
        Me.RDP80_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_IE10 = New System.Windows.Forms.CheckBox()
        Me.IE10_TEXT = New System.Windows.Forms.Label()
        Me.IE11_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_IE11 = New System.Windows.Forms.CheckBox()
        Me.Check_for_EssConnector = New System.Windows.Forms.CheckBox()
        Me.EssConnector_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_RDP81 = New System.Windows.Forms.CheckBox()
        Me.RDP81_TEXT = New System.Windows.Forms.Label()
        Me.WinMan40_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_WinMan40 = New System.Windows.Forms.CheckBox()
        Me.WorkFolder_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_WorkFolder = New System.Windows.Forms.CheckBox()
        Me.LockdownManager_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_LockdownManager = New System.Windows.Forms.CheckBox()
        Me.WinMan50_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_WinMan50 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SP2_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_SP2 = New System.Windows.Forms.CheckBox()
        Me.Telemetry_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_Telemetry = New System.Windows.Forms.CheckBox()
        Me.ReAdd_LP_Updates = New System.Windows.Forms.CheckBox()
        Me.WinMan51_TEXT = New System.Windows.Forms.Label()
        Me.Check_for_WinMan51 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CANCEL_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(500, 711)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(168, 34)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.AutoSize = True
        Me.OK_Button.Location = New System.Drawing.Point(4, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(76, 27)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Continue"
        '
        'CANCEL_Button
        '
        Me.CANCEL_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CANCEL_Button.AutoSize = True
        Me.CANCEL_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CANCEL_Button.Location = New System.Drawing.Point(88, 3)
        Me.CANCEL_Button.Name = "CANCEL_Button"
        Me.CANCEL_Button.Size = New System.Drawing.Size(76, 27)
        Me.CANCEL_Button.TabIndex = 1
        Me.CANCEL_Button.Text = "Exit"
        '
        'Update_Link
        '
        Me.Update_Link.AutoSize = True
        Me.Update_Link.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_Link.Location = New System.Drawing.Point(21, 718)
        Me.Update_Link.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Update_Link.Name = "Update_Link"
        Me.Update_Link.Size = New System.Drawing.Size(161, 20)
        Me.Update_Link.TabIndex = 1
        Me.Update_Link.TabStop = True
        Me.Update_Link.Text = MainProgram.Version_Check_text
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 171)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Additions"
        '
        'Action_Text
        '
        Me.Action_Text.AutoSize = True
        Me.Action_Text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Action_Text.Location = New System.Drawing.Point(21, 635)
        Me.Action_Text.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Action_Text.Name = "Action_Text"
        Me.Action_Text.Size = New System.Drawing.Size(186, 18)
        Me.Action_Text.TabIndex = 3
        Me.Action_Text.Text = "Creating BRITENIX-Outputfile:"
        Me.Action_Text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Testlauf
        '
        Me.Testlauf.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Testlauf.ForeColor = System.Drawing.Color.Red
        Me.Testlauf.Location = New System.Drawing.Point(191, 8)
        Me.Testlauf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Testlauf.Name = "Testlauf"
        Me.Testlauf.Size = New System.Drawing.Size(356, 33)
        Me.Testlauf.TabIndex = 4
        Me.Testlauf.Text = "Select Check Options 1"
        Me.Testlauf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Filiale
        '
        Me.Filiale.AutoSize = True
        Me.Filiale.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filiale.Location = New System.Drawing.Point(548, 8)
        Me.Filiale.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Filiale.Name = "Filiale"
        Me.Filiale.Size = New System.Drawing.Size(116, 52)
        Me.Filiale.TabIndex = 5
        Me.Filiale.Text = "ESU"
        '
        'Outputfilename
        '
        Me.Outputfilename.AutoSize = True
        Me.Outputfilename.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Outputfilename.ForeColor = System.Drawing.Color.Blue
        Me.Outputfilename.Location = New System.Drawing.Point(93, 656)
        Me.Outputfilename.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Outputfilename.Name = "Outputfilename"
        Me.Outputfilename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Outputfilename.Size = New System.Drawing.Size(112, 17)
        Me.Outputfilename.TabIndex = 13
        Me.Outputfilename.Text = "OutputFilename"
        Me.Outputfilename.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 678)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(641, 26)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Foundation Type of InputFile :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(228, 16)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Foundation Type of Reference :"
        '
        'FoundationIn
        '
        Me.FoundationIn.AutoSize = True
        Me.FoundationIn.BackColor = System.Drawing.SystemColors.Control
        Me.FoundationIn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationIn.ForeColor = System.Drawing.Color.Blue
        Me.FoundationIn.Location = New System.Drawing.Point(252, 65)
        Me.FoundationIn.Name = "FoundationIn"
        Me.FoundationIn.Size = New System.Drawing.Size(101, 16)
        Me.FoundationIn.TabIndex = 17
        Me.FoundationIn.Text = "FoundationIn"
        '
        'FoundationRef
        '
        Me.FoundationRef.AutoSize = True
        Me.FoundationRef.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationRef.ForeColor = System.Drawing.Color.Blue
        Me.FoundationRef.Location = New System.Drawing.Point(252, 90)
        Me.FoundationRef.Name = "FoundationRef"
        Me.FoundationRef.Size = New System.Drawing.Size(112, 16)
        Me.FoundationRef.TabIndex = 18
        Me.FoundationRef.Text = "FoundationRef"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(404, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Packages found :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(404, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Packages found :"
        '
        'DataLines
        '
        Me.DataLines.AutoSize = True
        Me.DataLines.BackColor = System.Drawing.SystemColors.Control
        Me.DataLines.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataLines.ForeColor = System.Drawing.Color.Blue
        Me.DataLines.Location = New System.Drawing.Point(542, 65)
        Me.DataLines.Name = "DataLines"
        Me.DataLines.Size = New System.Drawing.Size(73, 16)
        Me.DataLines.TabIndex = 21
        Me.DataLines.Text = "Datalines"
        '
        'DataLinesRef
        '
        Me.DataLinesRef.AutoSize = True
        Me.DataLinesRef.BackColor = System.Drawing.SystemColors.Control
        Me.DataLinesRef.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataLinesRef.ForeColor = System.Drawing.Color.Blue
        Me.DataLinesRef.Location = New System.Drawing.Point(542, 90)
        Me.DataLinesRef.Name = "DataLinesRef"
        Me.DataLinesRef.Size = New System.Drawing.Size(97, 16)
        Me.DataLinesRef.TabIndex = 22
        Me.DataLinesRef.Text = "DatalinesRef"
        Me.ToolTip1.SetToolTip(Me.DataLinesRef, "Packages in Reference + Extra Packages - ignored Packages")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(404, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 16)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Missing :"
        Me.Label8.Visible = False
        '
        'MissingPackages
        '
        Me.MissingPackages.AutoSize = True
        Me.MissingPackages.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MissingPackages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MissingPackages.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MissingPackages.ForeColor = System.Drawing.Color.Blue
        Me.MissingPackages.Location = New System.Drawing.Point(547, 117)
        Me.MissingPackages.Name = "MissingPackages"
        Me.MissingPackages.Size = New System.Drawing.Size(79, 23)
        Me.MissingPackages.TabIndex = 24
        Me.MissingPackages.Text = "Missing"
        Me.MissingPackages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MissingPackages.Visible = False
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = My.Resources.Resources.Komms_Update_Checker
        Me.LogoPictureBox.Location = New System.Drawing.Point(18, 8)
        Me.LogoPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(159, 52)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 6
        Me.LogoPictureBox.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 250
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.StripAmpersands = True
        '
        'Check_for_IE8
        '
        Me.Check_for_IE8.AutoSize = True
        Me.Check_for_IE8.Enabled = False
        Me.Check_for_IE8.Location = New System.Drawing.Point(36, 197)
        Me.Check_for_IE8.Name = "Check_for_IE8"
        Me.Check_for_IE8.Size = New System.Drawing.Size(42, 17)
        Me.Check_for_IE8.TabIndex = 35
        Me.Check_for_IE8.Text = "IE&8"
        Me.ToolTip1.SetToolTip(Me.Check_for_IE8, "IE9 not found. You cannot uncheck this.")
        Me.Check_for_IE8.UseVisualStyleBackColor = True
        '
        'Do_not_ignore_any
        '
        Me.Do_not_ignore_any.AutoSize = True
        Me.Do_not_ignore_any.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Do_not_ignore_any.Location = New System.Drawing.Point(158, 171)
        Me.Do_not_ignore_any.Name = "Do_not_ignore_any"
        Me.Do_not_ignore_any.Size = New System.Drawing.Size(188, 20)
        Me.Do_not_ignore_any.TabIndex = 37
        Me.Do_not_ignore_any.Text = "Don't &ignore any packages"
        Me.ToolTip1.SetToolTip(Me.Do_not_ignore_any, "BRITENIX normally ignores some packages of the reference with low relevance." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This option should only be checked for special purposes.")
        Me.Do_not_ignore_any.UseVisualStyleBackColor = True
        '
        'Num_of_Bad_Found
        '
        Me.Num_of_Bad_Found.AutoSize = True
        Me.Num_of_Bad_Found.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Num_of_Bad_Found.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Num_of_Bad_Found.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_of_Bad_Found.ForeColor = System.Drawing.Color.Red
        Me.Num_of_Bad_Found.Location = New System.Drawing.Point(547, 145)
        Me.Num_of_Bad_Found.Name = "Num_of_Bad_Found"
        Me.Num_of_Bad_Found.Size = New System.Drawing.Size(2, 23)
        Me.Num_of_Bad_Found.TabIndex = 41
        Me.Num_of_Bad_Found.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Num_of_Bad_Found, "Number of BAD packages found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BRITENIX is in a BAD-repair mode." & Global.Microsoft.VisualBasic.ChrW(13) & "" & _
        Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Most of the features are disabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Num_of_Bad_Found.Visible = False
        '
        'Check_for_RSAT
        '
        Me.Check_for_RSAT.AutoSize = True
        Me.Check_for_RSAT.Enabled = False
        Me.Check_for_RSAT.Location = New System.Drawing.Point(36, 289)
        Me.Check_for_RSAT.Name = "Check_for_RSAT"
        Me.Check_for_RSAT.Size = New System.Drawing.Size(55, 17)
        Me.Check_for_RSAT.TabIndex = 34
        Me.Check_for_RSAT.Text = "&RSAT"
        Me.ToolTip1.SetToolTip(Me.Check_for_RSAT, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_for_RSAT.UseVisualStyleBackColor = True
        '
        'Check_for_VPC
        '
        Me.Check_for_VPC.AutoSize = True
        Me.Check_for_VPC.Enabled = False
        Me.Check_for_VPC.Location = New System.Drawing.Point(36, 335)
        Me.Check_for_VPC.Name = "Check_for_VPC"
        Me.Check_for_VPC.Size = New System.Drawing.Size(47, 17)
        Me.Check_for_VPC.TabIndex = 48
        Me.Check_for_VPC.Text = "&VPC"
        Me.ToolTip1.SetToolTip(Me.Check_for_VPC, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_for_VPC.UseVisualStyleBackColor = True
        '
        'spsuperseded_NOT_RUN
        '
        Me.spsuperseded_NOT_RUN.AutoSize = True
        Me.spsuperseded_NOT_RUN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spsuperseded_NOT_RUN.ForeColor = System.Drawing.Color.Red
        Me.spsuperseded_NOT_RUN.Location = New System.Drawing.Point(63, 111)
        Me.spsuperseded_NOT_RUN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.spsuperseded_NOT_RUN.Name = "spsuperseded_NOT_RUN"
        Me.spsuperseded_NOT_RUN.Size = New System.Drawing.Size(285, 24)
        Me.spsuperseded_NOT_RUN.TabIndex = 52
        Me.spsuperseded_NOT_RUN.Text = "OLD RTM foundation parts found"
        Me.ToolTip1.SetToolTip(Me.spsuperseded_NOT_RUN, "Updates superseded by SP1 are not removed")
        '
        'WUC_TEXT
        '
        Me.WUC_TEXT.AutoSize = True
        Me.WUC_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WUC_TEXT.Location = New System.Drawing.Point(596, 567)
        Me.WUC_TEXT.Name = "WUC_TEXT"
        Me.WUC_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WUC_TEXT.TabIndex = 54
        Me.WUC_TEXT.Text = "not found"
        Me.ToolTip1.SetToolTip(Me.WUC_TEXT, "Only needed if WSUS is used")
        Me.WUC_TEXT.Visible = False
        '
        'Check_for_PlatformUpdate
        '
        Me.Check_for_PlatformUpdate.AutoSize = True
        Me.Check_for_PlatformUpdate.Location = New System.Drawing.Point(430, 588)
        Me.Check_for_PlatformUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Check_for_PlatformUpdate.Name = "Check_for_PlatformUpdate"
        Me.Check_for_PlatformUpdate.Size = New System.Drawing.Size(99, 17)
        Me.Check_for_PlatformUpdate.TabIndex = 84
        Me.Check_for_PlatformUpdate.Text = "PlatformUpdate"
        Me.ToolTip1.SetToolTip(Me.Check_for_PlatformUpdate, "Bulldozer Performance update")
        Me.Check_for_PlatformUpdate.UseVisualStyleBackColor = True
        '
        'ADD_IE_LP
        '
        Me.ADD_IE_LP.FormattingEnabled = True
        Me.ADD_IE_LP.Location = New System.Drawing.Point(266, 239)
        Me.ADD_IE_LP.Name = "ADD_IE_LP"
        Me.ADD_IE_LP.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ADD_IE_LP.Size = New System.Drawing.Size(62, 56)
        Me.ADD_IE_LP.TabIndex = 90
        Me.ToolTip1.SetToolTip(Me.ADD_IE_LP, "You can add (not remove) LPs here")
        Me.ADD_IE_LP.Visible = False
        '
        'Check_Ignore_Hotfix
        '
        Me.Check_Ignore_Hotfix.AutoSize = True
        Me.Check_Ignore_Hotfix.Enabled = False
        Me.Check_Ignore_Hotfix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_Ignore_Hotfix.Location = New System.Drawing.Point(15, 144)
        Me.Check_Ignore_Hotfix.Name = "Check_Ignore_Hotfix"
        Me.Check_Ignore_Hotfix.Size = New System.Drawing.Size(116, 20)
        Me.Check_Ignore_Hotfix.TabIndex = 100
        Me.Check_Ignore_Hotfix.Text = "Ignore Hotfixes"
        Me.ToolTip1.SetToolTip(Me.Check_Ignore_Hotfix, "BRITENIX normally includes all all hotfixes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use this option, if you want to ignore them.")
        Me.Check_Ignore_Hotfix.UseVisualStyleBackColor = True
        Me.Check_Ignore_Hotfix.Visible = False
        '
        'Check_for_IE9
        '
        Me.Check_for_IE9.AutoSize = True
        Me.Check_for_IE9.Location = New System.Drawing.Point(36, 220)
        Me.Check_for_IE9.Name = "Check_for_IE9"
        Me.Check_for_IE9.Size = New System.Drawing.Size(42, 17)
        Me.Check_for_IE9.TabIndex = 88
        Me.Check_for_IE9.Text = "IE&9"
        Me.Check_for_IE9.UseVisualStyleBackColor = True
        '
        'Check_for_ADFS
        '
        Me.Check_for_ADFS.AutoSize = True
        Me.Check_for_ADFS.Enabled = False
        Me.Check_for_ADFS.Location = New System.Drawing.Point(58, 519)
        Me.Check_for_ADFS.Name = "Check_for_ADFS"
        Me.Check_for_ADFS.Size = New System.Drawing.Size(72, 17)
        Me.Check_for_ADFS.TabIndex = 65
        Me.Check_for_ADFS.Text = "ADFS 2.0"
        Me.Check_for_ADFS.UseVisualStyleBackColor = True
        '
        'Check_for_MediaServer
        '
        Me.Check_for_MediaServer.AutoSize = True
        Me.Check_for_MediaServer.Enabled = False
        Me.Check_for_MediaServer.Location = New System.Drawing.Point(58, 542)
        Me.Check_for_MediaServer.Name = "Check_for_MediaServer"
        Me.Check_for_MediaServer.Size = New System.Drawing.Size(89, 17)
        Me.Check_for_MediaServer.TabIndex = 66
        Me.Check_for_MediaServer.Text = "Media Server"
        Me.Check_for_MediaServer.UseVisualStyleBackColor = True
        '
        'Check_for_ServerBPA
        '
        Me.Check_for_ServerBPA.AutoSize = True
        Me.Check_for_ServerBPA.Enabled = False
        Me.Check_for_ServerBPA.Location = New System.Drawing.Point(58, 565)
        Me.Check_for_ServerBPA.Name = "Check_for_ServerBPA"
        Me.Check_for_ServerBPA.Size = New System.Drawing.Size(78, 17)
        Me.Check_for_ServerBPA.TabIndex = 67
        Me.Check_for_ServerBPA.Text = "ServerBPA"
        Me.Check_for_ServerBPA.UseVisualStyleBackColor = True
        '
        'Check_for_ServerAddition
        '
        Me.Check_for_ServerAddition.AutoSize = True
        Me.Check_for_ServerAddition.Enabled = False
        Me.Check_for_ServerAddition.Location = New System.Drawing.Point(36, 496)
        Me.Check_for_ServerAddition.Name = "Check_for_ServerAddition"
        Me.Check_for_ServerAddition.Size = New System.Drawing.Size(125, 17)
        Me.Check_for_ServerAddition.TabIndex = 36
        Me.Check_for_ServerAddition.Text = "ALL &Server Additions"
        Me.Check_for_ServerAddition.UseVisualStyleBackColor = True
        '
        'Check_for_WIF
        '
        Me.Check_for_WIF.AutoSize = True
        Me.Check_for_WIF.Enabled = False
        Me.Check_for_WIF.Location = New System.Drawing.Point(36, 358)
        Me.Check_for_WIF.Name = "Check_for_WIF"
        Me.Check_for_WIF.Size = New System.Drawing.Size(46, 17)
        Me.Check_for_WIF.TabIndex = 46
        Me.Check_for_WIF.Text = "&WIF"
        Me.Check_for_WIF.UseVisualStyleBackColor = True
        '
        'Check_for_ADLDS
        '
        Me.Check_for_ADLDS.AutoSize = True
        Me.Check_for_ADLDS.Enabled = False
        Me.Check_for_ADLDS.Location = New System.Drawing.Point(36, 312)
        Me.Check_for_ADLDS.Name = "Check_for_ADLDS"
        Me.Check_for_ADLDS.Size = New System.Drawing.Size(65, 17)
        Me.Check_for_ADLDS.TabIndex = 33
        Me.Check_for_ADLDS.Text = "&AD LDS"
        Me.Check_for_ADLDS.UseVisualStyleBackColor = True
        '
        'UpdateListVersion
        '
        Me.UpdateListVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdateListVersion.AutoSize = True
        Me.UpdateListVersion.BackColor = System.Drawing.Color.DarkBlue
        Me.UpdateListVersion.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateListVersion.ForeColor = System.Drawing.Color.White
        Me.UpdateListVersion.Location = New System.Drawing.Point(258, 718)
        Me.UpdateListVersion.Name = "UpdateListVersion"
        Me.UpdateListVersion.Size = New System.Drawing.Size(165, 21)
        Me.UpdateListVersion.TabIndex = 32
        Me.UpdateListVersion.Text = "2022-05-10 ESU"
        Me.UpdateListVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(404, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "BAD :"
        Me.Label14.Visible = False
        '
        'IE8_TEXT
        '
        Me.IE8_TEXT.AutoSize = True
        Me.IE8_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.IE8_TEXT.Location = New System.Drawing.Point(155, 199)
        Me.IE8_TEXT.Name = "IE8_TEXT"
        Me.IE8_TEXT.Size = New System.Drawing.Size(103, 13)
        Me.IE8_TEXT.TabIndex = 42
        Me.IE8_TEXT.Text = "IE8 packages found"
        Me.IE8_TEXT.Visible = False
        '
        'RSAT_TEXT
        '
        Me.RSAT_TEXT.AutoSize = True
        Me.RSAT_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.RSAT_TEXT.Location = New System.Drawing.Point(155, 291)
        Me.RSAT_TEXT.Name = "RSAT_TEXT"
        Me.RSAT_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.RSAT_TEXT.TabIndex = 43
        Me.RSAT_TEXT.Text = "not found"
        Me.RSAT_TEXT.Visible = False
        '
        'ADLDS_TEXT
        '
        Me.ADLDS_TEXT.AutoSize = True
        Me.ADLDS_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.ADLDS_TEXT.Location = New System.Drawing.Point(155, 314)
        Me.ADLDS_TEXT.Name = "ADLDS_TEXT"
        Me.ADLDS_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.ADLDS_TEXT.TabIndex = 44
        Me.ADLDS_TEXT.Text = "not found"
        Me.ADLDS_TEXT.Visible = False
        '
        'WIF_TEXT
        '
        Me.WIF_TEXT.AutoSize = True
        Me.WIF_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WIF_TEXT.Location = New System.Drawing.Point(155, 360)
        Me.WIF_TEXT.Name = "WIF_TEXT"
        Me.WIF_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WIF_TEXT.TabIndex = 47
        Me.WIF_TEXT.Text = "not found"
        Me.WIF_TEXT.Visible = False
        '
        'VPC_TEXT
        '
        Me.VPC_TEXT.AutoSize = True
        Me.VPC_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.VPC_TEXT.Location = New System.Drawing.Point(155, 337)
        Me.VPC_TEXT.Name = "VPC_TEXT"
        Me.VPC_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.VPC_TEXT.TabIndex = 49
        Me.VPC_TEXT.Text = "not found"
        Me.VPC_TEXT.Visible = False
        '
        'Check_for_WUC
        '
        Me.Check_for_WUC.AutoSize = True
        Me.Check_for_WUC.Enabled = False
        Me.Check_for_WUC.Checked = False
        Me.Check_for_WUC.Location = New System.Drawing.Point(430, 565)
        Me.Check_for_WUC.Name = "Check_for_WUC"
        Me.Check_for_WUC.Size = New System.Drawing.Size(52, 17)
        Me.Check_for_WUC.TabIndex = 53
        Me.Check_for_WUC.Text = "W&UC"
        Me.Check_for_WUC.UseVisualStyleBackColor = True
        '
        'Other_Addition_TEXT
        '
        Me.Other_Addition_TEXT.AutoSize = True
        Me.Other_Addition_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.Other_Addition_TEXT.Location = New System.Drawing.Point(560, 176)
        Me.Other_Addition_TEXT.Name = "Other_Addition_TEXT"
        Me.Other_Addition_TEXT.Size = New System.Drawing.Size(83, 13)
        Me.Other_Addition_TEXT.TabIndex = 57
        Me.Other_Addition_TEXT.Text = "no o.Add. found"
        Me.Other_Addition_TEXT.Visible = False
        '
        'Check_for_Other_Addition
        '
        Me.Check_for_Other_Addition.AutoSize = True
        Me.Check_for_Other_Addition.Enabled = False
        Me.Check_for_Other_Addition.Location = New System.Drawing.Point(407, 174)
        Me.Check_for_Other_Addition.Name = "Check_for_Other_Addition"
        Me.Check_for_Other_Addition.Size = New System.Drawing.Size(121, 17)
        Me.Check_for_Other_Addition.TabIndex = 56
        Me.Check_for_Other_Addition.Text = "ALL &other  Additions"
        Me.Check_for_Other_Addition.UseVisualStyleBackColor = True
        '
        'Check_for_WinHelp
        '
        Me.Check_for_WinHelp.AutoSize = True
        Me.Check_for_WinHelp.Enabled = False
        Me.Check_for_WinHelp.Location = New System.Drawing.Point(430, 473)
        Me.Check_for_WinHelp.Name = "Check_for_WinHelp"
        Me.Check_for_WinHelp.Size = New System.Drawing.Size(67, 17)
        Me.Check_for_WinHelp.TabIndex = 58
        Me.Check_for_WinHelp.Text = "WinHelp"
        Me.Check_for_WinHelp.UseVisualStyleBackColor = True
        '
        'Check_for_Fmapi
        '
        Me.Check_for_Fmapi.AutoSize = True
        Me.Check_for_Fmapi.Enabled = False
        Me.Check_for_Fmapi.Location = New System.Drawing.Point(430, 427)
        Me.Check_for_Fmapi.Name = "Check_for_Fmapi"
        Me.Check_for_Fmapi.Size = New System.Drawing.Size(54, 17)
        Me.Check_for_Fmapi.TabIndex = 59
        Me.Check_for_Fmapi.Text = "Fmapi"
        Me.Check_for_Fmapi.UseVisualStyleBackColor = True
        '
        'Check_for_SystemReadiness
        '
        Me.Check_for_SystemReadiness.AutoSize = True
        Me.Check_for_SystemReadiness.Enabled = False
        Me.Check_for_SystemReadiness.Location = New System.Drawing.Point(430, 197)
        Me.Check_for_SystemReadiness.Name = "Check_for_SystemReadiness"
        Me.Check_for_SystemReadiness.Size = New System.Drawing.Size(110, 17)
        Me.Check_for_SystemReadiness.TabIndex = 60
        Me.Check_for_SystemReadiness.Text = "SystemReadiness"
        Me.Check_for_SystemReadiness.UseVisualStyleBackColor = True
        '
        'Check_for_MSAgent
        '
        Me.Check_for_MSAgent.AutoSize = True
        Me.Check_for_MSAgent.Enabled = False
        Me.Check_for_MSAgent.Location = New System.Drawing.Point(430, 404)
        Me.Check_for_MSAgent.Name = "Check_for_MSAgent"
        Me.Check_for_MSAgent.Size = New System.Drawing.Size(70, 17)
        Me.Check_for_MSAgent.TabIndex = 61
        Me.Check_for_MSAgent.Text = "MSAgent"
        Me.Check_for_MSAgent.UseVisualStyleBackColor = True
        '
        'Check_for_NTBackup
        '
        Me.Check_for_NTBackup.AutoSize = True
        Me.Check_for_NTBackup.Enabled = False
        Me.Check_for_NTBackup.Location = New System.Drawing.Point(430, 450)
        Me.Check_for_NTBackup.Name = "Check_for_NTBackup"
        Me.Check_for_NTBackup.Size = New System.Drawing.Size(78, 17)
        Me.Check_for_NTBackup.TabIndex = 62
        Me.Check_for_NTBackup.Text = "NTBackup"
        Me.Check_for_NTBackup.UseVisualStyleBackColor = True
        '
        'Check_for_BrowserChoice
        '
        Me.Check_for_BrowserChoice.AutoSize = True
        Me.Check_for_BrowserChoice.Enabled = False
        Me.Check_for_BrowserChoice.Location = New System.Drawing.Point(430, 289)
        Me.Check_for_BrowserChoice.Name = "Check_for_BrowserChoice"
        Me.Check_for_BrowserChoice.Size = New System.Drawing.Size(97, 17)
        Me.Check_for_BrowserChoice.TabIndex = 63
        Me.Check_for_BrowserChoice.Text = "BrowserChoice"
        Me.Check_for_BrowserChoice.UseVisualStyleBackColor = True
        '
        'Check_for_WinMan30
        '
        Me.Check_for_WinMan30.AutoSize = True
        Me.Check_for_WinMan30.Enabled = False
        Me.Check_for_WinMan30.Location = New System.Drawing.Point(36, 404)
        Me.Check_for_WinMan30.Name = "Check_for_WinMan30"
        Me.Check_for_WinMan30.Size = New System.Drawing.Size(70, 17)
        Me.Check_for_WinMan30.TabIndex = 64
        Me.Check_for_WinMan30.Text = "WMF 3.0"
        Me.Check_for_WinMan30.UseVisualStyleBackColor = True
        '
        'Check_for_GetWindowsX
        '
        Me.Check_for_GetWindowsX.AutoSize = True
        Me.Check_for_GetWindowsX.Enabled = False
        Me.Check_for_GetWindowsX.Location = New System.Drawing.Point(430, 220)
        Me.Check_for_GetWindowsX.Name = "Check_for_GetWindowsX"
        Me.Check_for_GetWindowsX.Size = New System.Drawing.Size(100, 17)
        Me.Check_for_GetWindowsX.TabIndex = 68
        Me.Check_for_GetWindowsX.Text = "Get Windows X"
        Me.Check_for_GetWindowsX.UseVisualStyleBackColor = True
        '
        'Check_for_WindowsActivation
        '
        Me.Check_for_WindowsActivation.AutoSize = True
        Me.Check_for_WindowsActivation.Enabled = False
        Me.Check_for_WindowsActivation.Location = New System.Drawing.Point(430, 266)
        Me.Check_for_WindowsActivation.Name = "Check_for_WindowsActivation"
        Me.Check_for_WindowsActivation.Size = New System.Drawing.Size(117, 17)
        Me.Check_for_WindowsActivation.TabIndex = 69
        Me.Check_for_WindowsActivation.Text = "WindowsActivation"
        Me.Check_for_WindowsActivation.UseVisualStyleBackColor = True
        '
        'SystemReadiness_TEXT
        '
        Me.SystemReadiness_TEXT.AutoSize = True
        Me.SystemReadiness_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.SystemReadiness_TEXT.Location = New System.Drawing.Point(596, 199)
        Me.SystemReadiness_TEXT.Name = "SystemReadiness_TEXT"
        Me.SystemReadiness_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.SystemReadiness_TEXT.TabIndex = 70
        Me.SystemReadiness_TEXT.Text = "not found"
        Me.SystemReadiness_TEXT.Visible = False
        '
        'WinMan30_TEXT
        '
        Me.WinMan30_TEXT.AutoSize = True
        Me.WinMan30_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WinMan30_TEXT.Location = New System.Drawing.Point(155, 406)
        Me.WinMan30_TEXT.Name = "WinMan30_TEXT"
        Me.WinMan30_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WinMan30_TEXT.TabIndex = 71
        Me.WinMan30_TEXT.Text = "not found"
        Me.WinMan30_TEXT.Visible = False
        '
        'WinHelp_TEXT
        '
        Me.WinHelp_TEXT.AutoSize = True
        Me.WinHelp_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WinHelp_TEXT.Location = New System.Drawing.Point(596, 475)
        Me.WinHelp_TEXT.Name = "WinHelp_TEXT"
        Me.WinHelp_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WinHelp_TEXT.TabIndex = 72
        Me.WinHelp_TEXT.Text = "not found"
        Me.WinHelp_TEXT.Visible = False
        '
        'Fmapi_TEXT
        '
        Me.Fmapi_TEXT.AutoSize = True
        Me.Fmapi_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.Fmapi_TEXT.Location = New System.Drawing.Point(596, 429)
        Me.Fmapi_TEXT.Name = "Fmapi_TEXT"
        Me.Fmapi_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.Fmapi_TEXT.TabIndex = 73
        Me.Fmapi_TEXT.Text = "not found"
        Me.Fmapi_TEXT.Visible = False
        '
        'MSAgent_TEXT
        '
        Me.MSAgent_TEXT.AutoSize = True
        Me.MSAgent_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.MSAgent_TEXT.Location = New System.Drawing.Point(596, 406)
        Me.MSAgent_TEXT.Name = "MSAgent_TEXT"
        Me.MSAgent_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.MSAgent_TEXT.TabIndex = 74
        Me.MSAgent_TEXT.Text = "not found"
        Me.MSAgent_TEXT.Visible = False
        '
        'NTBackup_TEXT
        '
        Me.NTBackup_TEXT.AutoSize = True
        Me.NTBackup_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.NTBackup_TEXT.Location = New System.Drawing.Point(596, 452)
        Me.NTBackup_TEXT.Name = "NTBackup_TEXT"
        Me.NTBackup_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.NTBackup_TEXT.TabIndex = 75
        Me.NTBackup_TEXT.Text = "not found"
        Me.NTBackup_TEXT.Visible = False
        '
        'BrowserChoice_TEXT
        '
        Me.BrowserChoice_TEXT.AutoSize = True
        Me.BrowserChoice_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.BrowserChoice_TEXT.Location = New System.Drawing.Point(596, 291)
        Me.BrowserChoice_TEXT.Name = "BrowserChoice_TEXT"
        Me.BrowserChoice_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.BrowserChoice_TEXT.TabIndex = 76
        Me.BrowserChoice_TEXT.Text = "not found"
        Me.BrowserChoice_TEXT.Visible = False
        '
        'WindowsActivation_TEXT
        '
        Me.WindowsActivation_TEXT.AutoSize = True
        Me.WindowsActivation_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WindowsActivation_TEXT.Location = New System.Drawing.Point(596, 268)
        Me.WindowsActivation_TEXT.Name = "WindowsActivation_TEXT"
        Me.WindowsActivation_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WindowsActivation_TEXT.TabIndex = 77
        Me.WindowsActivation_TEXT.Text = "not found"
        Me.WindowsActivation_TEXT.Visible = False
        '
        'GetWindowsX_TEXT
        '
        Me.GetWindowsX_TEXT.AutoSize = True
        Me.GetWindowsX_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.GetWindowsX_TEXT.Location = New System.Drawing.Point(596, 222)
        Me.GetWindowsX_TEXT.Name = "GetWindowsX_TEXT"
        Me.GetWindowsX_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.GetWindowsX_TEXT.TabIndex = 78
        Me.GetWindowsX_TEXT.Text = "not found"
        Me.GetWindowsX_TEXT.Visible = False
        '
        'ADFS_TEXT
        '
        Me.ADFS_TEXT.AutoSize = True
        Me.ADFS_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.ADFS_TEXT.Location = New System.Drawing.Point(200, 521)
        Me.ADFS_TEXT.Name = "ADFS_TEXT"
        Me.ADFS_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.ADFS_TEXT.TabIndex = 79
        Me.ADFS_TEXT.Text = "not found"
        Me.ADFS_TEXT.Visible = False
        '
        'MediaServer_TEXT
        '
        Me.MediaServer_TEXT.AutoSize = True
        Me.MediaServer_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.MediaServer_TEXT.Location = New System.Drawing.Point(200, 544)
        Me.MediaServer_TEXT.Name = "MediaServer_TEXT"
        Me.MediaServer_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.MediaServer_TEXT.TabIndex = 80
        Me.MediaServer_TEXT.Text = "not found"
        Me.MediaServer_TEXT.Visible = False
        '
        'ServerBPA_TEXT
        '
        Me.ServerBPA_TEXT.AutoSize = True
        Me.ServerBPA_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.ServerBPA_TEXT.Location = New System.Drawing.Point(200, 567)
        Me.ServerBPA_TEXT.Name = "ServerBPA_TEXT"
        Me.ServerBPA_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.ServerBPA_TEXT.TabIndex = 81
        Me.ServerBPA_TEXT.Text = "not found"
        Me.ServerBPA_TEXT.Visible = False
        '
        'ServerAddition_TEXT
        '
        Me.ServerAddition_TEXT.AutoSize = True
        Me.ServerAddition_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.ServerAddition_TEXT.Location = New System.Drawing.Point(184, 498)
        Me.ServerAddition_TEXT.Name = "ServerAddition_TEXT"
        Me.ServerAddition_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.ServerAddition_TEXT.TabIndex = 82
        Me.ServerAddition_TEXT.Text = "not found"
        Me.ServerAddition_TEXT.Visible = False
        '
        'IE9_TEXT
        '
        Me.IE9_TEXT.AutoSize = True
        Me.IE9_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.IE9_TEXT.Location = New System.Drawing.Point(155, 222)
        Me.IE9_TEXT.Name = "IE9_TEXT"
        Me.IE9_TEXT.Size = New System.Drawing.Size(56, 13)
        Me.IE9_TEXT.TabIndex = 83
        Me.IE9_TEXT.Text = "IE9 found "
        '
        'PlatformUpdate_TEXT
        '
        Me.PlatformUpdate_TEXT.AutoSize = True
        Me.PlatformUpdate_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.PlatformUpdate_TEXT.Location = New System.Drawing.Point(596, 590)
        Me.PlatformUpdate_TEXT.Name = "PlatformUpdate_TEXT"
        Me.PlatformUpdate_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.PlatformUpdate_TEXT.TabIndex = 85
        Me.PlatformUpdate_TEXT.Text = "not found"
        Me.PlatformUpdate_TEXT.Visible = False
        '
        'Check_for_DirectAccess20
        '
        Me.Check_for_DirectAccess20.AutoSize = True
        Me.Check_for_DirectAccess20.Enabled = False
        Me.Check_for_DirectAccess20.Location = New System.Drawing.Point(430, 358)
        Me.Check_for_DirectAccess20.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Check_for_DirectAccess20.Name = "Check_for_DirectAccess20"
        Me.Check_for_DirectAccess20.Size = New System.Drawing.Size(110, 17)
        Me.Check_for_DirectAccess20.TabIndex = 86
        Me.Check_for_DirectAccess20.Text = "Direct Access 2.0"
        Me.Check_for_DirectAccess20.UseVisualStyleBackColor = True
        '
        'DirectAccess20_TEXT
        '
        Me.DirectAccess20_TEXT.AutoSize = True
        Me.DirectAccess20_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.DirectAccess20_TEXT.Location = New System.Drawing.Point(596, 360)
        Me.DirectAccess20_TEXT.Name = "DirectAccess20_TEXT"
        Me.DirectAccess20_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.DirectAccess20_TEXT.TabIndex = 87
        Me.DirectAccess20_TEXT.Text = "not found"
        Me.DirectAccess20_TEXT.Visible = False
        '
        'ADD_IE_LP_TXT
        '
        Me.ADD_IE_LP_TXT.AutoSize = True
        Me.ADD_IE_LP_TXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADD_IE_LP_TXT.Location = New System.Drawing.Point(251, 220)
        Me.ADD_IE_LP_TXT.Name = "ADD_IE_LP_TXT"
        Me.ADD_IE_LP_TXT.Size = New System.Drawing.Size(100, 16)
        Me.ADD_IE_LP_TXT.TabIndex = 91
        Me.ADD_IE_LP_TXT.Text = "Add  IE9  LPs"
        Me.ADD_IE_LP_TXT.Visible = False
        '
        'Check_for_iSCSI_TargetDisk
        '
        Me.Check_for_iSCSI_TargetDisk.AutoSize = True
        Me.Check_for_iSCSI_TargetDisk.Enabled = False
        Me.Check_for_iSCSI_TargetDisk.Location = New System.Drawing.Point(58, 588)
        Me.Check_for_iSCSI_TargetDisk.Name = "Check_for_iSCSI_TargetDisk"
        Me.Check_for_iSCSI_TargetDisk.Size = New System.Drawing.Size(107, 17)
        Me.Check_for_iSCSI_TargetDisk.TabIndex = 92
        Me.Check_for_iSCSI_TargetDisk.Text = "iSCSI TargetDisk"
        Me.Check_for_iSCSI_TargetDisk.UseVisualStyleBackColor = True
        '
        'iSCSI_TargetDisk_TEXT
        '
        Me.iSCSI_TargetDisk_TEXT.AutoSize = True
        Me.iSCSI_TargetDisk_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.iSCSI_TargetDisk_TEXT.Location = New System.Drawing.Point(200, 590)
        Me.iSCSI_TargetDisk_TEXT.Name = "iSCSI_TargetDisk_TEXT"
        Me.iSCSI_TargetDisk_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.iSCSI_TargetDisk_TEXT.TabIndex = 93
        Me.iSCSI_TargetDisk_TEXT.Text = "not found"
        Me.iSCSI_TargetDisk_TEXT.Visible = False
        '
        'Check_for_RDP80
        '
        Me.Check_for_RDP80.AutoSize = True
        Me.Check_for_RDP80.Enabled = False
        Me.Check_for_RDP80.Location = New System.Drawing.Point(430, 519)
        Me.Check_for_RDP80.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Check_for_RDP80.Name = "Check_for_RDP80"
        Me.Check_for_RDP80.Size = New System.Drawing.Size(136, 17)
        Me.Check_for_RDP80.TabIndex = 94
        Me.Check_for_RDP80.Text = "RDP8.0 (Server+Client)"
        Me.Check_for_RDP80.UseVisualStyleBackColor = True
        '
        'RDP80_TEXT
        '
        Me.RDP80_TEXT.AutoSize = True
        Me.RDP80_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.RDP80_TEXT.Location = New System.Drawing.Point(596, 521)
        Me.RDP80_TEXT.Name = "RDP80_TEXT"
        Me.RDP80_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.RDP80_TEXT.TabIndex = 95
        Me.RDP80_TEXT.Text = "not found"
        Me.RDP80_TEXT.Visible = False
        '
        'Check_for_IE10
        '
        Me.Check_for_IE10.AutoSize = True
        Me.Check_for_IE10.Location = New System.Drawing.Point(36, 243)
        Me.Check_for_IE10.Name = "Check_for_IE10"
        Me.Check_for_IE10.Size = New System.Drawing.Size(48, 17)
        Me.Check_for_IE10.TabIndex = 96
        Me.Check_for_IE10.Text = "IE&10"
        Me.Check_for_IE10.UseVisualStyleBackColor = True
        '
        'IE10_TEXT
        '
        Me.IE10_TEXT.AutoSize = True
        Me.IE10_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.IE10_TEXT.Location = New System.Drawing.Point(155, 245)
        Me.IE10_TEXT.Name = "IE10_TEXT"
        Me.IE10_TEXT.Size = New System.Drawing.Size(62, 13)
        Me.IE10_TEXT.TabIndex = 97
        Me.IE10_TEXT.Text = "IE10 found "
        '
        'IE11_TEXT
        '
        Me.IE11_TEXT.AutoSize = True
        Me.IE11_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.IE11_TEXT.Location = New System.Drawing.Point(155, 268)
        Me.IE11_TEXT.Name = "IE11_TEXT"
        Me.IE11_TEXT.Size = New System.Drawing.Size(62, 13)
        Me.IE11_TEXT.TabIndex = 99
        Me.IE11_TEXT.Text = "IE11 found "
        '
        'Check_for_IE11
        '
        Me.Check_for_IE11.AutoSize = True
        Me.Check_for_IE11.Location = New System.Drawing.Point(36, 266)
        Me.Check_for_IE11.Name = "Check_for_IE11"
        Me.Check_for_IE11.Size = New System.Drawing.Size(48, 17)
        Me.Check_for_IE11.TabIndex = 98
        Me.Check_for_IE11.Text = "I&E11"
        Me.Check_for_IE11.UseVisualStyleBackColor = True
        '
        'Check_for_EssConnector
        '
        Me.Check_for_EssConnector.AutoSize = True
        Me.Check_for_EssConnector.Enabled = False
        Me.Check_for_EssConnector.Location = New System.Drawing.Point(430, 335)
        Me.Check_for_EssConnector.Margin = New System.Windows.Forms.Padding(4)
        Me.Check_for_EssConnector.Name = "Check_for_EssConnector"
        Me.Check_for_EssConnector.Size = New System.Drawing.Size(132, 17)
        Me.Check_for_EssConnector.TabIndex = 101
        Me.Check_for_EssConnector.Text = "Server Ess. Connector"
        Me.Check_for_EssConnector.UseVisualStyleBackColor = True
        '
        'EssConnector_TEXT
        '
        Me.EssConnector_TEXT.AutoSize = True
        Me.EssConnector_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.EssConnector_TEXT.Location = New System.Drawing.Point(596, 337)
        Me.EssConnector_TEXT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EssConnector_TEXT.Name = "EssConnector_TEXT"
        Me.EssConnector_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.EssConnector_TEXT.TabIndex = 102
        Me.EssConnector_TEXT.Text = "not found"
        '
        'Check_for_RDP81
        '
        Me.Check_for_RDP81.AutoSize = True
        Me.Check_for_RDP81.Enabled = False
        Me.Check_for_RDP81.Location = New System.Drawing.Point(430, 542)
        Me.Check_for_RDP81.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Check_for_RDP81.Name = "Check_for_RDP81"
        Me.Check_for_RDP81.Size = New System.Drawing.Size(121, 17)
        Me.Check_for_RDP81.TabIndex = 103
        Me.Check_for_RDP81.Text = "RDP8.1 (Client only)"
        Me.Check_for_RDP81.UseVisualStyleBackColor = True
        '
        'RDP81_TEXT
        '
        Me.RDP81_TEXT.AutoSize = True
        Me.RDP81_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.RDP81_TEXT.Location = New System.Drawing.Point(596, 544)
        Me.RDP81_TEXT.Name = "RDP81_TEXT"
        Me.RDP81_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.RDP81_TEXT.TabIndex = 104
        Me.RDP81_TEXT.Text = "not found"
        Me.RDP81_TEXT.Visible = False
        '
        'WinMan40_TEXT
        '
        Me.WinMan40_TEXT.AutoSize = True
        Me.WinMan40_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WinMan40_TEXT.Location = New System.Drawing.Point(155, 429)
        Me.WinMan40_TEXT.Name = "WinMan40_TEXT"
        Me.WinMan40_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WinMan40_TEXT.TabIndex = 106
        Me.WinMan40_TEXT.Text = "not found"
        '
        'Check_for_WinMan40
        '
        Me.Check_for_WinMan40.AutoSize = True
        Me.Check_for_WinMan40.Enabled = False
        Me.Check_for_WinMan40.Location = New System.Drawing.Point(36, 427)
        Me.Check_for_WinMan40.Name = "Check_for_WinMan40"
        Me.Check_for_WinMan40.Size = New System.Drawing.Size(70, 17)
        Me.Check_for_WinMan40.TabIndex = 105
        Me.Check_for_WinMan40.Text = "WMF 4.0"
        Me.Check_for_WinMan40.UseVisualStyleBackColor = True
        '
        'WorkFolder_TEXT
        '
        Me.WorkFolder_TEXT.AutoSize = True
        Me.WorkFolder_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WorkFolder_TEXT.Location = New System.Drawing.Point(596, 383)
        Me.WorkFolder_TEXT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WorkFolder_TEXT.Name = "WorkFolder_TEXT"
        Me.WorkFolder_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WorkFolder_TEXT.TabIndex = 108
        Me.WorkFolder_TEXT.Text = "not found"
        '
        'Check_for_WorkFolder
        '
        Me.Check_for_WorkFolder.AutoSize = True
        Me.Check_for_WorkFolder.Enabled = False
        Me.Check_for_WorkFolder.Location = New System.Drawing.Point(430, 381)
        Me.Check_for_WorkFolder.Margin = New System.Windows.Forms.Padding(4)
        Me.Check_for_WorkFolder.Name = "Check_for_WorkFolder"
        Me.Check_for_WorkFolder.Size = New System.Drawing.Size(84, 17)
        Me.Check_for_WorkFolder.TabIndex = 107
        Me.Check_for_WorkFolder.Text = "Work Folder"
        Me.Check_for_WorkFolder.UseVisualStyleBackColor = True
        '
        'LockdownManager_TEXT
        '
        Me.LockdownManager_TEXT.AutoSize = True
        Me.LockdownManager_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.LockdownManager_TEXT.Location = New System.Drawing.Point(596, 314)
        Me.LockdownManager_TEXT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LockdownManager_TEXT.Name = "LockdownManager_TEXT"
        Me.LockdownManager_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.LockdownManager_TEXT.TabIndex = 110
        Me.LockdownManager_TEXT.Text = "not found"
        '
        'Check_for_LockdownManager
        '
        Me.Check_for_LockdownManager.AutoSize = True
        Me.Check_for_LockdownManager.Enabled = False
        Me.Check_for_LockdownManager.Location = New System.Drawing.Point(430, 312)
        Me.Check_for_LockdownManager.Margin = New System.Windows.Forms.Padding(4)
        Me.Check_for_LockdownManager.Name = "Check_for_LockdownManager"
        Me.Check_for_LockdownManager.Size = New System.Drawing.Size(121, 17)
        Me.Check_for_LockdownManager.TabIndex = 109
        Me.Check_for_LockdownManager.Text = "Lockdown Manager"
        Me.Check_for_LockdownManager.UseVisualStyleBackColor = True
        '
        'WinMan50_TEXT
        '
        Me.WinMan50_TEXT.AutoSize = True
        Me.WinMan50_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WinMan50_TEXT.Location = New System.Drawing.Point(155, 452)
        Me.WinMan50_TEXT.Name = "WinMan50_TEXT"
        Me.WinMan50_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WinMan50_TEXT.TabIndex = 110
        Me.WinMan50_TEXT.Text = "not found"
        Me.WinMan50_TEXT.Visible = False
        '
        'Check_for_WinMan50
        '
        Me.Check_for_WinMan50.AutoSize = True
        Me.Check_for_WinMan50.Enabled = False
        Me.Check_for_WinMan50.Location = New System.Drawing.Point(36, 450)
        Me.Check_for_WinMan50.Name = "Check_for_WinMan50"
        Me.Check_for_WinMan50.Size = New System.Drawing.Size(70, 17)
        Me.Check_for_WinMan50.TabIndex = 111
        Me.Check_for_WinMan50.Text = "WMF 5.0"
        Me.Check_for_WinMan50.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button1.Location = New System.Drawing.Point(276, 635)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 23)
        Me.Button1.TabIndex = 112
        Me.Button1.Text = "Satisfy WU Info Page"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SP2_TEXT
        '
        Me.SP2_TEXT.AutoSize = True
        Me.SP2_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.SP2_TEXT.Location = New System.Drawing.Point(596, 636)
        Me.SP2_TEXT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SP2_TEXT.Name = "SP2_TEXT"
        Me.SP2_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.SP2_TEXT.TabIndex = 114
        Me.SP2_TEXT.Text = "not found"
        '
        'Check_for_SP2
        '
        Me.Check_for_SP2.AutoSize = True
        Me.Check_for_SP2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Check_for_SP2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.Check_for_SP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_for_SP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_for_SP2.ForeColor = System.Drawing.Color.Red
        Me.Check_for_SP2.Location = New System.Drawing.Point(430, 634)
        Me.Check_for_SP2.Margin = New System.Windows.Forms.Padding(4)
        Me.Check_for_SP2.Name = "Check_for_SP2"
        Me.Check_for_SP2.Size = New System.Drawing.Size(109, 17)
        Me.Check_for_SP2.TabIndex = 113
        Me.Check_for_SP2.Text = "Re-ADD ""SP2"""
        Me.Check_for_SP2.UseVisualStyleBackColor = True
        '
        'Telemetry_TEXT
        '
        Me.Telemetry_TEXT.AutoSize = True
        Me.Telemetry_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.Telemetry_TEXT.Location = New System.Drawing.Point(595, 245)
        Me.Telemetry_TEXT.Name = "Telemetry_TEXT"
        Me.Telemetry_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.Telemetry_TEXT.TabIndex = 116
        Me.Telemetry_TEXT.Text = "not found"
        Me.Telemetry_TEXT.Visible = False
        '
        'Check_for_Telemetry
        '
        Me.Check_for_Telemetry.AutoSize = True
        Me.Check_for_Telemetry.Enabled = False
        Me.Check_for_Telemetry.Location = New System.Drawing.Point(430, 243)
        Me.Check_for_Telemetry.Name = "Check_for_Telemetry"
        Me.Check_for_Telemetry.Size = New System.Drawing.Size(72, 17)
        Me.Check_for_Telemetry.TabIndex = 115
        Me.Check_for_Telemetry.Text = "Telemetry"
        Me.Check_for_Telemetry.UseVisualStyleBackColor = True
        '
        'ReAdd_LP_Updates
        '
        Me.ReAdd_LP_Updates.AutoSize = True
        Me.ReAdd_LP_Updates.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.ReAdd_LP_Updates.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.ReAdd_LP_Updates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReAdd_LP_Updates.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReAdd_LP_Updates.ForeColor = System.Drawing.Color.Red
        Me.ReAdd_LP_Updates.Location = New System.Drawing.Point(430, 611)
        Me.ReAdd_LP_Updates.Margin = New System.Windows.Forms.Padding(4)
        Me.ReAdd_LP_Updates.Name = "ReAdd_LP_Updates"
        Me.ReAdd_LP_Updates.Size = New System.Drawing.Size(173, 17)
        Me.ReAdd_LP_Updates.TabIndex = 117
        Me.ReAdd_LP_Updates.Text = "re-add LP related Updates"
        Me.ReAdd_LP_Updates.UseVisualStyleBackColor = True
        '
        'WinMan51_TEXT
        '
        Me.WinMan51_TEXT.AutoSize = True
        Me.WinMan51_TEXT.ForeColor = System.Drawing.Color.Blue
        Me.WinMan51_TEXT.Location = New System.Drawing.Point(155, 475)
        Me.WinMan51_TEXT.Name = "WinMan51_TEXT"
        Me.WinMan51_TEXT.Size = New System.Drawing.Size(52, 13)
        Me.WinMan51_TEXT.TabIndex = 118
        Me.WinMan51_TEXT.Text = "not found"
        Me.WinMan51_TEXT.Visible = False
        '
        'Check_for_WinMan51
        '
        Me.Check_for_WinMan51.AutoSize = True
        Me.Check_for_WinMan51.Enabled = False
        Me.Check_for_WinMan51.Location = New System.Drawing.Point(36, 473)
        Me.Check_for_WinMan51.Name = "Check_for_WinMan51"
        Me.Check_for_WinMan51.Size = New System.Drawing.Size(70, 17)
        Me.Check_for_WinMan51.TabIndex = 119
        Me.Check_for_WinMan51.Text = "WMF 5.1"
        Me.Check_for_WinMan51.UseVisualStyleBackColor = True
        '
        'Get_Check_Options1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(110.0!, 110.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(640, 480)
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.CANCEL_Button
        Me.ClientSize = New System.Drawing.Size(697, 756)
        Me.Controls.Add(Me.WinMan51_TEXT)
        Me.Controls.Add(Me.Check_for_WinMan51)
        Me.Controls.Add(Me.ReAdd_LP_Updates)
        Me.Controls.Add(Me.Telemetry_TEXT)
        Me.Controls.Add(Me.Check_for_Telemetry)
        Me.Controls.Add(Me.SP2_TEXT)
        Me.Controls.Add(Me.Check_for_SP2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WinMan50_TEXT)
        Me.Controls.Add(Me.Check_for_WinMan50)
        Me.Controls.Add(Me.LockdownManager_TEXT)
        Me.Controls.Add(Me.Check_for_LockdownManager)
        Me.Controls.Add(Me.WorkFolder_TEXT)
        Me.Controls.Add(Me.Check_for_WorkFolder)
        Me.Controls.Add(Me.WinMan40_TEXT)
        Me.Controls.Add(Me.Check_for_WinMan40)
        Me.Controls.Add(Me.RDP81_TEXT)
        Me.Controls.Add(Me.Check_for_RDP81)
        Me.Controls.Add(Me.EssConnector_TEXT)
        Me.Controls.Add(Me.Check_for_EssConnector)
        Me.Controls.Add(Me.Check_Ignore_Hotfix)
        Me.Controls.Add(Me.IE11_TEXT)
        Me.Controls.Add(Me.Check_for_IE11)
        Me.Controls.Add(Me.IE10_TEXT)
        Me.Controls.Add(Me.Check_for_IE10)
        Me.Controls.Add(Me.RDP80_TEXT)
        Me.Controls.Add(Me.Check_for_RDP80)
        Me.Controls.Add(Me.iSCSI_TargetDisk_TEXT)
        Me.Controls.Add(Me.Check_for_iSCSI_TargetDisk)
        Me.Controls.Add(Me.ADD_IE_LP_TXT)
        Me.Controls.Add(Me.ADD_IE_LP)
        Me.Controls.Add(Me.Check_for_IE9)
        Me.Controls.Add(Me.Check_for_DirectAccess20)
        Me.Controls.Add(Me.DirectAccess20_TEXT)
        Me.Controls.Add(Me.Check_for_PlatformUpdate)
        Me.Controls.Add(Me.PlatformUpdate_TEXT)
        Me.Controls.Add(Me.IE9_TEXT)
        Me.Controls.Add(Me.ServerAddition_TEXT)
        Me.Controls.Add(Me.ServerBPA_TEXT)
        Me.Controls.Add(Me.MediaServer_TEXT)
        Me.Controls.Add(Me.ADFS_TEXT)
        Me.Controls.Add(Me.GetWindowsX_TEXT)
        Me.Controls.Add(Me.WindowsActivation_TEXT)
        Me.Controls.Add(Me.BrowserChoice_TEXT)
        Me.Controls.Add(Me.NTBackup_TEXT)
        Me.Controls.Add(Me.MSAgent_TEXT)
        Me.Controls.Add(Me.Fmapi_TEXT)
        Me.Controls.Add(Me.WinHelp_TEXT)
        Me.Controls.Add(Me.WinMan30_TEXT)
        Me.Controls.Add(Me.SystemReadiness_TEXT)
        Me.Controls.Add(Me.Check_for_WindowsActivation)
        Me.Controls.Add(Me.Check_for_GetWindowsX)
        Me.Controls.Add(Me.Check_for_ServerBPA)
        Me.Controls.Add(Me.Check_for_MediaServer)
        Me.Controls.Add(Me.Check_for_ADFS)
        Me.Controls.Add(Me.Check_for_WinMan30)
        Me.Controls.Add(Me.Check_for_BrowserChoice)
        Me.Controls.Add(Me.Check_for_NTBackup)
        Me.Controls.Add(Me.Check_for_MSAgent)
        Me.Controls.Add(Me.Check_for_SystemReadiness)
        Me.Controls.Add(Me.Check_for_Fmapi)
        Me.Controls.Add(Me.Check_for_WinHelp)
        Me.Controls.Add(Me.Other_Addition_TEXT)
        Me.Controls.Add(Me.Check_for_Other_Addition)
        Me.Controls.Add(Me.WUC_TEXT)
        Me.Controls.Add(Me.Check_for_WUC)
        Me.Controls.Add(Me.spsuperseded_NOT_RUN)
        Me.Controls.Add(Me.VPC_TEXT)
        Me.Controls.Add(Me.Check_for_VPC)
        Me.Controls.Add(Me.WIF_TEXT)
        Me.Controls.Add(Me.Check_for_WIF)
        Me.Controls.Add(Me.ADLDS_TEXT)
        Me.Controls.Add(Me.RSAT_TEXT)
        Me.Controls.Add(Me.IE8_TEXT)
        Me.Controls.Add(Me.Num_of_Bad_Found)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Do_not_ignore_any)
        Me.Controls.Add(Me.Check_for_ServerAddition)
        Me.Controls.Add(Me.Check_for_IE8)
        Me.Controls.Add(Me.Check_for_RSAT)
        Me.Controls.Add(Me.Check_for_ADLDS)
        Me.Controls.Add(Me.UpdateListVersion)
        Me.Controls.Add(Me.MissingPackages)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DataLinesRef)
        Me.Controls.Add(Me.DataLines)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.FoundationRef)
        Me.Controls.Add(Me.FoundationIn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Outputfilename)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.Filiale)
        Me.Controls.Add(Me.Testlauf)
        Me.Controls.Add(Me.Action_Text)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Update_Link)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Get_Check_Options1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
