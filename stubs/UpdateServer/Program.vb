' Stand-in for the update server at www.updates.example, which cannot be had here. It listens on
' 127.0.0.1 at the port it is given and answers a GET for /bin/version.txt with the contents of the
' version file it is given, read anew for every request; anything else gets 404. VelbeNo reaches it
' as its HTTP proxy (http_proxy=http://127.0.0.1:PORT), so a request line names the whole URL.
'
' Usage: mono UpdateServer.exe PORT VERSION-FILE
Module Program

    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim requestLine As String = reader.ReadLine()
                Do While reader.ReadLine() <> ""
                Loop
                If requestLine IsNot Nothing Then Answer(stream, requestLine, args(1))
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' The request line's target may be a path or, through a proxy, a whole URL: only its path counts.
    ''' </summary>
    Private Sub Answer(stream As Stream, requestLine As String, versionFile As String)
        Dim parts As String() = requestLine.Split(" "c)
        Dim path As String = New Uri(New Uri("http://localhost"), parts(1)).AbsolutePath
        Dim status As String = "404 Not Found"
        Dim body As Byte() = Encoding.ASCII.GetBytes("Not found")
        If parts(0) = "GET" AndAlso path = "/bin/version.txt" Then
            status = "200 OK"
            body = File.ReadAllBytes(versionFile)
        End If
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/plain" & vbCrLf &
                                                     "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
