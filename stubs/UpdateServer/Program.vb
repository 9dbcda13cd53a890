' Stand-in for the two servers that Media Player X asks, which do not exist here: the update server
' (version.txt, Notifications.txt) and the notices server (NotificationsList.txt). It listens on a
' loopback port, 8765 unless another is given, and answers a GET with the file of the folder www/
' (in the current directory) that the last segment of the request's path names, or 404 where there
' is none. The program reaches it through http_proxy=http://127.0.0.1:8765, so the request line
' holds the full URL.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program
    Sub Main(ByVal args As String())
        Dim Port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8765)
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("Serving " & Path.GetFullPath("www") & " on 127.0.0.1:" & Port)
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Dim Stream As NetworkStream = Client.GetStream()
                Dim Reader As New StreamReader(Stream, Encoding.ASCII)
                Dim Target As String = Reader.ReadLine().Split(" "c)(1)
                Do While Reader.ReadLine() <> ""
                Loop
                Dim File As String = Path.Combine("www", Target.Substring(Target.LastIndexOf("/"c) + 1))
                Dim Status As String = "200 OK"
                Dim Body As Byte() = {}
                If IO.File.Exists(File) Then
                    Body = IO.File.ReadAllBytes(File)
                Else
                    Status = "404 Not Found"
                End If
                Dim Head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                Stream.Write(Head, 0, Head.Length)
                Stream.Write(Body, 0, Body.Length)
            End Using
        Loop
    End Sub
End Module
