' Stand-in for the help web servers that Ethaba and Capybara read their online texts from.
' It listens on 127.0.0.1 only, takes GET requests in absolute form, as a proxy receives them
' (GET http://help.example/capybara/support/Welcome.txt HTTP/1.1), and answers with the file at
' <folder>/<host>/<path>, or 404 when there is none. The programs reach it through http_proxy.
' Usage: mono HelpServer.exe <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module HelpServer

    Sub Main(ByVal args As String())
        Dim root As String = Path.GetFullPath(args(0))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Console.WriteLine("Serving " & root & " on 127.0.0.1:" & args(1))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Task.Run(Sub() Answer(client, root))
        Loop
    End Sub

    Sub Answer(ByVal client As TcpClient, ByVal root As String)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim request() As String = (If(reader.ReadLine(), "")).Split(" "c)
            Do While reader.ReadLine() <> ""
            Loop
            Dim status As String = "404 Not Found"
            Dim body() As Byte = Encoding.UTF8.GetBytes("Not found")
            Dim url As Uri = Nothing
            If request.Length = 3 AndAlso request(0) = "GET" AndAlso Uri.TryCreate(request(1), UriKind.Absolute, url) Then
                Dim file As String = Path.GetFullPath(Path.Combine(root, url.Host, Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c)))
                If file.StartsWith(root & Path.DirectorySeparatorChar) AndAlso IO.File.Exists(file) Then
                    status = "200 OK"
                    body = IO.File.ReadAllBytes(file)
                End If
            End If
            Dim type As String = If(request.Length = 3 AndAlso request(1).EndsWith(".html"), "text/html", "text/plain")
            Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: " & type & "; charset=utf-8" & vbCrLf &
                "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub

End Module
