' Stand-in for an SMTP mail server (the program's outgoing mail host), for runs and tests on 127.0.0.1.
' Speaks EHLO/HELO, STARTTLS (when given a certificate), AUTH PLAIN and LOGIN, MAIL, RCPT, DATA, RSET, NOOP and QUIT,
' and stores each accepted message as a .eml file in its outbox folder, preceded by X-Envelope-From/X-Envelope-To,
' X-Auth-User and X-Tls lines.
' Usage: SmtpStandIn.exe [port] [outbox folder] [certificate .pfx with its private key]
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Public Class SmtpServer
    Private ReadOnly listener As TcpListener
    Private ReadOnly outbox As String
    Private ReadOnly certificate As X509Certificate2
    Private count As Integer

    Public Sub New(port As Integer, outboxFolder As String, Optional certificate As X509Certificate2 = Nothing)
        Me.certificate = certificate
        outbox = outboxFolder
        Directory.CreateDirectory(outbox)
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client = listener.AcceptTcpClient()
                Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream As Stream = client.GetStream()
            Dim reader As New StreamReader(stream, New UTF8Encoding(False))
            Dim writer As New StreamWriter(stream, New UTF8Encoding(False)) With {.NewLine = vbCrLf, .AutoFlush = True}
            writer.WriteLine("220 localhost SMTP stand-in ready")
            Dim from As String = "", authUser As String = "", tls As Boolean = False
            Dim rcpts As New List(Of String)
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim verb = line.Split(" "c)(0).ToUpperInvariant()
                Select Case verb
                    Case "EHLO"
                        writer.WriteLine("250-localhost")
                        If certificate IsNot Nothing AndAlso Not tls Then writer.WriteLine("250-STARTTLS")
                        writer.WriteLine("250-AUTH PLAIN LOGIN")
                        writer.WriteLine("250 8BITMIME")
                    Case "HELO", "NOOP"
                        writer.WriteLine("250 OK")
                    Case "STARTTLS"
                        If certificate Is Nothing OrElse tls Then writer.WriteLine("502 Command not implemented") : Continue Do
                        writer.WriteLine("220 Ready to start TLS")
                        Dim ssl As New SslStream(stream)
                        ssl.AuthenticateAsServer(certificate)
                        ' The sender, recipients and AUTH user given before the handshake stay in
                        ' effect after it, while a standard SMTP server forgets them once TLS
                        ' starts and expects a new EHLO.
                        stream = ssl : tls = True
                        reader = New StreamReader(stream, New UTF8Encoding(False))
                        writer = New StreamWriter(stream, New UTF8Encoding(False)) With {.NewLine = vbCrLf, .AutoFlush = True}
                    Case "AUTH"
                        authUser = Authenticate(line, reader, writer)
                    Case "MAIL"
                        from = Address(line)
                        rcpts.Clear()
                        writer.WriteLine("250 OK")
                    Case "RCPT"
                        rcpts.Add(Address(line))
                        writer.WriteLine("250 OK")
                    Case "DATA"
                        ' DATA is accepted even when no MAIL or RCPT came before it, and the
                        ' message is then stored with empty envelope lines; a standard SMTP server
                        ' refuses DATA out of order with a 503 reply.
                        writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                        Dim sb As New StringBuilder()
                        sb.AppendLine("X-Envelope-From: " & from)
                        sb.AppendLine("X-Envelope-To: " & String.Join(", ", rcpts))
                        If authUser <> "" Then sb.AppendLine("X-Auth-User: " & authUser)
                        If tls Then sb.AppendLine("X-Tls: yes")
                        Do
                            Dim l = reader.ReadLine()
                            If l Is Nothing OrElse l = "." Then Exit Do
                            sb.AppendLine(If(l.StartsWith(".."), l.Substring(1), l))
                        Loop
                        Dim n = Interlocked.Increment(count)
                        File.WriteAllText(Path.Combine(outbox, $"{DateTime.Now:yyyyMMdd-HHmmss-fff}-{n}.eml"), sb.ToString())
                        writer.WriteLine("250 OK queued")
                    Case "RSET"
                        from = "" : rcpts.Clear()
                        writer.WriteLine("250 OK")
                    Case "QUIT"
                        writer.WriteLine("221 Bye")
                        Exit Do
                    Case Else
                        writer.WriteLine("502 Command not implemented")
                End Select
            Loop
        End Using
    End Sub

    ' AUTH PLAIN [initial] or AUTH LOGIN: any credentials are accepted; the user name is recorded.
    Private Function Authenticate(line As String, reader As TextReader, writer As TextWriter) As String
        Dim parts = line.Split(" "c)
        Dim mech = If(parts.Length > 1, parts(1).ToUpperInvariant(), "")
        If mech = "PLAIN" Then
            Dim data = If(parts.Length > 2, parts(2), Nothing)
            If data Is Nothing Then writer.WriteLine("334 ") : data = reader.ReadLine()
            Dim fields = Encoding.UTF8.GetString(Convert.FromBase64String(data)).Split(ChrW(0))
            writer.WriteLine("235 Authentication successful")
            Return If(fields.Length > 1, fields(1), "")
        ElseIf mech = "LOGIN" Then
            Dim user As String
            If parts.Length > 2 Then
                user = parts(2)
            Else
                writer.WriteLine("334 VXNlcm5hbWU6") : user = reader.ReadLine()
            End If
            writer.WriteLine("334 UGFzc3dvcmQ6") : reader.ReadLine()
            writer.WriteLine("235 Authentication successful")
            Return Encoding.UTF8.GetString(Convert.FromBase64String(user))
        End If
        writer.WriteLine("504 Unrecognized authentication type")
        Return ""
    End Function

    Private Shared Function Address(line As String) As String
        Dim i = line.IndexOf("<"c), j = line.IndexOf(">"c)
        Return If(i >= 0 AndAlso j > i, line.Substring(i + 1, j - i - 1), line.Substring(line.IndexOf(":"c) + 1).Trim())
    End Function

    Public Shared Sub Main(args As String())
        Dim server As New SmtpServer(If(args.Length > 0, CInt(args(0)), 2525), If(args.Length > 1, args(1), "outbox"),
                                     If(args.Length > 2, New X509Certificate2(args(2)), Nothing))
        server.Start()
        Console.WriteLine($"SMTP stand-in on 127.0.0.1:{server.Port}")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
