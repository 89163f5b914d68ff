' Stand-in for EASendMail (SMTP client): the mail goes out through System.Net.Mail. The appSettings keys "SmtpHost"
' and "SmtpPort", when set, override the server and port the code names.
Imports System.Configuration
Imports System.Net.Sockets

Namespace EASendMail

    Public Enum SmtpConnectType
        ConnectSSLAuto
        ConnectTryTLS
    End Enum

    Public Class MailAddress
        Public Sub New(address As String)
            Me.Address = address
        End Sub

        Public ReadOnly Property Address As String

        Public Shared Widening Operator CType(address As String) As MailAddress
            Return New MailAddress(address)
        End Operator
    End Class

    ' Addresses separated by "," or ";".
    Public Class AddressCollection
        Inherits System.Collections.ObjectModel.Collection(Of MailAddress)

        Public Sub New(addresses As String)
            For Each a In addresses.Split({","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
                Add(New MailAddress(a.Trim()))
            Next
        End Sub

        Public Shared Widening Operator CType(addresses As String) As AddressCollection
            Return New AddressCollection(addresses)
        End Operator
    End Class

    Public Class SmtpMail
        ''' <summary>
        ''' The licence code is ignored here, whereas EASendMail itself checks it.
        ''' </summary>
        Public Sub New(licenseCode As String)
        End Sub

        Public Property From As MailAddress
        Public Property [To] As AddressCollection
        Public Property Subject As String
        Public Property TextBody As String
    End Class

    Public Class SmtpServer
        Public Sub New(server As String)
            Me.Server = server
        End Sub

        Public Property Server As String
        Public Property User As String
        Public Property Password As String
        Public Property Port As Integer = 25
        Public Property ConnectType As SmtpConnectType
    End Class

    Public Class SmtpClient
        ' Both connect types use TLS (STARTTLS) only when the server offers it; the credentials are sent only when
        ' the server asks for authentication. Throws on any failure.
        Public Sub SendMail(server As SmtpServer, mail As SmtpMail)
            Dim host = server.Server
            Dim port = server.Port
            If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SmtpHost")) Then host = ConfigurationManager.AppSettings("SmtpHost")
            If Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("SmtpPort")) Then port = CInt(ConfigurationManager.AppSettings("SmtpPort"))

            Using client As New System.Net.Mail.SmtpClient(host, port), message As New System.Net.Mail.MailMessage()
                client.EnableSsl = OffersStartTls(host, port)
                If Not String.IsNullOrEmpty(server.User) Then client.Credentials = New System.Net.NetworkCredential(server.User, server.Password)
                message.From = New System.Net.Mail.MailAddress(mail.From.Address)
                For Each address In mail.To
                    message.To.Add(address.Address)
                Next
                message.Subject = mail.Subject
                message.Body = mail.TextBody
                client.Send(message)
            End Using
        End Sub

        ' Asks the server's EHLO reply whether it offers STARTTLS.
        Private Shared Function OffersStartTls(host As String, port As Integer) As Boolean
            Using tcp As New TcpClient(host, port)
                tcp.ReceiveTimeout = 30000
                Dim reader As New StreamReader(tcp.GetStream())
                Dim writer As New StreamWriter(tcp.GetStream()) With {.NewLine = vbCrLf, .AutoFlush = True}
                ReadReply(reader)
                writer.WriteLine("EHLO " & Environment.MachineName)
                Dim offered = ReadReply(reader).Any(Function(l) l.Substring(4).Trim().Equals("STARTTLS", StringComparison.OrdinalIgnoreCase))
                writer.WriteLine("QUIT")
                Return offered
            End Using
        End Function

        ' The lines of one reply: "250-..." lines up to the last "250 ..." line.
        Private Shared Function ReadReply(reader As StreamReader) As List(Of String)
            Dim lines As New List(Of String)
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Throw New IOException("The SMTP server closed the connection.")
                lines.Add(line.PadRight(4))
                If line.Length < 4 OrElse line(3) <> "-"c Then Return lines
            Loop
        End Function
    End Class

End Namespace
