' Stand-in for the maker's site www.mindtrain.example, not the site itself. It listens on
' 127.0.0.1 at the port given first on its command line and is reached as an HTTP proxy
' (http_proxy=http://127.0.0.1:PORT), so the program's own URLs stay as they are.
'   /shengji.txt   the version text given second on the command line
'   /denglu.aspx   the licence server: it always refuses (0), whatever is sent
'   anything else  404
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module SiteStub
    Public Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Dim stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                ' A proxy request names the whole URL: GET http://www.mindtrain.example/shengji.txt HTTP/1.1
                Dim requestLine As String = reader.ReadLine()
                Do While reader.ReadLine() <> ""
                Loop
                Dim path As String = New Uri(New Uri("http://www.mindtrain.example/"), requestLine.Split(" "c)(1)).AbsolutePath
                Dim status As String = "200 OK"
                Dim body As String = ""
                If path = "/shengji.txt" Then
                    body = args(1)
                ElseIf path = "/denglu.aspx" Then
                    body = "0"
                Else
                    status = "404 Not Found"
                End If
                Dim bytes() As Byte = Encoding.UTF8.GetBytes(body)
                Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(bytes, 0, bytes.Length)
            End Using
        Loop
    End Sub
End Module
