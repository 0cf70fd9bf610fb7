' Stand-in SMTP server for trying the Invite tab on this machine; it is not a mail server and
' delivers nothing. It listens on 127.0.0.1, offers STARTTLS with the self-signed localhost
' certificate beside it (localhost.pem, localhost.pfx), accepts AUTH LOGIN only for the user name
' and password it was started with, and stores each message it takes as a .eml file in its folder.
'
' Usage: mono SmtpStub.exe [port [folder [user password]]]
' Defaults: port 587, folder "mail", and the user name and password that the Invite code sends by
' default (its settings SmtpUser and SmtpPassword).

Public Class SmtpStub

    Private ReadOnly listener As TcpListener
    Private ReadOnly mailFolder As String
    Private ReadOnly user As String
    Private ReadOnly password As String

    Public ReadOnly Property Certificate As X509Certificate2

    Public Sub New(ByVal port As Integer, ByVal folder As String, ByVal user As String, ByVal password As String)
        listener = New TcpListener(IPAddress.Loopback, port)
        mailFolder = Path.GetFullPath(folder)
        Me.user = user
        Me.password = password
        Certificate = New X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "localhost.pfx"), "")
    End Sub

    Public ReadOnly Property Folder As String
        Get
            Return mailFolder
        End Get
    End Property

    Public Sub Start()
        Directory.CreateDirectory(mailFolder)
        listener.Start()
        Dim acceptor As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                session.Start()
            Loop
        Catch ex As SocketException
            ' Stop closed the listener.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim writer As New StreamWriter(stream, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                Dim secure As Boolean = False
                Dim authenticated As Boolean = False
                Dim sender As String = Nothing
                Dim recipients As New List(Of String)
                writer.WriteLine("220 localhost SmtpStub ready")
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim words As String() = line.Split(" "c)
                    Select Case words(0).ToUpperInvariant()
                        Case "EHLO"
                            writer.WriteLine("250-localhost")
                            If Not secure Then writer.WriteLine("250-STARTTLS")
                            writer.WriteLine("250 AUTH LOGIN")
                        Case "STARTTLS"
                            writer.WriteLine("220 Ready to start TLS")
                            Dim tls As New SslStream(stream)
                            tls.AuthenticateAsServer(Certificate, False, SslProtocols.Tls, False)
                            stream = tls
                            reader = New StreamReader(stream, Encoding.ASCII)
                            writer = New StreamWriter(stream, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                            secure = True
                            authenticated = False
                            sender = Nothing
                            recipients.Clear()
                        Case "AUTH"
                            If words.Length < 2 OrElse words(1).ToUpperInvariant() <> "LOGIN" Then
                                writer.WriteLine("504 5.5.4 Only AUTH LOGIN is offered")
                                Continue Do
                            End If
                            Dim name As String
                            If words.Length > 2 Then
                                name = words(2)
                            Else
                                writer.WriteLine("334 " & Convert.ToBase64String(Encoding.ASCII.GetBytes("Username:")))
                                name = reader.ReadLine()
                            End If
                            writer.WriteLine("334 " & Convert.ToBase64String(Encoding.ASCII.GetBytes("Password:")))
                            Dim secret As String = reader.ReadLine()
                            ' In SMTP AUTH, a client reply of a lone asterisk cancels the exchange
                            ' and gets 501, but in this stub it fails base64 decoding, Decode
                            ' gives Nothing, and the reply is 535, as for a wrong password.
                            authenticated = Decode(name) = user AndAlso Decode(secret) = password
                            writer.WriteLine(If(authenticated, "235 2.7.0 Authentication successful", "535 5.7.8 Authentication credentials invalid"))
                        Case "MAIL"
                            If Not authenticated Then
                                writer.WriteLine("530 5.7.0 Authentication required")
                                Continue Do
                            End If
                            sender = AddressIn(line)
                            recipients.Clear()
                            writer.WriteLine("250 OK")
                        Case "RCPT"
                            If sender Is Nothing Then
                                writer.WriteLine("503 5.5.1 MAIL first")
                                Continue Do
                            End If
                            recipients.Add(AddressIn(line))
                            writer.WriteLine("250 OK")
                        Case "DATA"
                            If recipients.Count = 0 Then
                                writer.WriteLine("503 5.5.1 RCPT first")
                                Continue Do
                            End If
                            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                            Dim message As New StringBuilder()
                            Do
                                Dim dataLine As String = reader.ReadLine()
                                If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                                If dataLine.StartsWith(".") Then dataLine = dataLine.Substring(1)
                                message.Append(dataLine).Append(vbCrLf)
                            Loop
                            Store(sender, recipients, message.ToString())
                            sender = Nothing
                            recipients.Clear()
                            writer.WriteLine("250 OK stored")
                        Case "QUIT"
                            writer.WriteLine("221 Bye")
                            Exit Do
                        Case Else
                            ' SMTP servers must accept HELO, RSET, NOOP and VRFY, but this stub
                            ' answers them with 502, so a client must open with EHLO and cannot
                            ' reset a transaction.
                            writer.WriteLine("502 5.5.2 Command not recognized")
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("SmtpStub: session ended: " & ex.Message)
        End Try
    End Sub

    Private Shared Function Decode(ByVal text As String) As String
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(If(text, "")))
        Catch ex As FormatException
            Return Nothing
        End Try
    End Function

    Private Shared Function AddressIn(ByVal command As String) As String
        Dim start As Integer = command.IndexOf("<"c)
        Dim finish As Integer = command.IndexOf(">"c, start + 1)
        If start < 0 OrElse finish < 0 Then Return command.Substring(command.IndexOf(":"c) + 1).Trim()
        Return command.Substring(start + 1, finish - start - 1)
    End Function

    Private Sub Store(ByVal sender As String, ByVal recipients As List(Of String), ByVal message As String)
        File.WriteAllText(Path.Combine(mailFolder, DateTime.Now.ToString("yyyyMMdd-HHmmss-") & Guid.NewGuid().ToString("N") & ".eml"), message)
        Dim subject As String = ""
        For Each header As String In message.Split({vbCrLf}, StringSplitOptions.None)
            If header = "" Then Exit For
            If header.StartsWith("Subject:", StringComparison.OrdinalIgnoreCase) Then subject = header.Substring(8).Trim()
        Next
        Console.WriteLine("{0} -> {1}: {2}", sender, String.Join(", ", recipients), subject)
    End Sub

End Class

Module Program

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 587)
        Dim folder As String = If(args.Length > 1, args(1), "mail")
        Dim user As String = If(args.Length > 3, args(2), "invites@mail.example")
        Dim password As String = If(args.Length > 3, args(3), "YOUR_SMTP_PASSWORD")
        Dim server As New SmtpStub(port, folder, user, password)
        server.Start()
        Console.WriteLine("SmtpStub listening on 127.0.0.1:{0}, storing mail in {1}", port, server.Folder)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
