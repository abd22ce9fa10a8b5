' Replacement for MailBee.NET (commercial, served by no package registry): namespace MailBee.SmtpMail.
' Only the members that the program's files call, written from those callers; sending is handed on
' to MailKit's SmtpClient (4.11.0), the message is built with MimeKit.
Imports MailKit.Net.Smtp
Imports MailBee.Mime

Namespace MailBee.SmtpMail

    ''' <summary>SmtpServer.SmtpOptions. NoChunking (CType(1, ...) in one caller) sends with DATA, never BDAT.</summary>
    <Flags>
    Public Enum ExtendedSmtpOptions
        NoChunking = 1
    End Enum

    ''' <summary>Server name, account and password to log in with, port (25 unless set).</summary>
    Public Class SmtpServer
        Public Sub New(name As String, accountName As String, password As String)
            Me.Name = name
            Me.AccountName = accountName
            Me.Password = password
        End Sub

        Friend ReadOnly Property Name As String
        Friend ReadOnly Property AccountName As String
        Friend ReadOnly Property Password As String
        Public Property Port As Integer = 25
        ''' <summary>When True a failed login is logged and the message is sent without it.</summary>
        Public Property IgnoreLoginFailure As Boolean
        Public Property SmtpOptions As ExtendedSmtpOptions
    End Class

    Public Class SmtpServerCollection
        Private ReadOnly _items As New List(Of SmtpServer)

        Public Sub Add(server As SmtpServer)
            _items.Add(server)
        End Sub

        ''' <summary>Zero-based: the first server added is Item(0).</summary>
        Default Public ReadOnly Property Item(index As Integer) As SmtpServer
            Get
                Return _items(index)
            End Get
        End Property

        Friend ReadOnly Property Servers As List(Of SmtpServer)
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>Composes one message (Message, BodyPlainText, Cc, Bcc, AddAttachment) and sends it.</summary>
    Public Class Smtp
        Public ReadOnly Property SmtpServers As New SmtpServerCollection
        Public ReadOnly Property Message As New MailMessage
        Public ReadOnly Property Log As New Logger

        Public Property BodyPlainText As String
            Get
                Return Message.BodyPlainText
            End Get
            Set(value As String)
                Message.BodyPlainText = value
            End Set
        End Property

        Public ReadOnly Property Cc As EmailAddressCollection
            Get
                Return Message.Cc
            End Get
        End Property

        Public ReadOnly Property Bcc As EmailAddressCollection
            Get
                Return Message.Bcc
            End Get
        End Property

        ''' <summary>Attaches the file at path (read at once).</summary>
        Public Sub AddAttachment(path As String)
            Message.AddAttachmentFile(path)
        End Sub

        ''' <summary>
        ''' Sends Message through the servers in the order added (the next one is tried when one
        ''' fails). SSL at once on port 465, STARTTLS elsewhere when the server offers it.
        ''' Raises MailBeeException when no server takes the message.
        ''' </summary>
        Public Sub Send()
            Dim mime As MimeKit.MimeMessage
            Try
                If SmtpServers.Servers.Count = 0 Then Throw New MailBeeException("No SMTP server is set.")
                mime = Message.ToMime()
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
            Dim lastError As Exception = Nothing
            For Each server As SmtpServer In SmtpServers.Servers
                Try
                    Using client As New SmtpClient(New LoggerAdapter(Log))
                        client.Connect(server.Name, server.Port, MailKit.Security.SecureSocketOptions.Auto)
                        If Not String.IsNullOrEmpty(server.AccountName) Then
                            Try
                                client.Authenticate(server.AccountName, server.Password)
                            Catch ex As Exception When server.IgnoreLoginFailure AndAlso
                                (TypeOf ex Is MailKit.Security.AuthenticationException OrElse TypeOf ex Is NotSupportedException OrElse TypeOf ex Is SmtpCommandException)
                                Log.WriteLine("", "Login failed, sending without it: " & ex.Message)
                            End Try
                        End If
                        If (server.SmtpOptions And ExtendedSmtpOptions.NoChunking) <> 0 Then
                            client.Capabilities = client.Capabilities And Not SmtpCapabilities.Chunking
                        End If
                        client.Send(mime)
                        client.Disconnect(True)
                    End Using
                    Exit Sub
                Catch ex As Exception
                    lastError = ex
                End Try
            Next
            Throw Log.Fail(lastError)
        End Sub
    End Class

End Namespace
