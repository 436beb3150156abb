' Stand-in for GemBox.Email (a commercial mail component that can't be had here): the members that
' Funkcionet_Perbashketa and Pomos_Par_Prog call, written from those callers. Mail really goes out
' through SMTP with MailKit to the host the code names ("host" or "host:port"; port 25 when none is
' given, STARTTLS when the server offers it). SetLicense keeps the key and checks nothing: the key is
' GemBox's own, not this program's licence.
Imports System.Collections.ObjectModel

Namespace GemBox.Email

    Public NotInheritable Class ComponentInfo
        Private Sub New()
        End Sub

        Private Shared _licenseKey As String

        Public Shared Sub SetLicense(ByVal serialKey As String)
            _licenseKey = serialKey
        End Sub
    End Class

    Public Class Attachment
        Public ReadOnly Property FileName As String

        Public Sub New(ByVal fileName As String)
            Me.FileName = fileName
        End Sub
    End Class

    Public Class MailMessage
        Public ReadOnly Property From As String
        Public ReadOnly Property [To] As New List(Of String)
        Public Property Subject As String = ""
        Public Property BodyText As String = ""
        Public ReadOnly Property Attachments As New Collection(Of Attachment)

        Public Sub New(ByVal from As String, ByVal ParamArray [to] As String())
            Me.From = from
            Me.To.AddRange([to])
        End Sub
    End Class

End Namespace

Namespace GemBox.Email.Smtp

    Public Class SmtpClient
        Implements IDisposable

        Private ReadOnly _host As String
        Private ReadOnly _port As Integer = 25
        Private ReadOnly _client As New MailKit.Net.Smtp.SmtpClient()

        Public Sub New(ByVal host As String)
            Dim colon As Integer = If(host, "").LastIndexOf(":"c)
            If colon > 0 AndAlso Integer.TryParse(host.Substring(colon + 1), _port) Then
                _host = host.Substring(0, colon)
            Else
                _host = host
                _port = 25
            End If
        End Sub

        Public Sub Connect()
            _client.Connect(_host, _port, MailKit.Security.SecureSocketOptions.Auto)
        End Sub

        Public Sub Authenticate(ByVal userName As String, ByVal password As String)
            ' A server that offers no authentication takes the mail as it is.
            If _client.Capabilities.HasFlag(MailKit.Net.Smtp.SmtpCapabilities.Authentication) Then
                _client.Authenticate(userName, password)
            End If
        End Sub

        Public Sub SendMessage(ByVal message As MailMessage)
            Dim mime As New MimeKit.MimeMessage()
            mime.From.Add(MimeKit.MailboxAddress.Parse(message.From))
            For Each address As String In message.To
                mime.To.Add(MimeKit.MailboxAddress.Parse(address))
            Next
            mime.Subject = message.Subject
            Dim body As New MimeKit.BodyBuilder() With {.TextBody = message.BodyText}
            For Each attachment As Attachment In message.Attachments
                body.Attachments.Add(attachment.FileName)
            Next
            mime.Body = body.ToMessageBody()
            _client.Send(mime)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _client.IsConnected Then _client.Disconnect(True)
            _client.Dispose()
        End Sub
    End Class

End Namespace
