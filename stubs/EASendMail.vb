' Stand-in replacement for the EASendMail mail component, which NuGet does not serve. It holds only
' the members Form1.send_notification calls, under the component's own names, and sends through
' .NET's System.Net.Mail.SmtpClient.
Namespace Global.EASendMail

    ''' <summary>
    ''' How the connection to the mail server is secured. ConnectTryTLS uses STARTTLS when the server
    ''' offers it and a plain connection when it does not.
    ''' </summary>
    Public Enum SmtpConnectType
        ConnectTryTLS
    End Enum

    ''' <summary>
    ''' One message. To takes several addresses separated by commas. The licence code is not used.
    ''' </summary>
    Public Class SmtpMail
        Public From As String
        Public [To] As String
        Public Subject As String
        Public TextBody As String

        Public Sub New(ByVal licenseCode As String)
        End Sub
    End Class

    ''' <summary>
    ''' The mail server. An empty User sends without signing in.
    ''' </summary>
    Public Class SmtpServer
        Public Server As String
        Public Port As Integer = 25
        Public User As String
        Public Password As String
        Public ConnectType As SmtpConnectType

        Public Sub New(ByVal server As String)
            Me.Server = server
        End Sub
    End Class

    Public Class SmtpClient
        ''' <summary>
        ''' Sends the message and throws if the server refuses it or cannot be reached.
        ''' </summary>
        Public Sub SendMail(ByVal server As SmtpServer, ByVal mail As SmtpMail)
            Using message As New System.Net.Mail.MailMessage(mail.From, mail.To, mail.Subject, mail.TextBody)
                Using client As New System.Net.Mail.SmtpClient(server.Server, server.Port)
                    If server.User <> "" Then client.Credentials = New System.Net.NetworkCredential(server.User, server.Password)
                    client.EnableSsl = True
                    Try
                        client.Send(message)
                    Catch ex As System.Net.Mail.SmtpException When ex.StatusCode = System.Net.Mail.SmtpStatusCode.GeneralFailure And ex.InnerException Is Nothing
                        ' The server offers no STARTTLS: send over the plain connection.
                        client.EnableSsl = False
                        client.Send(message)
                    End Try
                End Using
            End Using
        End Sub
    End Class

End Namespace
