' Stand-in for EASendMail (SmtpMail, SmtpServer, SmtpConnectType, SmtpClient).
' SmtpClient.SendMail hands the message on to System.Net.Mail, so it really goes to the named server.
Namespace EASendMail

    ''' <summary>One message: sender, recipients (comma or semicolon separated), subject, plain body.</summary>
    Public Class SmtpMail
        ''' <summary>The caller passes a licence code; nothing here needs it.</summary>
        Public Sub New(licenseCode As String)
        End Sub

        Public Property From As String
        Public Property [To] As String
        Public Property Subject As String
        Public Property TextBody As String
    End Class

    Public Enum SmtpConnectType
        ConnectNormal = 0
        ConnectSSLAuto = 1
        ConnectSTARTTLS = 2
        ConnectDirectSSL = 3
        ConnectTryTLS = 4
    End Enum

    Public Class SmtpServer
        Public Sub New(server As String)
            Me.Server = server
        End Sub

        Public Property Server As String
        Public Property User As String
        Public Property Password As String
        Public Property Port As Integer = 25
        Public Property ConnectType As SmtpConnectType = SmtpConnectType.ConnectSSLAuto
    End Class

    Public Class SmtpClient
        ''' <summary>
        ''' Sends the mail through System.Net.Mail. ConnectNormal sends in clear, ConnectSTARTTLS and
        ''' ConnectDirectSSL ask for TLS, and ConnectSSLAuto and ConnectTryTLS try TLS first and send
        ''' in clear when the server refuses it.
        ''' </summary>
        Public Sub SendMail(server As SmtpServer, mail As SmtpMail)
            Select Case server.ConnectType
                Case SmtpConnectType.ConnectNormal
                    Kirim(server, mail, False)
                Case SmtpConnectType.ConnectSSLAuto, SmtpConnectType.ConnectTryTLS
                    Try
                        Kirim(server, mail, True)
                    Catch ex As System.Net.Mail.SmtpException
                        Kirim(server, mail, False)
                    End Try
                Case Else
                    Kirim(server, mail, True)
            End Select
        End Sub

        Private Shared Sub Kirim(server As SmtpServer, mail As SmtpMail, pakaiTls As Boolean)
            Using msg As New System.Net.Mail.MailMessage()
                msg.From = New System.Net.Mail.MailAddress(mail.From)
                For Each alamat In Split(Replace(If(mail.To, ""), ";", ","), ",")
                    If Trim(alamat) <> "" Then msg.To.Add(Trim(alamat))
                Next
                msg.Subject = mail.Subject
                msg.Body = mail.TextBody
                Using smtp As New System.Net.Mail.SmtpClient(server.Server, server.Port)
                    smtp.EnableSsl = pakaiTls
                    If Not String.IsNullOrEmpty(server.User) Then
                        smtp.Credentials = New System.Net.NetworkCredential(server.User, server.Password)
                    End If
                    smtp.Send(msg)
                End Using
            End Using
        End Sub
    End Class

End Namespace
