' Stand-in for the program's mail server (smtp.qq.com): an SMTP server on 127.0.0.1:25 that takes
' a sign-in and mail only after STARTTLS, with the certificate given as its argument (a .pfx),
' and prints each message it gets to its output between two marker lines. Any sign-in is taken;
' nothing is sent on.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates

Module MailServer
    Sub Main(ByVal args() As String)
        Dim certificate As New X509Certificate2(args(0), "")
        Dim listener As New TcpListener(IPAddress.Loopback, 25)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client.GetStream(), certificate)
                Catch ex As Exception
                    Console.WriteLine("session ended: " & ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Serve(ByVal stream As Stream, ByVal certificate As X509Certificate2)
        Dim reader As New StreamReader(stream)
        Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
        Dim secure As Boolean
        writer.WriteLine("220 smtp.qq.com stand-in")
        Do
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then Exit Do
            Dim words() As String = line.Split(" "c)
            Select Case words(0).ToUpperInvariant()
                Case "EHLO", "HELO"
                    writer.WriteLine("250-smtp.qq.com")
                    writer.WriteLine(If(secure, "250 AUTH LOGIN PLAIN", "250 STARTTLS"))
                Case "STARTTLS"
                    writer.WriteLine("220 Ready to start TLS")
                    Dim tls As New SslStream(stream)
                    tls.AuthenticateAsServer(certificate, False, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)
                    reader = New StreamReader(tls)
                    writer = New StreamWriter(tls) With {.AutoFlush = True, .NewLine = vbCrLf}
                    secure = True
                Case "AUTH"
                    If Not secure Then
                        writer.WriteLine("530 Must issue a STARTTLS command first")
                    Else
                        ' LOGIN asks for the user and the password in turn; PLAIN may carry both.
                        If words(1).ToUpperInvariant() = "LOGIN" Then
                            writer.WriteLine("334 VXNlcm5hbWU6")
                            reader.ReadLine()
                            writer.WriteLine("334 UGFzc3dvcmQ6")
                            reader.ReadLine()
                        ElseIf words.Length = 2 Then
                            writer.WriteLine("334 ")
                            reader.ReadLine()
                        End If
                        writer.WriteLine("235 Authentication successful")
                    End If
                Case "MAIL", "RCPT"
                    ' Only TLS is checked, so MAIL and RCPT pass without AUTH, whereas the real
                    ' server asks for a sign-in first.
                    writer.WriteLine(If(secure, "250 OK", "530 Must issue a STARTTLS command first"))
                Case "DATA"
                    writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                    Console.WriteLine("---------- MESSAGE FOLLOWS ----------")
                    Do
                        line = reader.ReadLine()
                        If line = "." Then Exit Do
                        Console.WriteLine(If(line.StartsWith(".."), line.Substring(1), line))
                    Loop
                    Console.WriteLine("------------ END MESSAGE ------------")
                    writer.WriteLine("250 OK")
                Case "QUIT"
                    writer.WriteLine("221 Bye")
                    Exit Do
                Case Else
                    ' Any other command, unknown ones included, gets 250 OK, whereas an SMTP
                    ' server answers an unknown command with a 500-range error.
                    writer.WriteLine("250 OK")
            End Select
        Loop
    End Sub
End Module
