Imports System.Security.Principal

Partial Module MainProgram

    ''' <summary>
    ''' The program's start: the security advice and the version check, then the package listing
    ''' (the first argument, else an open-file dialog), Check Options, Check Options 2 and the
    ''' output step.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        ' Visual styles are switched on before the first form is created, because controls made
        ' earlier keep the old look.
        Application.EnableVisualStyles()

        Dim Advice As New ProgramStart
        Advice.Label1.Text = "This program reads the package listing of a Windows 7 system and writes install " &
            "scripts for the updates it finds missing." & vbCrLf & vbCrLf &
            "Installing or removing updates changes the system: make a backup before you run the scripts."
        ' JaClicked is a module flag that the dialogs leave set when confirmed. After this and
        ' each later ShowDialog the run ends unless it is True, so every later step depends on the
        ' user confirming that dialog.
        Advice.ShowDialog()
        If Not JaClicked Then Return
        ' The check fills Version_Check_text and writes it to the Update_Link labels of getop1,
        ' getop2 and getout, so the text is in place before those forms are shown.
        If Not Do_not_check_for_new_version Then New_version_avalible()

        Dim FileIn As String
        ' A path given as the first argument is used without the dialog. Cancelling the dialog
        ' ends the run with nothing read.
        If args.Length > 0 Then
            FileIn = args(0)
        Else
            Dim OPFD As New OpenFileDialog()
            OPFD.Filter = "packages files|*.txt"
            OPFD.Title = "select package file"
            If OPFD.ShowDialog() <> DialogResult.OK Then Return
            FileIn = OPFD.FileName
        End If

        ' The tables Get_Data_From_File reads.
        Get_Language_Codes_IE9()
        Get_Language_Codes_IE10()
        Get_Language_Codes_IE11()
        Get_Embedded_Inf()
        Get_Embedded_Feature_Packs()
        Get_Other_Addition_Updates()
        Get_IE8_Updates()
        Get_IE9_Updates()
        Get_IE10_Updates()
        Get_IE11_Updates()

        ' A package of the listing is OK until a rule marks it otherwise.
        Pack0.StatusOfPack = "OK"
        Pack0.StatusInfoOfPack = ""
        Dim Language As String = ""
        Dim line11words(4) As String
        Dim ErrorText As String = ""
        ' Get_Data_From_File is the only reader of the listing. DataLines, PackInput,
        ' FoundationTypeInp and the language data are used from here on, and a non-empty ErrorText
        ' stops the run before any flag or counter is derived.
        Get_Data_From_File(FileIn, DataLines, PackInput, FoundationTypeInp, Language, line11words, English_LP_installed, "InputFile", ErrorText)
        If ErrorText <> "" Then
            Dim error_message As New DisplayError
            error_message.Label1.Text = ErrorText
            error_message.ShowDialog()
            Return
        End If

        ' Runs only after the listing is read, because every flag is derived from
        ' FoundationTypeInp.
        Set_Foundation_flags()
        Missing_IE10_PreRequest_Updates = Get_Missing_IE10_PreRequests(DataLines)
        Missing_IE11_PreRequest_Updates = Get_Missing_IE11_PreRequests(DataLines)

        ' PackInput is used from index 1 to DataLines. With no BAD package the label stays empty
        ' instead of showing 0.
        Number_of_BAD_input_Packages = 0
        For i = 1 To DataLines
            If PackInput(i).StatusOfPack = "BAD" Then Number_of_BAD_input_Packages += 1
        Next
        ' FoundationTypeInp indexes Foundation_names directly, so type 0 shows "unknown" and the
        ' type constants must keep the order of that array.
        getop1.FoundationIn.Text = Foundation_names(FoundationTypeInp)
        getop1.DataLines.Text = CStr(DataLines)
        getop1.Num_of_Bad_Found.Text = If(Number_of_BAD_input_Packages = 0, "", CStr(Number_of_BAD_input_Packages))

        getop1.ShowDialog()
        If Not JaClicked Then Return

        getop2.ShowDialog()
        If Not JaClicked Then Return
        ' These four steps run only once both option dialogs are confirmed, and in this order, so
        ' Cal_counters counts over PackInput(1..DataLines) after the flags are set.
        Get_SatisfyWU_Updates()
        Get_LDR_Updates_to_keep()
        Set_SatisfyWU_update_flag(New Package() {}, 0)
        Cal_counters(PackInput, DataLines)

        ' The output step: the install scripts and the packages to (re)install, in the working folder.
        If getout.Working_Folder.Text = "" Then getout.Working_Folder.Text = IO.Directory.GetCurrentDirectory()
        getout.ShowDialog()
        If Not JaClicked Then Return
        ' super_ADD(1..Updates_to_Add) collects the PackInput indexes of the packages to install.
        ' Sizing it at DataLines + 1 leaves room for every package and keeps at least one zero
        ' after the last entry, which build_download_links reads as the end of the list. Unused
        ' slots, index 0 among them, stay 0.
        ReDim super_ADD(DataLines + 1)
        Updates_to_Add = 0
        For i = 1 To DataLines
            Select Case PackInput(i).StatusOfPack
                ' Packages with one of these four statuses go into the scripts; any other status,
                ' e.g. "OK", is left out.
                Case "ADD", "ADD/GDR", "REMOVE/ADD", "BAD"
                    Updates_to_Add += 1
                    super_ADD(Updates_to_Add) = i
            End Select
        Next
        ' The Normal script is always written; the Manual and LDR scripts only when a selected
        ' package carries that flag. The i > 0 test skips the empty slots of super_ADD.
        Create_Updater_cmd("Normal", "")
        If super_ADD.Any(Function(i) i > 0 AndAlso PackInput(i).Is_manual) Then Create_Updater_cmd("Manual", "")
        If super_ADD.Any(Function(i) i > 0 AndAlso PackInput(i).LDR_Pack) Then Create_Updater_cmd("LDR", "")
        ' The links must exist first, because Download_Packages reads the Down_load_path1 to 3
        ' that build_download_links writes.
        build_download_links()
        Download_Packages()
    End Sub

    ''' <summary>
    ''' Downloads each package that got a link into the folder of its script, at most
    ''' MaxNumberofThreads at once, each in its Download_File window, and waits until the windows
    ''' are closed.
    ''' </summary>
    Public Sub Download_Packages()
        Dim Downloader As New DownloadMultipleLinksThreader(getout)
        ' Slots has MaxNumberofThreads + 1 entries, but the free-slot search starts at 1, so index
        ' 0 stays unused. At most MaxNumberofThreads downloads run together, each with a
        ' thread_number from 1 up; e.g. with 3, slots 1, 2 and 3 are used.
        Dim Slots(MaxNumberofThreads) As Threading.Thread
        show_download_details = "TRUE"
        For j = 1 To Updates_to_Add
            Dim Pack As Package = PackInput(super_ADD(j))
            ' A package without a first link is skipped, such as a repeated file whose link
            ' build_download_links cleared.
            If Pack.Down_load_path1 = "" Then Continue For
            Dim Link As URL_Filepath
            ' build_download_links stores the links in double quotes for the scripts, and they are
            ' stripped here. A second or third link that is Nothing becomes an empty string.
            Link.URL1 = Pack.Down_load_path1.Trim(ControlChars.Quote)
            Link.URL2 = If(Pack.Down_load_path2, "").Trim(ControlChars.Quote)
            Link.URL3 = If(Pack.Down_load_path3, "").Trim(ControlChars.Quote)
            ' The file goes to the folder of the script it belongs to; Manual takes precedence
            ' over LDR when both flags are set.
            Link.FilePath = getout.Working_Folder.Text & "\" & If(Pack.Is_manual, "Manual", If(Pack.LDR_Pack, "LDR", "Normal"))
            Link.FileName = Pack.filename
            Link.Name_to_show = Pack.filename
            Link.InfoText = "KB" & Math.Abs(Pack.KB)
            Link.thread_number = -1
            ' Waits for a slot that is empty or whose thread has ended. It pumps window messages
            ' between 50 ms pauses, so the open download windows keep responding.
            Do
                Application.DoEvents()
                Link.thread_number = Array.FindIndex(Slots, 1, Function(Running) Running Is Nothing OrElse Not Running.IsAlive)
                If Link.thread_number = -1 Then Threading.Thread.Sleep(50)
            Loop While Link.thread_number = -1
            Slots(Link.thread_number) = New Threading.Thread(AddressOf Downloader.start_download)
            Slots(Link.thread_number).Start(Link)
        Next
        ' Waiting also continues while any Download_File window is open, so the method returns
        ' only after the user has closed every such window, even when all threads have ended.
        Do While Slots.Any(Function(Running) Running IsNot Nothing AndAlso Running.IsAlive) Or Application.OpenForms.OfType(Of Download_File)().Any()
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' Runs Check_XX_State for each add-on that Check Options offers, with the state of its box.
    ''' </summary>
    Public Sub Check_Addons()
        ' Each key is an add-on name given either as a literal or as a module constant. The From
        ' initialiser adds them one by one, so two equal keys would raise an exception when this
        ' runs.
        Dim Addons As New Dictionary(Of String, CheckBox) From {
            {"IE8", getop1.Check_for_IE8}, {"IE9", getop1.Check_for_IE9}, {"IE10", getop1.Check_for_IE10}, {"IE11", getop1.Check_for_IE11},
            {"RSAT", getop1.Check_for_RSAT}, {"ADLDS", getop1.Check_for_ADLDS}, {"VPC", getop1.Check_for_VPC}, {"WIF", getop1.Check_for_WIF},
            {"WUC", getop1.Check_for_WUC}, {"ADFS 2.0", getop1.Check_for_ADFS}, {"MediaServer", getop1.Check_for_MediaServer},
            {"iSCSI TargetDisk", getop1.Check_for_iSCSI_TargetDisk}, {ServerBPA, getop1.Check_for_ServerBPA},
            {SystemReadiness, getop1.Check_for_SystemReadiness}, {WinHelp, getop1.Check_for_WinHelp}, {Fmapi, getop1.Check_for_Fmapi},
            {MSAgent, getop1.Check_for_MSAgent}, {NTBackup, getop1.Check_for_NTBackup}, {BrowserChoice, getop1.Check_for_BrowserChoice},
            {PlatformUpdate, getop1.Check_for_PlatformUpdate}, {DirectAccess20, getop1.Check_for_DirectAccess20},
            {RDP80, getop1.Check_for_RDP80}, {RDP81, getop1.Check_for_RDP81}, {WindowsActivation, getop1.Check_for_WindowsActivation},
            {WinMan30, getop1.Check_for_WinMan30}, {WinMan40, getop1.Check_for_WinMan40}, {WinMan50, getop1.Check_for_WinMan50},
            {WinMan51, getop1.Check_for_WinMan51}, {GetWindowsX, getop1.Check_for_GetWindowsX}, {Telemetry, getop1.Check_for_Telemetry},
            {EssConnector, getop1.Check_for_EssConnector}, {WorkFolder, getop1.Check_for_WorkFolder},
            {LockdownManager, getop1.Check_for_LockdownManager}, {SP2, getop1.Check_for_SP2}}
        For Each Addon In Addons
            ' Check_XX_State gets the same package list and both option forms for every add-on;
            ' the tick state of the box is passed as the second argument.
            Check_XX_State(Addon.Key, Addon.Value.Checked, PackInput, DataLines, getop2, getop1)
        Next
    End Sub

    ''' <summary>
    ''' The names of the foundation types W2008R2 to ThinPC, by their constants.
    ''' </summary>
    Private ReadOnly Foundation_names() As String = {"unknown", "W2008R2", "W2008R2CORE", "W7x64", "W7x86", "WMS2011", "W7Ex64", "W7Ex86",
                                                     "W7Ex64I", "W7Ex86I", "SBS2011", "WSS2008", "WHS2011", "PosReady7", "ThinPC"}

    ''' <summary>
    ''' Sets the Foundation_is_ flags from FoundationTypeInp: server or client, x86 or x64,
    ''' embedded, and the flag of the type itself.
    ''' </summary>
    Public Sub Set_Foundation_flags()
        Dim Type As Integer = FoundationTypeInp
        ' Six types count as server. Client is every known type that is not a server, so type 0 is
        ' neither.
        Foundation_is_Server = Type = W2008R2 Or Type = W2008R2CORE Or Type = WMS2011 Or Type = SBS2011 Or Type = WSS2008 Or Type = WHS2011
        Foundation_is_Client = Type <> 0 And Not Foundation_is_Server
        Foundation_is_x86 = Type = W7x86 Or Type = W7Ex86 Or Type = W7Ex86I
        ' x64 is every known type that is not one of the three x86 types, servers included. For
        ' type 0 both architecture flags stay False.
        Foundation_is_x64 = Type <> 0 And Not Foundation_is_x86
        ' Get_Data_From_File may already have set the embedded flags from the packages.
        Foundation_is_Embedded = Foundation_is_Embedded Or (Type >= W7Ex64 And Type <= W7Ex86I) Or Type = PosReady7 Or Type = ThinPC
        Foundation_is_W2008R2 = Type = W2008R2
        Foundation_is_W2008R2CORE = Type = W2008R2CORE
        Foundation_is_W7x64 = Type = W7x64
        Foundation_is_W7x86 = Type = W7x86
        Foundation_is_WMS2011 = Type = WMS2011
        Foundation_is_W7Ex64 = Type = W7Ex64
        Foundation_is_W7Ex86 = Type = W7Ex86
        Foundation_is_W7Ex64I = Type = W7Ex64I
        Foundation_is_W7Ex86I = Type = W7Ex86I
        Foundation_is_SBS2011 = Type = SBS2011
        Foundation_is_WSS2008 = Type = WSS2008
        Foundation_is_WHS2011 = Type = WHS2011
        ' PosReady7 and ThinPC, like the embedded flag, are only ever switched on here and never
        ' cleared, so a value set earlier survives.
        Foundation_is_PosReady7 = Foundation_is_PosReady7 Or Type = PosReady7
        Foundation_is_ThinPC = Foundation_is_ThinPC Or Type = ThinPC
    End Sub

    ''' <summary>
    ''' Records a language of the input listing once, from index 1 on.
    ''' </summary>
    Public Sub Add_language_if_not_exists(ByVal Language As String)
        Add_Language(Language_installed, Number_of_Language_installed, Language)
    End Sub

    Public Sub Add_IE9_language_if_not_exists(ByVal Language As String)
        Add_Language(IE9_Language_installed, IE9_Number_of_Language_installed, Language)
    End Sub

    Public Sub Add_IE10_language_if_not_exists(ByVal Language As String)
        Add_Language(IE10_Language_installed, IE10_Number_of_Language_installed, Language)
    End Sub

    Public Sub Add_IE11_language_if_not_exists(ByVal Language As String)
        Add_Language(IE11_Language_installed, IE11_Number_of_Language_installed, Language)
    End Sub

    ''' <summary>
    ''' The arrays are used from index 1. A language already present (exact, case-sensitive match on
    ''' LongL) is ignored; otherwise Number grows by one and the name is stored at that index. E.g.
    ''' with Number 2, a new name lands at index 3.
    ''' </summary>
    Private Sub Add_Language(ByRef Installed() As Language_type, ByRef Number As Integer, ByVal Language As String)
        For i = 1 To Number
            If Installed(i).LongL = Language Then Exit Sub
        Next
        Number += 1
        Installed(Number).LongL = Language
    End Sub

    ''' <summary>
    ''' Whether the current user is an administrator.
    ''' </summary>
    Public Function HasUserAdminRights() As Boolean
        ' Checks the Windows identity of the running process against the built-in Administrators
        ' role.
        Return New WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator)
    End Function

    ''' <summary>
    ''' Whether this computer is joined to a domain.
    ''' </summary>
    Public Function IsInDomain() As Boolean
        ' A computer whose IP properties report an empty domain name counts as not joined.
        Return System.Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties().DomainName <> ""
    End Function

End Module
