Imports EASendMail

Public Class EmailClass

    ''' <summary>
    ''' Sender, recipient and server are fixed, and only body and subject vary. Any exception,
    ''' including a failed login or a network error, returns False with no detail.
    ''' </summary>
    Public Function SendMail(ByVal pesan As String, ByVal subject As String) As Boolean
        Try

            'create a mail object
            Dim oMail As SmtpMail = New SmtpMail("TryIt")
            'Your email address in gmail
            oMail.From = "pengirim@mail.example"
            oMail.To = "penerima@mail.example"
            'set email subject
            oMail.Subject = subject
            'set email content
            oMail.TextBody = pesan
            'create a SMTP server object
            Dim oServer As SmtpServer = New SmtpServer("smtp.gmail.com")
            'Your gmail email address
            oServer.User = "pengirim@mail.example"
            'User authentication should use an app specific password
            oServer.Password = "<SMTP_PASSWORD>"
            oServer.ConnectType = SmtpConnectType.ConnectTryTLS
            'set 465 port for gmail server
            oServer.Port = 465
            'enable SSL connection
            oServer.ConnectType = EASendMail.SmtpConnectType.ConnectSSLAuto

            Dim oSmtp As SmtpClient = New SmtpClient()
            oSmtp.SendMail(oServer, oMail)
            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

End Class
