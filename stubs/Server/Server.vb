''' <summary>
''' Stand-in for the servers the program talks to, which can't be had here: the HTTPS content
''' servers it names (content.example, media.example, files.example, updates.example, ...) and the
''' mail server smtp.gmail.com:587. Port 443 serves the file stubs/web/&lt;host&gt;/&lt;path&gt; (host from
''' the request's Host header) and answers 404 for anything else. Port 587 receives mail with
''' STARTTLS and AUTH LOGIN/PLAIN and stores each message it is sent as stubs/mail/&lt;time&gt;.eml.
''' Both use stubs/certs/server.pfx, made by stubs/setup.sh. Each request and message is logged in
''' stubs/logs/server.log. Usage: mono stubs/Server/bin/Server.exe [stubs folder]
''' </summary>
Public Module Server
    Private root As String
    Private cert As X509Certificate2
    Private ReadOnly protocols As SslProtocols = SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12
    Private ReadOnly logLock As New Object()

    Public Sub Main(args As String())
        ' The stubs folder is given, or is two levels above bin/ of this program.
        root = Path.GetFullPath(If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..")))
        cert = New X509Certificate2(Path.Combine(root, "certs", "server.pfx"), "", X509KeyStorageFlags.Exportable)
        Directory.CreateDirectory(Path.Combine(root, "logs"))
        Directory.CreateDirectory(Path.Combine(root, "mail"))
        Dim web As TcpListener = Open(443)
        Dim mail As TcpListener = Open(587)
        Log("listening on 443 (web " & Path.Combine(root, "web") & ") and 587 (mail " & Path.Combine(root, "mail") & ")")
        Dim mailThread As New Thread(Sub() Accept(mail, AddressOf ReceiveMail))
        mailThread.IsBackground = True
        mailThread.Start()
        Accept(web, AddressOf ServeFile)
    End Sub

    Private Function Open(port As Integer) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        listener.Start()
        Return listener
    End Function

    ''' <summary>Hands each connection to the handler on a pool thread.</summary>
    Private Sub Accept(listener As TcpListener, handler As Action(Of TcpClient))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub()
                                             Try
                                                 client.ReceiveTimeout = 30000
                                                 handler(client)
                                             Catch ex As Exception
                                                 Log("error: " & ex.Message)
                                             Finally
                                                 client.Close()
                                             End Try
                                         End Sub)
        Loop
    End Sub

    ''' <summary>One HTTPS request: GET or HEAD of a file under web/&lt;host&gt;/, else 404.</summary>
    Private Sub ServeFile(client As TcpClient)
        Using ssl As New SslStream(client.GetStream(), False)
            ssl.AuthenticateAsServer(cert, False, protocols, False)
            Dim reader As New StreamReader(ssl, Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            If requestLine Is Nothing Then Return
            Dim host As String = ""
            Do
                Dim header As String = reader.ReadLine()
                If String.IsNullOrEmpty(header) Then Exit Do
                If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim().Split(":"c)(0).ToLowerInvariant()
            Loop
            Dim parts As String() = requestLine.Split(" "c)
            Dim target As String = If(parts.Length > 1, parts(1), "/")
            If target.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then target = New Uri(target).AbsolutePath
            target = Uri.UnescapeDataString(target.Split("?"c)(0))
            Dim hostDir As String = Path.GetFullPath(Path.Combine(root, "web", host)) & Path.DirectorySeparatorChar
            Dim file As String = Path.GetFullPath(Path.Combine(hostDir, target.TrimStart("/"c)))
            Dim found As Boolean = host <> "" AndAlso file.StartsWith(hostDir) AndAlso IO.File.Exists(file) AndAlso (parts(0) = "GET" OrElse parts(0) = "HEAD")
            Dim body As Byte() = If(found, IO.File.ReadAllBytes(file), Encoding.ASCII.GetBytes("Not Found"))
            Dim head As String = If(found, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                "Content-Type: " & If(found, ContentType(file), "text/plain") & vbCrLf &
                "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            Dim headBytes As Byte() = Encoding.ASCII.GetBytes(head)
            ssl.Write(headBytes, 0, headBytes.Length)
            If parts(0) <> "HEAD" Then ssl.Write(body, 0, body.Length)
            ssl.Flush()
            Log(parts(0) & " https://" & host & target & " " & If(found, "200", "404"))
        End Using
    End Sub

    Private Function ContentType(file As String) As String
        Select Case Path.GetExtension(file).ToLowerInvariant()
            Case ".png" : Return "image/png"
            Case ".jpg", ".jpeg" : Return "image/jpeg"
            Case ".txt" : Return "text/plain; charset=utf-8"
            Case Else : Return "application/octet-stream"
        End Select
    End Function

    ''' <summary>One SMTP session: EHLO, STARTTLS, AUTH, MAIL FROM, RCPT TO, DATA, QUIT.</summary>
    Private Sub ReceiveMail(client As TcpClient)
        Dim stream As Stream = client.GetStream()
        Dim reader As New StreamReader(stream, Encoding.UTF8)
        Dim writer As New StreamWriter(stream, New UTF8Encoding(False)) With {.NewLine = vbCrLf, .AutoFlush = True}
        Dim secure As Boolean = False
        Dim sender As String = ""
        Dim recipients As New List(Of String)
        writer.WriteLine("220 smtp.gmail.com ESMTP ready")
        Do
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then Exit Do
            Dim words As String() = line.Split(" "c)
            Select Case words(0).ToUpperInvariant()
                Case "EHLO", "HELO"
                    writer.WriteLine("250-smtp.gmail.com")
                    writer.WriteLine(If(secure, "250-AUTH LOGIN PLAIN", "250-STARTTLS"))
                    writer.WriteLine("250 8BITMIME")
                Case "STARTTLS"
                    writer.WriteLine("220 2.0.0 Ready to start TLS")
                    Dim ssl As New SslStream(stream, False)
                    ssl.AuthenticateAsServer(cert, False, protocols, False)
                    stream = ssl
                    reader = New StreamReader(ssl, Encoding.UTF8)
                    writer = New StreamWriter(ssl, New UTF8Encoding(False)) With {.NewLine = vbCrLf, .AutoFlush = True}
                    secure = True
                Case "AUTH"
                    Dim user As String
                    If words.Length > 1 AndAlso words(1).ToUpperInvariant() = "LOGIN" Then
                        writer.WriteLine("334 VXNlcm5hbWU6")
                        user = Decode(reader.ReadLine())
                        writer.WriteLine("334 UGFzc3dvcmQ6")
                        ' The password line is read and dropped, so any user name and password
                        ' sign in here, whereas Gmail's server rejects credentials it does not
                        ' accept.
                        reader.ReadLine()
                    Else
                        Dim plain As String
                        If words.Length > 2 Then
                            plain = words(2)
                        Else
                            writer.WriteLine("334 ")
                            plain = reader.ReadLine()
                        End If
                        user = Decode(plain).Split(ChrW(0))(1)
                    End If
                    writer.WriteLine("235 2.7.0 Accepted")
                    Log("mail: signed in as " & user)
                Case "MAIL"
                    ' MAIL is refused only before STARTTLS, so a session that never ran AUTH still
                    ' gets 250 here, whereas Gmail on port 587 answers 530 to a sender that has
                    ' not authenticated.
                    If Not secure Then
                        writer.WriteLine("530 5.7.0 Must issue a STARTTLS command first")
                    Else
                        sender = line.Substring(line.IndexOf(":"c) + 1).Trim()
                        recipients.Clear()
                        writer.WriteLine("250 2.1.0 OK")
                    End If
                Case "RCPT"
                    ' RCPT is taken in any state, even before MAIL or STARTTLS, where a standard
                    ' SMTP server answers 503 for a bad sequence of commands.
                    recipients.Add(line.Substring(line.IndexOf(":"c) + 1).Trim())
                    writer.WriteLine("250 2.1.5 OK")
                ' DATA is accepted with no sender or recipients, unlike a standard SMTP server,
                ' which answers 503 to DATA that comes before an accepted RCPT.
                Case "DATA"
                    writer.WriteLine("354 Go ahead")
                    Dim message As New StringBuilder()
                    Do
                        Dim dataLine As String = reader.ReadLine()
                        If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                        ' A leading dot was doubled by the sender.
                        If dataLine.StartsWith("..") Then dataLine = dataLine.Substring(1)
                        message.Append(dataLine).Append(vbCrLf)
                    Loop
                    Dim name As String = Path.Combine(root, "mail", DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".eml")
                    IO.File.WriteAllText(name, message.ToString())
                    writer.WriteLine("250 2.0.0 OK")
                    Log("mail: from " & sender & " to " & String.Join(", ", recipients) & " stored as " & name)
                Case "RSET", "NOOP"
                    writer.WriteLine("250 2.0.0 OK")
                Case "QUIT"
                    writer.WriteLine("221 2.0.0 Bye")
                    Exit Do
                Case Else
                    writer.WriteLine("502 5.5.1 Unrecognized command")
            End Select
        Loop
    End Sub

    Private Function Decode(text As String) As String
        Return Encoding.UTF8.GetString(Convert.FromBase64String(text.Trim()))
    End Function

    Private Sub Log(text As String)
        SyncLock logLock
            IO.File.AppendAllText(Path.Combine(root, "logs", "server.log"), DateTime.Now.ToString("s") & " " & text & Environment.NewLine)
        End SyncLock
    End Sub
End Module
