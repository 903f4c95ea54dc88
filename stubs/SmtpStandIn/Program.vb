' Stand-in for the mail servers smtp.brightkitchen.example, smtp.mailservice.example and
' smtp.vendor.example (port 5125), which these machines lack. It is not the vendors' server: a
' small SMTP server on 127.0.0.1:5125 that speaks EHLO, STARTTLS, AUTH, MAIL, RCPT, DATA, RSET,
' NOOP and QUIT, accepts any login, and writes each message it receives, as received, to its own
' file in the folder it is given.
'
' Usage: mono SmtpStandIn.exe <mail folder> <certificate.pfx>
Imports System.Net.Security
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates

Module Program

    Private MailFolder As String
    Private Certificate As X509Certificate2
    Private Count As Integer

    Sub Main(ByVal args As String())
        MailFolder = args(0)
        Directory.CreateDirectory(MailFolder)
        Certificate = New X509Certificate2(args(1), "")
        Dim listener As New TcpListener(IPAddress.Loopback, 5125)
        listener.Start()
        Console.WriteLine("SMTP stand-in listening on 127.0.0.1:5125, mail goes to " & MailFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client))
            session.IsBackground = True
            session.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Dim stream As Stream = client.GetStream()
        Dim reader As New StreamReader(stream)
        Dim writer As New StreamWriter(stream) With {.NewLine = vbCrLf, .AutoFlush = True}
        Dim secure As Boolean = False
        Try
            writer.WriteLine("220 localhost SMTP stand-in ready")
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                Select Case verb
                    Case "EHLO", "HELO"
                        writer.WriteLine("250-localhost")
                        If Not secure Then writer.WriteLine("250-STARTTLS")
                        writer.WriteLine("250 AUTH LOGIN PLAIN")
                    Case "STARTTLS"
                        writer.WriteLine("220 Ready to start TLS")
                        Dim ssl As New SslStream(client.GetStream())
                        ssl.AuthenticateAsServer(Certificate, False, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)
                        stream = ssl
                        reader = New StreamReader(stream)
                        writer = New StreamWriter(stream) With {.NewLine = vbCrLf, .AutoFlush = True}
                        secure = True
                    Case "AUTH"
                        Dim parts() As String = line.Split(" "c)
                        If parts(1).ToUpperInvariant() = "LOGIN" Then
                            If parts.Length < 3 Then
                                writer.WriteLine("334 VXNlcm5hbWU6")
                                reader.ReadLine()
                            End If
                            writer.WriteLine("334 UGFzc3dvcmQ6")
                            reader.ReadLine()
                        ElseIf parts.Length < 3 Then
                            writer.WriteLine("334 ")
                            reader.ReadLine()
                        End If
                        writer.WriteLine("235 Authentication successful")
                    ' Each of these four answers 250 with no check of addresses or of order, so
                    ' RCPT before MAIL, or DATA with no recipient, still succeeds here, where an
                    ' SMTP server keeping to the standard answers such out-of-order commands with
                    ' 503.
                    Case "MAIL", "RCPT", "RSET", "NOOP"
                        writer.WriteLine("250 OK")
                    Case "DATA"
                        writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                        Dim message As New Text.StringBuilder()
                        Do
                            Dim data As String = reader.ReadLine()
                            If data Is Nothing OrElse data = "." Then Exit Do
                            If data.StartsWith("..") Then data = data.Substring(1)
                            message.Append(data).Append(vbCrLf)
                        Loop
                        ' The message is kept as received, with no Received trace header added,
                        ' which an SMTP server accepting mail for delivery prepends.
                        Save(message.ToString())
                        writer.WriteLine("250 OK: queued")
                    Case "QUIT"
                        writer.WriteLine("221 Bye")
                        Exit Do
                    Case Else
                        writer.WriteLine("502 Command not implemented")
                End Select
            Loop
        Catch ex As Exception
            Console.WriteLine("Session ended: " & ex.Message)
        End Try
        client.Close()
    End Sub

    ' The file is complete before the client hears 250, so a sender that has returned finds it.
    Private Sub Save(ByVal message As String)
        Dim number As Integer = Interlocked.Increment(Count)
        File.WriteAllText(Path.Combine(MailFolder, Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & number & ".eml"), message)
    End Sub
End Module
