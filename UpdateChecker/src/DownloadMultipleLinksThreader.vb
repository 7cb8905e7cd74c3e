Imports System.Threading

''' <summary>
''' Runs as a thread start: opens a Download_File window for one link on the UI thread of the
''' form it is given and starts the download there, then waits while it runs (and, with
''' wait_for_close_pressed, until the window is closed).
''' </summary>
Public Class DownloadMultipleLinksThreader
    Private ReadOnly UI As Form

    Public Sub New(ByVal UI As Form)
        Me.UI = UI
        ' The window handle is made here, on the UI thread, so that worker threads can invoke on it.
        Dim Handle As IntPtr = UI.Handle
    End Sub

    Public Sub start_download(ByVal Link As Object)
        Dim Link_to_use As URL_Filepath = CType(Link, URL_Filepath)
        Dim Window As Download_File = Nothing
        Interlocked.Increment(Number_of_Threads_Running)
        Try
            UI.Invoke(Sub()
                          Window = New Download_File
                          Window.URL1.Text = Link_to_use.URL1
                          Window.URL2 = Link_to_use.URL2
                          Window.URL3 = Link_to_use.URL3
                          Window.Download_Dir.Text = Link_to_use.FilePath
                          Window.URL_show.Text = Link_to_use.FileName
                          Window.KBnumber.Text = Link_to_use.InfoText
                          Window.Text = Link_to_use.Name_to_show
                          Window.Thread_number = Link_to_use.thread_number
                          Window.Show()
                          Window.Timer1.Start()
                          AddHandler Window.FormClosed, Sub()
                                                            Window.Timer1.Stop()
                                                            ' Closed by its search link: the search for the file opens.
                                                            If Window.Diftime.Text = "search" Then Process.Start(BritenixSearchUrl & Link_to_use.FileName)
                                                        End Sub
                          Window.cmdDownload_Direct()
                      End Sub)
            Do
                Thread.Sleep(100)
            Loop Until CBool(UI.Invoke(Function() Window.IsDisposed OrElse
                                           (Not Link_to_use.wait_for_close_pressed AndAlso Window.Cancel_Button.Text = "Close")))
        Finally
            Interlocked.Decrement(Number_of_Threads_Running)
        End Try
    End Sub
End Class
