Imports System.Net
Imports Xunit
Imports UpdateChecker

''' <summary>
''' The version check at the start, against the stand-in web server's version file.
''' </summary>
Public Class VersionCheckTests

    Public Sub New()
        UI.Ready()
        OutputTests.Serve_once()
    End Sub

    ''' <summary>
    ''' Starts the program with the given version file, gives Offer as the answer to a download
    ''' offer and returns the windows shown, the address of a download and the text of the three
    ''' links.
    ''' </summary>
    Private Shared Function Check(ByVal Version As String, Optional ByVal Offer As String = "No") As List(Of String)
        ' The version file's text is replaced for one run and written back in the Finally, so
        ' later runs read the original.
        Dim File As String = UI.Listing("www/updates.example/version/BRITENIX_W7.txt")
        Dim Original As String = IO.File.ReadAllText(File)
        Dim Shown As New List(Of String)
        IO.File.WriteAllText(File, Version)
        ' The link text is reset first, so the three links read at the end show only what this run
        ' set; the no-server test expects this same text back.
        MainProgram.Version_Check_text = "check for new version"
        Try
            MainProgram.FoundationTypeInp = 0
            UI.Run(Sub() MainProgram.Main({UI.Listing("client_x64.txt")}),
                   Function(Window)
                       ' Here the window's caption is recorded, not its Name.
                       Shown.Add(Window.Text)
                       If TypeOf Window Is ProgramStart Then
                           DirectCast(Window, ProgramStart).YES_Button.PerformClick()
                       ElseIf TypeOf Window Is Get_Check_Options1 Then
                           ' While a download window is open, False puts off Check Options until a
                           ' later tick, so the download is answered first.
                           If Application.OpenForms.OfType(Of Download_File)().Any() Then Return False
                           DirectCast(Window, Get_Check_Options1).CANCEL_Button.PerformClick()
                       ElseIf TypeOf Window Is DisplayError Then
                           Shown.Add(DirectCast(Window, DisplayError).Testlauf.Text)
                           Window.Close()
                       ElseIf TypeOf Window Is Download_File Then
                           Dim Download = DirectCast(Window, Download_File)
                           ' The download window is read only once its button says "Close"; until
                           ' then False has it asked again.
                           If Download.Cancel_Button.Text <> "Close" Then Return False
                           Shown.Add(Download.URL1.Text)
                           Download.Cancel_Button.PerformClick()
                       Else
                           ' Any other window is answered with the button whose text, without the
                           ' & accelerator mark, is Offer or OK; First throws if there is none.
                           Window.Controls.OfType(Of Button)().First(Function(Answer) {Offer, "OK"}.Contains(Answer.Text.Replace("&", ""))).PerformClick()
                       End If
                       Return True
                   End Function)
        Finally
            IO.File.WriteAllText(File, Original)
        End Try
        ' The links of the three forms are read after the windows have closed and are joined with
        ' "|".
        Shown.Add(MainProgram.getop1.Update_Link.Text & "|" & MainProgram.getop2.Update_Link.Text & "|" & MainProgram.getout.Update_Link.Text)
        Return Shown
    End Function

    <Fact>
    Public Sub SameVersionIsUpToDate()
        Assert.Equal({"Security Advice", "Check Options", "version is up-to-date|version is up-to-date|version is up-to-date"}, Check("1.0.0.0"))
    End Sub

    <Fact>
    Public Sub OtherVersionsAreReported()
        ' Index 2 is the getout form's link.
        Assert.Equal("version is pre-release", Check("0.9.1.0").Last().Split("|"c)(2))
        Dim Newer = Check("1.2.0.0")
        ' The offer window appears between the advice and Check Options; "No" turns it down.
        Assert.Equal({"Security Advice", "New BRITENIX for Win7 version", "Check Options", "new version available|new version available|new version available"}, Newer)
        ' An accepted offer fetches the new version over https.
        Assert.Contains("https://updates.example/download/BRITENIX W7 UpdateChecker-Beta-v.1.2.0.0.zip", Check("1.2.0.0", "Yes"))
        ' A newer version already downloaded into the current folder is not offered again.
        Dim Downloaded As String = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "BRITENIX W7 v.1.2.0.0.zip")
        ' An empty file with the expected name is enough to count as already downloaded.
        IO.File.WriteAllText(Downloaded, "")
        Try
            Assert.Equal({"Security Advice", "UpdateChecker", "Check Options", "new version available|new version available|new version available"}, Check("1.2.0.0"))
        Finally
            IO.File.Delete(Downloaded)
        End Try
        ' Text after the version number brings up two extra message windows, yet the version still
        ' counts as up-to-date.
        Assert.Equal({"Security Advice", "Info Message", "INFO", "Check Options", "version is up-to-date|version is up-to-date|version is up-to-date"}, Check("1.0.0.0 m"))
    End Sub

    <Fact>
    Public Sub NoServerLeavesTheCheckUndone()
        Dim Saved = WebRequest.DefaultWebProxy
        ' Every default web request goes through a proxy that cannot be reached, so the version
        ' check fails.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
        Try
            ' After the failed check, the links keep the text that Check set before the run.
            Assert.Equal("check for new version|check for new version|check for new version", Check("1.0.0.0").Last())
        Finally
            ' The saved proxy is restored so later tests reach the server again.
            WebRequest.DefaultWebProxy = Saved
        End Try
    End Sub

End Class
