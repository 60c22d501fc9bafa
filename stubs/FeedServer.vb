' Stand-in for the feed sites and the players export, which can't be reached from here.
' It listens on 127.0.0.1 at the port given as the first argument. The program reaches it through
' http_proxy, so each request line holds the whole URL. A GET is answered with the file that
' index.txt (lines of "URL file") names for that URL, from the folder given as the second argument
' (the feeds folder beside this program when none is given), and any other request with 404.
Module FeedServer

    Sub Main(ByVal args() As String)
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "feeds")
        If args.Length > 1 Then folder = args(1)
        Dim files As New Dictionary(Of String, String)
        For Each line As String In File.ReadAllLines(Path.Combine(folder, "index.txt"))
            Dim parts() As String = line.Split(" "c)
            If parts.Length = 2 Then files(parts(0)) = Path.Combine(folder, parts(1))
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim request As String = reader.ReadLine()
                If request Is Nothing Then Continue Do
                ' The headers that follow are read and left unused.
                Do While reader.ReadLine() <> ""
                Loop

                Dim words() As String = request.Split(" "c)
                Dim status As String = "404 Not Found"
                Dim body() As Byte = {}
                If words(0) = "GET" AndAlso files.ContainsKey(words(1)) Then
                    status = "200 OK"
                    body = File.ReadAllBytes(files(words(1)))
                End If
                Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf &
                    "Content-Type: text/xml" & vbCrLf & "Content-Length: " & body.Length & vbCrLf &
                    "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module
