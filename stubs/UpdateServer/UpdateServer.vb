' Stand-in for the update server (updates.example) that Web_update asks for the latest version,
' and which this machine can't reach. It listens on 127.0.0.1 as the HTTP proxy that the
' http_proxy setting names, and answers each request with the file under its folder that the path
' of the requested URL names (404 where there is none).
' Usage: UpdateServer.exe PORT FOLDER
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module UpdateServer

    Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                ' A proxy's request line names the whole URL: GET http://host/path HTTP/1.1
                Dim url = New Uri(reader.ReadLine().Split(" "c)(1))
                Do Until reader.ReadLine() = ""
                Loop

                Dim file = Path.Combine(args(1), url.AbsolutePath.TrimStart("/"c))
                Dim status = "200 OK", body As Byte() = {}
                If IO.File.Exists(file) Then
                    body = IO.File.ReadAllBytes(file)
                Else
                    status = "404 Not Found"
                End If
                Dim head = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module
