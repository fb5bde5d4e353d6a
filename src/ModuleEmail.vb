Imports EASendMail

Module ModuleEmail
    ''' <summary>
    ''' Sends one fixed test message. Any failure is caught and only written to the console, so
    ''' callers cannot tell whether it was sent.
    ''' </summary>
    Public Sub KirimEmailGeneral()
        Try
            Dim oMail As SmtpMail = New SmtpMail("TryIt")

            ' Set sender email address
            oMail.From = "noreply@mailer.example"

            ' Set recipient email address
            oMail.To = "admin@mailer.example"

            ' Set email subject
            oMail.Subject = "test email from VB.NET project"

            ' Set email body
            oMail.TextBody = "this is a test email sent from VB.NET project, do not reply"

            ' Your SMTP server address
            Dim oServer As SmtpServer = New SmtpServer("smtp.gmail.com")

            ' User and password for ESMTP authentication
            oServer.User = "noreply@mailer.example"
            oServer.Password = "YOUR_SMTP_PASSWORD"

            ' Try TLS connection
            oServer.ConnectType = SmtpConnectType.ConnectTryTLS

            ' SMTP server uses port 587
            oServer.Port = 587

            ' detect SSL/TLS automatically
            oServer.ConnectType = SmtpConnectType.ConnectSSLAuto

            Console.WriteLine("start to send email ...")

            Dim oSmtp As SmtpClient = New SmtpClient()
            ' Connects on port 587 with ConnectSSLAuto, the last ConnectType assigned.
            oSmtp.SendMail(oServer, oMail)

            Console.WriteLine("email was sent successfully!")

        Catch ep As Exception
            Console.WriteLine("failed to send email with the following error:")
            Console.WriteLine(ep.Message)
        End Try
    End Sub
End Module
