Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit
Imports UpdateChecker

''' <summary>
''' The output step: the install scripts and the downloads, against the stand-in web server.
''' </summary>
Public Class OutputTests

    Public Sub New()
        UI.Ready()
    End Sub

    ''' <summary>
    ''' The initializer runs Serve once, when the class is first initialised. Serve_once has an
    ''' empty body, so calling it from another class only forces that initialisation.
    ''' </summary>
    Private Shared ReadOnly Port As Integer = Serve()

    ''' <summary>
    ''' Makes sure the stand-in web server runs, for the other test classes that need it.
    ''' </summary>
    Public Shared Sub Serve_once()
    End Sub

    ''' <summary>
    ''' Starts the stand-in web server on tests/data/www and sends the program's requests to it.
    ''' </summary>
    Private Shared Function Serve() As Integer
        Dim Free As New TcpListener(IPAddress.Loopback, 0)
        Free.Start()
        Dim Number As Integer = CType(Free.LocalEndpoint, IPEndPoint).Port
        Free.Stop()
        ' WebServer.Main loops forever. As a background thread it does not keep the test process
        ' alive.
        Dim Server As New Thread(Sub() WebServer.WebServer.Main({CStr(Number), UI.Listing("www")}))
        Server.IsBackground = True
        Server.Start()
        ' The wait gives the server time to start listening before the first request is sent.
        Thread.Sleep(500)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Number)
        Return Number
    End Function

    Private Shared Function Folder() As String
        ' Each test gets its own random folder under the temp path, so runs never share output
        ' files.
        Dim Made As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Made)
        Return Made
    End Function

    ''' <summary>
    ''' What a Download window shows once its download has ended (its button reads Close).
    ''' </summary>
    Private Shared Function Ended(ByVal Window As Download_File) As String
        ' A successful download gives, for example, "complete|Download|False|False|", with an
        ' empty error text at the end.
        Return Window.Diftime.Text & "|" & Window.cmdDownload.Text & "|" & Window.cmdDownload.Enabled & "|" & Window.Search_Link.Visible & "|" & Window.ErrorMSG.Text
    End Function

    <Fact>
    Public Sub OutputWritesTheScriptAndDownloadsThePackageToReinstall()
        Dim Working As String = Folder()
        Dim Shown As New List(Of String)
        MainProgram.FoundationTypeInp = 0
        UI.Run(Sub() MainProgram.Main({UI.Listing("client_x64.txt")}),
               Function(Window)
                   If TypeOf Window Is ProgramStart Then
                       DirectCast(Window, ProgramStart).YES_Button.PerformClick()
                   ElseIf TypeOf Window Is Get_Check_Options1 Then
                       DirectCast(Window, Get_Check_Options1).OK_Button.PerformClick()
                   ElseIf TypeOf Window Is Get_Check_Options2 Then
                       ' Check Options 2 is accepted with the defaults it was opened with.
                       DirectCast(Window, Get_Check_Options2).OK_Button.PerformClick()
                   ElseIf TypeOf Window Is Get_Output_Options Then
                       Dim Output = DirectCast(Window, Get_Output_Options)
                       Output.Working_Folder.Text = Working
                       Output.OK_Button.PerformClick()
                   Else
                       Dim Download = DirectCast(Window, Download_File)
                       ' The Download window is handled only once its cancel button reads Close.
                       If Download.Cancel_Button.Text <> "Close" Then Return False
                       Shown.Add(Download.URL_show.Text & " " & Ended(Download))
                       Download.Cancel_Button.PerformClick()
                   End If
                   Return True
               End Function)
        ' Exactly one package, KB2507938, is downloaded. Its window ends with the button back at
        ' Download, disabled, with no search link and no error.
        Assert.Equal({"Windows6.1-KB2507938-x64.msu complete|Download|False|False|"}, Shown)
        Assert.Contains("        set Work_Folder=" & Working, IO.File.ReadAllLines(IO.Path.Combine(Working, "update_Normal.cmd")))
        Assert.Equal("package of KB2507938 for the tests" & vbLf, IO.File.ReadAllText(IO.Path.Combine(Working, "Normal", "Windows6.1-KB2507938-x64.msu")))
        Assert.False(IO.File.Exists(IO.Path.Combine(Working, "update_LDR.cmd")))
    End Sub

    ''' <summary>
    ''' Downloads one link through the program's own download step and hands its window to Look
    ''' once the download has ended, or at once when Look is to cancel it.
    ''' </summary>
    Private Shared Sub Download(ByVal Link As String, ByVal Look As Action(Of Download_File), Optional ByVal Running As Boolean = False)
        Dim Package As Package
        ' Only the link, wrapped in double quotes, and the file name are set. The other fields
        ' keep their defaults.
        Package.Down_load_path1 = ControlChars.Quote & Link & ControlChars.Quote
        Package.filename = "file.msu"
        ' This overwrites slot 1 of the shared PackInput.
        MainProgram.PackInput(1) = Package
        MainProgram.super_ADD = {0, 1, 0}
        MainProgram.Updates_to_Add = 1
        ' Each call downloads into a new folder that has the Normal subfolder.
        MainProgram.getout.Working_Folder.Text = Folder()
        IO.Directory.CreateDirectory(MainProgram.getout.Working_Folder.Text & "\Normal")
        UI.Run(AddressOf MainProgram.Download_Packages,
               Function(Window)
                   Dim Download = DirectCast(Window, Download_File)
                   ' With Running set, Look gets the window at once. Otherwise the callback waits
                   ' until the button reads Close.
                   If Not Running And Download.Cancel_Button.Text <> "Close" Then Return False
                   Look(Download)
                   ' A restarted download is handed to Look again once it has ended.
                   If Download.Cancel_Button.Text <> "Close" Then Return False
                   ' Once the download has ended, the window is closed and True is returned.
                   Window.Close()
                   Return True
               End Function)
    End Sub

    <Fact>
    Public Sub MissingFilesFailAndCanBeRestarted()
        Dim Missing As String = "", Restarted As String = "", NoLink As String = ""
        Dim Served As String = IO.Path.Combine(UI.Listing("www"), "download.windowsupdate.com", "missing.msu")
        Try
            Download("http://download.windowsupdate.com/missing.msu",
                     Sub(Window)
                         ' On the first pass, the failure is recorded, the file is created and
                         ' Restart is pressed. The next ended state is then handed to the second
                         ' branch.
                         If Missing = "" Then
                             Missing = Ended(Window)
                             IO.File.WriteAllText(Served, "served late")
                             Window.cmdDownload.PerformClick()
                         Else
                             ' Close is pressed while the window's own timer ticks.
                             Restarted = Ended(Window)
                             ' BeginInvoke queues the Close click, so it runs after the tick
                             ' raised on the next line.
                             Window.BeginInvoke(New Action(AddressOf Window.Cancel_Button.PerformClick))
                             ' OnTick is protected, so it is reached by reflection. Calling it
                             ' raises Tick at once instead of waiting for the timer's interval.
                             Window.Timer1.GetType().GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window.Timer1, {EventArgs.Empty})
                         End If
                     End Sub)
        Finally
            ' Deleting in Finally restores the served folder even when an assert or a download
            ' fails.
            IO.File.Delete(Served)
        End Try
        Download(MainProgram.no_download_link, Sub(Window) NoLink = Ended(Window))
        ' The failed download offers Restart, enabled, along with the search link and the server's
        ' 404 message.
        Assert.Equal("failed|Restart|True|True|Download error: " & vbCrLf & "The remote server returned an error: (404) Not Found." & vbCrLf & "Try again", Missing)
        Assert.Equal("complete|Restart|False|True|", Restarted)
        ' With no link, Restart stays disabled and the error names the missing link.
        Assert.Equal("failed|Restart|False|True|Download error: " & vbCrLf & "no download link" & vbCrLf, NoLink)
    End Sub

    <Fact>
    Public Sub DownloadShowsItsProgress()
        Dim Served As String = IO.Path.Combine(UI.Listing("www"), "download.windowsupdate.com", "large.msu")
        ' The file holds 200000 zero bytes, so the progress text has a size to show.
        IO.File.WriteAllBytes(Served, New Byte(199999) {})
        Dim Progress As String = "", Speed As String = ""
        Try
            Download("http://download.windowsupdate.com/large.msu", Sub(Window)
                                                                        Progress = Window.lblProgress.Text
                                                                        Speed = Window.Ratexxx.Text
                                                                    End Sub)
        Finally
            IO.File.Delete(Served)
        End Try
        ' At the end, the progress shows the full size "of" the full size.
        Assert.Equal(MainProgram.FormatFileSize(200000, False) & " of " & MainProgram.FormatFileSize(200000, False), Progress)
        Assert.NotEqual("N/A", Speed)
    End Sub

    <Fact>
    Public Sub CancelStopsARunningDownload()
        ' A server that sends its file slowly, so that the download is still running.
        Dim Slow As New TcpListener(IPAddress.Loopback, 0)
        Slow.Start()
        Dim Sender As New Thread(
            Sub()
                ' Only one connection is accepted, which is the one the download opens through the
                ' proxy.
                Using Client = Slow.AcceptTcpClient(), Stream = Client.GetStream()
                    ' The header promises 1000000 bytes, but at most 100 × 1000 bytes follow over
                    ' about ten seconds. The transfer is still running when Look cancels it.
                    Dim Head = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: 1000000" & vbCrLf & vbCrLf)
                    Stream.Write(Head, 0, Head.Length)
                    Try
                        For i = 1 To 100
                            Stream.Write(New Byte(999) {}, 0, 1000)
                            Thread.Sleep(100)
                        Next
                    Catch ex As IO.IOException
                    End Try
                End Using
            End Sub)
        Sender.IsBackground = True
        Sender.Start()
        Dim Shown As String = "", Target As String = ""
        Dim Saved = WebRequest.DefaultWebProxy
        ' Every host now goes to the slow server, so the host name in the link below does not
        ' matter.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(Slow.LocalEndpoint, IPEndPoint).Port)
        Try
            Download("http://slow.example/file.msu",
                     Sub(Window)
                         Window.Cancel_Button.PerformClick()
                         Shown = Window.Diftime.Text & "|" & Window.cmdDownload.Text & "|" & Window.cmdDownload.Enabled
                         ' Backslashes become slashes so the path also works where "/" is the
                         ' separator.
                         Target = (Window.Download_Dir.Text & "\file.msu").Replace("\", "/")
                     End Sub, Running:=True)
            ' The partial file goes once the transfer sees the cancel.
            Dim Until As Date = Now.AddSeconds(10)
            ' This polls every 50 ms for up to ten seconds.
            While IO.File.Exists(Target & ".part") And Now < Until
                Thread.Sleep(50)
            End While
        Finally
            WebRequest.DefaultWebProxy = Saved
            Slow.Stop()
        End Try
        ' Cancelling leaves the window at "cancelled" with Restart enabled. Below, neither the
        ' file nor its partial file may remain.
        Assert.Equal("cancelled|Restart|True", Shown)
        Assert.False(IO.File.Exists(Target))
        Assert.False(IO.File.Exists(Target & ".part"))
    End Sub

    <Fact>
    Public Sub DownloadNeedsAnExistingFolder()
        Dim States As New List(Of String)
        Download("http://download.windowsupdate.com/missing.msu",
                 Sub(Window)
                     ' The first path does not exist and the temp path does, so each setting of
                     ' Download_Dir is checked in both cases.
                     For Each Path In {"/no/such/folder", IO.Path.GetTempPath()}
                         Window.Download_Dir.Text = Path
                         States.Add(Window.cmdDownload.Enabled & " " & Window.Download_folder_not_found.Visible & " " & (Window.Download_Dir.BackColor = Drawing.Color.Red))
                     Next
                 End Sub)
        ' A missing folder disables the button, shows the warning and turns the field red. An
        ' existing folder undoes all three.
        Assert.Equal({"False True True", "True False False"}, States)
    End Sub

    ''' <summary>
    ''' Two releases of one update for the same browser get their own links and file names.
    ''' </summary>
    <Fact>
    Public Sub ReleasesOfOneUpdateGetTheirOwnFileNames()
        MainProgram.Get_Direct_Links()
        Dim Found As New List(Of String)
        ' The first release's links lie under /2014/10/, the second's under /2014/11/.
        For Each Release As String In {"10.2.1.0", "10.2.1.1"}
            Dim Package As Package
            ' Only the two releases differ in the package.
            Package.KB = 3003057 : Package.Is_IE10_update = True : Package.VersionText = Release
            Package.Platform = "x64" : Package.filename = "IE10-Windows6.1-KB3003057-x64.msu"
            ' The call is evaluated before filename is read, so any change Find_in_Direct_Links
            ' makes to the package shows. Found.Count is 0, then 1, which picks /2014/10/, then
            ' /2014/11/.
            Found.Add(MainProgram.Find_in_Direct_Links(Package, False).Contains("/2014/1" & Found.Count & "/") & " " & Package.filename)
        Next
        ' The second release's file name gets the -r2 suffix.
        Assert.Equal({"True IE10-Windows6.1-KB3003057-x64.msu", "True IE10-Windows6.1-KB3003057-x64-r2.msu"}, Found)
    End Sub

End Class
