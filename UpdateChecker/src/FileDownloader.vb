Imports System.Net
Imports System.Threading

''' <summary>
''' Downloads one file over HTTP on a worker thread, from URL1, else URL2, else URL3, and raises
''' its events on the thread that started it, so a window can handle them.
''' </summary>
Public Class FileDownloader
    Public Event FileDownloadSizeObtained(ByVal iFileSize As Long, ByVal URL_num As Integer)
    Public Event AmountDownloadedChanged(ByVal iNewProgress As Long)
    Public Event FileDownloadCompletes()
    Public Event FileDownloadFailed(ByVal ex As Exception, ByVal errorMessage As String)
    Public Event ALLFileDownloadsCancelled()

    ''' <summary>
    ''' Set to True to stop the running download; the partial file is deleted.
    ''' </summary>
    Public CancelDownload As Boolean = False

    Private Starter As SynchronizationContext

    Public Sub DownloadFileWithProgress(ByVal URL1 As String, ByVal URL2 As String, ByVal URL3 As String, ByVal Folder As String, ByVal Thread_number As Integer, ByVal Name As String)
        Starter = If(SynchronizationContext.Current, New SynchronizationContext())
        Dim Worker As New Thread(Sub() Download({URL1, URL2, URL3}, Folder & "\" & Name))
        Worker.IsBackground = True
        Worker.Start()
    End Sub

    Private Sub Download(ByVal URLs() As String, ByVal Target As String)
        Dim LastError As Exception = Nothing
        For URL_num = 1 To URLs.Length
            Dim URL As String = URLs(URL_num - 1)
            If String.IsNullOrEmpty(URL) OrElse URL = no_download_link Then Continue For
            Try
                Dim request As HttpWebRequest = WebRequest.Create(URL)
                Using response As WebResponse = request.GetResponse(), source = response.GetResponseStream()
                    Dim Size As Long = response.ContentLength
                    Report(Sub() RaiseEvent FileDownloadSizeObtained(Size, URL_num))
                    If Not Copy(source, Target & ".part") Then Return
                End Using
                If IO.File.Exists(Target) Then IO.File.Delete(Target)
                IO.File.Move(Target & ".part", Target)
                Report(Sub() RaiseEvent FileDownloadCompletes())
                Return
            Catch ex As Exception
                LastError = ex
            End Try
        Next
        ' With no address tried, the message names the missing link.
        Report(Sub() RaiseEvent FileDownloadFailed(LastError, no_download_link))
    End Sub

    ''' <summary>
    ''' Writes the stream to the file and raises the amount received, four times a second and at
    ''' the end; False when the download was cancelled, which deletes the file.
    ''' </summary>
    Private Function Copy(ByVal source As IO.Stream, ByVal File As String) As Boolean
        Dim Buffer(65535) As Byte
        Dim Reported As DateTime = Now
        Dim Total As Long = 0
        Using Target As New IO.FileStream(File, IO.FileMode.Create)
            Do
                If cancel_all_downloads = 1 Then Report(Sub() RaiseEvent ALLFileDownloadsCancelled())
                If CancelDownload Or cancel_all_downloads = 1 Then Exit Do
                Dim Count As Integer = source.Read(Buffer, 0, Buffer.Length)
                Dim Amount As Long = Total + Count
                If Count = 0 Or (Now - Reported).TotalMilliseconds >= 250 Then
                    Report(Sub() RaiseEvent AmountDownloadedChanged(Amount))
                    Reported = Now
                End If
                If Count = 0 Then Return True
                Target.Write(Buffer, 0, Count)
                Total += Count
            Loop
        End Using
        IO.File.Delete(File)
        Return False
    End Function

    Private Sub Report(ByVal Raise As Action)
        Starter.Post(Sub(state) Raise(), Nothing)
    End Sub
End Class
