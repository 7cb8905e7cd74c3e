' Stand-in for the web servers the program downloads from (Microsoft's download servers and the
' tool's own site), which cannot be reached here. It listens on 127.0.0.1 at the port it is given
' and serves the files of a folder by the host and path of each request, <folder>/<host>/<path>,
' with 404 where there is none. Used as the HTTP proxy (http_proxy=http://127.0.0.1:<port>), it
' answers the program's fixed addresses unchanged.
'
'     mono WebServer.exe <port> <folder>
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module WebServer

    Sub Main(ByVal args() As String)
        Dim Listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        Listener.Start()
        Console.WriteLine("serving " & args(1) & " on 127.0.0.1:" & args(0))
        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Dim Worker As New Thread(Sub() Answer(Client, args(1)))
            Worker.IsBackground = True
            Worker.Start()
        Loop
    End Sub

    ''' <summary>
    ''' Answers one request: the target is an absolute address (as sent to a proxy) or a path with
    ''' a Host header.
    ''' </summary>
    Private Sub Answer(ByVal Client As TcpClient, ByVal Folder As String)
        Using Stream As NetworkStream = Client.GetStream()
            Dim Reader As New IO.StreamReader(Stream)
            Dim Request() As String = Reader.ReadLine().Split(" "c)
            Dim Host As String = ""
            Dim Line As String = Reader.ReadLine()
            Do While Not String.IsNullOrEmpty(Line)
                If Line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then Host = Line.Substring(5).Trim()
                Line = Reader.ReadLine()
            Loop
            ' A tunnel for an https address (CONNECT host:443) is not served: it gets the 404.
            Dim Target As New Uri(If(Request(0) = "CONNECT", "http://" & Request(1),
                                     If(Request(1).StartsWith("http://"), Request(1), "http://" & Host & Request(1))))
            Dim File As String = IO.Path.Combine(Folder, Target.Host, Uri.UnescapeDataString(Target.AbsolutePath).TrimStart("/"c))
            Dim Body() As Byte = If(IO.File.Exists(File), IO.File.ReadAllBytes(File), Text.Encoding.ASCII.GetBytes("not found"))
            Dim Status As String = If(IO.File.Exists(File), "200 OK", "404 Not Found")
            Console.WriteLine(Status & " " & Target.ToString())
            Dim Head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Length: " & Body.Length & vbCrLf &
                                                           "Content-Type: application/octet-stream" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            Stream.Write(Head, 0, Head.Length)
            If Request(0) <> "HEAD" Then Stream.Write(Body, 0, Body.Length)
            Client.Close()
        End Using
    End Sub

End Module
