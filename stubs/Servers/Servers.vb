' Stand-ins for the servers the program talks to, all on 127.0.0.1:
' - the web hosts it reads (the bank's daily feed and archive, the update host): an HTTP proxy
'   that answers GET http://<host>/<path> with the file <web folder>/<host>/<path>, else 404;
' - the mail server that "tell a friend" sends through: an SMTP server on port 25 that takes every
'   message and writes it, as received, to <mail folder>/<n>.eml.
' Use: Servers.exe <web folder> <proxy port> <mail folder>
Module Servers

    Sub Main(ByVal args() As String)
        Dim web As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        Dim mail As New TcpListener(IPAddress.Loopback, 25)
        web.Start()
        mail.Start()
        Dim smtp As New Thread(Sub() Serve(mail, Sub(client) ReceiveMail(client, args(2))))
        smtp.Start()
        Serve(web, Sub(client) AnswerWeb(client, args(0)))
    End Sub

    Private Sub Serve(ByVal listener As TcpListener, ByVal handler As Action(Of TcpClient))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    handler(client)
                Catch ex As Exception
                End Try
            End Using
        Loop
    End Sub

    Private Sub AnswerWeb(ByVal client As TcpClient, ByVal folder As String)
        Dim stream As NetworkStream = client.GetStream()
        Dim reader As New StreamReader(stream)
        Dim url As New Uri(reader.ReadLine().Split(" "c)(1))
        Do While reader.ReadLine() <> String.Empty
        Loop
        Dim file As String = Path.Combine(folder, url.Host, url.AbsolutePath.TrimStart("/"c))
        Dim found As Boolean = IO.File.Exists(file)
        Dim body() As Byte = If(found, IO.File.ReadAllBytes(file), New Byte() {})
        Dim status As String = If(found, "200 OK", "404 Not Found")
        Dim head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

    Private Sub ReceiveMail(ByVal client As TcpClient, ByVal folder As String)
        Dim reader As New StreamReader(client.GetStream())
        Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
        writer.WriteLine("220 localhost")
        Do
            Dim command As String = reader.ReadLine()
            If command Is Nothing Then Exit Do
            Select Case command.Split(" "c)(0).ToUpperInvariant()
                Case "DATA"
                    writer.WriteLine("354 end with <CRLF>.<CRLF>")
                    Dim message As New Text.StringBuilder()
                    Dim line As String = reader.ReadLine()
                    Do Until line = "."
                        message.AppendLine(If(line.StartsWith(".."), line.Substring(1), line))
                        line = reader.ReadLine()
                    Loop
                    IO.File.WriteAllText(Path.Combine(folder, Directory.GetFiles(folder).Length + 1 & ".eml"), message.ToString())
                    writer.WriteLine("250 queued")
                Case "QUIT"
                    writer.WriteLine("221 bye")
                    Exit Do
                Case Else
                    writer.WriteLine("250 OK")
            End Select
        Loop
    End Sub

End Module
