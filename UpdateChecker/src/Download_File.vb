' A download dialog that lets the user pick a target folder, starts a FileDownloader for URL1
' together with URL2, URL3 and the Thread_number slot, and mirrors the downloader's events in the
' progress bar, rate, remaining-time and error labels. The size event must come before progress
' events because it sets FileSize and the start time that rate and remaining time depend on. Each
' handler writes this form's rate and remaining time into the Download_Rates_of_Threads and
' Download_Ticks_Remaining arrays at index Thread_number. Timer1 polls cancel_all_downloads and
' show_download_details to close, show or hide the window.
Imports System.Threading

Public Class Download_File
    ''' <summary>
    ''' Set by FileDownloadSizeObtained and used as the zero point for the average download rate.
    ''' </summary>
    Dim DownloadStartTime As DateTime
    ''' <summary>
    ''' Total size reported by the downloader; zero or less means unknown, which suppresses the "of"
    ''' text, the progress bar and the remaining-time estimate.
    ''' </summary>
    Dim FileSize As Long
    ''' <summary>
    ''' Index into the rate and remaining-time arrays; a value of 0 is still used as an index but is
    ''' not shown in the Thread label.
    ''' </summary>
    Public Thread_number As Integer
    Public URL2 As String = ""
    Public URL3 As String = ""

    Private WithEvents _Downloader As FileDownloader


    Private Sub Browse_Browse_Download_Dir_Click(sender As Object, e As EventArgs) Handles Browse_Download_Dir.Click
        Dim folderDialog As New System.Windows.Forms.FolderBrowserDialog
        Dim oldrepopath As String

        '**** Open the dialog box so that the user can select the download folder
        With folderDialog
            .ShowNewFolderButton = True
            If My.Computer.FileSystem.DirectoryExists(Download_Dir.Text) Then
                .SelectedPath = Download_Dir.Text
            End If
            .Description = "Select the download/repository folder"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                If folderDialog.SelectedPath <> "" Then
                    ' Clearing first makes TextChanged fire even if the same folder is chosen
                    ' again.
                    Download_Dir.Text = ""
                    Download_Dir.Text = folderDialog.SelectedPath
                End If
            End If
        End With

        ' force Download_Dir.TextChanged
        oldrepopath = Download_Dir.Text
        Download_Dir.Text = ""
        Download_Dir.Text = oldrepopath

    End Sub

    Private Sub Download_Dir_TextChanged(sender As Object, e As EventArgs) Handles Download_Dir.TextChanged
        ' Static keeps the control's original color across calls; it starts as Color.Empty, so the
        ' first call captures it and later red states can be undone.
        Static BackColor_old As Color

        If BackColor_old = Nothing Then
            BackColor_old = Download_Dir.BackColor
        End If

        If My.Computer.FileSystem.DirectoryExists(Download_Dir.Text) = False Then
            Download_Dir.BackColor = Color.Red
            cmdDownload.Enabled = False
            Download_folder_not_found.Visible = True
        Else
            Download_Dir.BackColor = BackColor_old
            Download_folder_not_found.Visible = False
            ' An existing folder alone is not enough: a download also needs a URL in URL1.
            cmdDownload.Enabled = URL1.Text <> ""
        End If

    End Sub

    Private Sub cmdDownload_Click(sender As Object, e As EventArgs) Handles cmdDownload.Click
        PictureBox1.Image = My.Resources.BRITENIX_104x115_fest
        DialogResult = Windows.Forms.DialogResult.OK
        ErrorMSG.Text = String.Empty
        cmdDownload_Direct()
    End Sub
    Sub cmdDownload_Direct()
        Try
            If My.Computer.FileSystem.DirectoryExists(Download_Dir.Text) And URL1.Text <> "" Then
                Cancel_Button.Text = "Cancel"
                cmdDownload.Enabled = False
                Browse_Download_Dir.Enabled = False
                Download_Dir.Enabled = False
                If Thread_number > 0 Then
                    Thread.Text = Thread_number
                End If

                _Downloader = New FileDownloader
                ' Trailing backslashes are trimmed, so the downloader receives the folder path
                ' without a final separator.
                _Downloader.DownloadFileWithProgress(URL1.Text, URL2, URL3, Download_Dir.Text.TrimEnd("\"c), Thread_number, URL_show.Text)

            End If
        Catch ex1 As ThreadAbortException
        Catch ex As Exception
            MessageBox.Show("Error: cmdDownload_Direct" + vbCrLf + ex.Message + vbCrLf + vbCrLf + "Download of <" + URL1.Text + ">failed!")
            cmdDownload.Enabled = True
        Finally
            ' Finally also runs on success, so the slot's rate is zero when this method returns
            ' until a progress event writes it again.
            Download_Rates_of_Threads(Thread_number) = 0
        End Try
    End Sub

    Private Sub Download_File_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub _Downloader_FileDownloadSizeObtained(ByVal iFileSize As Long, ByVal URL_num As Integer) Handles _Downloader.FileDownloadSizeObtained
        ProgBar.Value = 0
        ' A range of 1000 gives the bar tenth-of-a-percent steps.
        ProgBar.Maximum = 1000

        FileSize = iFileSize
        DownloadStartTime = Now
    End Sub

    Private Sub _Downloader_AmountDownloadedChanged(ByVal iNewProgress As Long) Handles _Downloader.AmountDownloadedChanged
        ' Average rate is bytes so far divided by elapsed seconds, with a 0.001 s floor against
        ' division by zero; 5,000,000 bytes after 2.5 s gives 2,000,000 bytes/s.
        Dim Rate As Long = CLng(iNewProgress / Math.Max(0.001, (Now - DownloadStartTime).TotalSeconds))
        lblProgress.Text = FormatFileSize(iNewProgress, False) & If(FileSize > 0, " of " & FormatFileSize(FileSize, False), "")
        Ratexxx.Text = FormatFileSize(Rate, False) & "/s"
        Download_Rates_of_Threads(Thread_number) = Rate
        ' Rate > 0 guards the division in the remaining-time line.
        If FileSize > 0 And Rate > 0 Then
            ' Integer division maps bytes to the 0–1000 range: 250 of 1000 bytes gives 250.
            ProgBar.Value = CInt(iNewProgress * 1000 \ FileSize)
            ' Remaining bytes over the average rate: (1000 − 250) / 50 bytes/s gives 15 s, shown
            ' as 00:00:15.
            Download_Ticks_Remaining(Thread_number) = TimeSpan.FromSeconds((FileSize - iNewProgress) / Rate)
            Diftime.Text = Download_Ticks_Remaining(Thread_number).ToString("hh\:mm\:ss")
        End If
    End Sub

    Private Sub _Downloader_FileDownloadCompletes() Handles _Downloader.FileDownloadCompletes
        ' A zero span marks this slot as finished in Download_Ticks_Remaining.
        Dim time_remaining As TimeSpan = New TimeSpan(0)

        ProgBar.Value = ProgBar.Maximum
        Me.Text = "100% download complete"
        Diftime.Text = "complete"
        Cancel_Button.Text = "Close"

        Download_Rates_of_Threads(Thread_number) = 0
        Download_Ticks_Remaining(Thread_number) = time_remaining


    End Sub

    Private Sub _Downloader_FileDownloadFailed(ByVal ex As Exception, ByVal errorMessage As String) Handles _Downloader.FileDownloadFailed


        ' An exception's message replaces the message passed with the event.
        If Not IsNothing(ex) Then
            errorMessage = ex.Message
        End If
        ErrorMSG.Text = "Download error: " + vbCrLf + errorMessage + vbCrLf

        ' A "no download link" message leaves the download button disabled; any other error allows
        ' a restart and offers the search link.
        If errorMessage.Contains("no download link") = False Then
            cmdDownload.Enabled = True
            ErrorMSG.Text += "Try again"
        Else
            cmdDownload.Enabled = False
        End If
        Me.Text = "Failed Download"
        cmdDownload.Text = "Restart"
        Cancel_Button.Text = "Close"
        Diftime.Text = "failed"
        PictureBox1.Image = My.Resources.BRITENIX_104x115_ani
        Download_Rates_of_Threads(Thread_number) = 0

        Search_Link.Enabled = True
        Search_Link.Visible = True

    End Sub

    Private Sub _Downloader_ALLFileDownloadsCanceld() Handles _Downloader.ALLFileDownloadsCancelled
        ErrorMSG.Text = "All downloads aborted "
        Me.Text = "Aborted Download"
        cmdDownload.Enabled = False
        cmdDownload.Text = "Cancel"
        Cancel_Button.Text = "Close"
        Diftime.Text = "aborted"
        Download_Rates_of_Threads(Thread_number) = 0
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        PictureBox1.Image = My.Resources.BRITENIX_104x115_ani
        ' The button caption doubles as state: "Close" means the download has ended, any other
        ' caption means a running download is to be cancelled.
        If Cancel_Button.Text = "Close" Then
            Diftime.Text = ""
            Me.Close()
        Else
            If Not (_Downloader Is Nothing) Then
                ' Only a flag is set here; the form itself is switched to the cancelled state
                ' right away.
                _Downloader.CancelDownload = True
            End If
            Me.Text = "Cancelled Download"
            Diftime.Text = "cancelled"
            Cancel_Button.Text = "Close"
            cmdDownload.Enabled = True
            cmdDownload.Text = "Restart"
            Download_Rates_of_Threads(Thread_number) = 0
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Application.DoEvents()
        ' A click on Close, handled just now, has closed and disposed this window.
        If IsDisposed Then Exit Sub
        ' A value of 1 in the flag closes this window, whatever its own download state.
        If Equals(cancel_all_downloads, 1) Then
            cmdDownload.Enabled = False
            Diftime.Text = "aborted"
            Download_Rates_of_Threads(Thread_number) = 0

            Timer1.Stop()
            Me.Close()
        Else
            Dim Anzeige As Boolean
            SyncLock show_download_details
                Anzeige = (show_download_details = "TRUE")
            End SyncLock
            ' A hidden window is shown whenever details are switched on.
            If Anzeige And Not Me.Visible Then
                Me.Visible = True

                ' ein evtl. fehlerhaftler thread wird aufgerichtet gezeigt
            ElseIf Me.Visible <> Anzeige AndAlso Cancel_Button.Text <> "Close" Then
                ' Restored from minimized before its visibility is changed; windows whose caption
                ' is already "Close" (finished, failed or cancelled) are never hidden this way.
                Me.WindowState = FormWindowState.Normal
                Me.Visible = Anzeige
            End If


        End If

    End Sub

    Private Sub Search_Link_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Search_Link.LinkClicked
        ' "search" is left in Diftime as the window closes, unlike the empty text that a click on
        ' Close leaves.
        Me.Diftime.Text = "search"
        Me.Close()
    End Sub
End Class
