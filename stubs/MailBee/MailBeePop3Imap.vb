' Replacement for MailBee.NET (commercial, served by no package registry): namespaces
' MailBee.Pop3Mail and MailBee.ImapMail. Only the members that the program's files call, written
' from those callers; the sessions are handed on to MailKit's Pop3Client and ImapClient (4.11.0).
' Message numbers are 1-based as the callers use them (For i = 1 To count).
Imports MailKit
Imports MailKit.Net.Imap
Imports MailKit.Net.Pop3
Imports MailBee.Mime

Namespace MailBee.Pop3Mail

    ''' <summary>A POP3 session: Connect, Login, InboxMessageCount, download and delete by number, Disconnect.</summary>
    Public Class Pop3
        Private ReadOnly _client As Pop3Client

        Public Sub New()
            _client = New Pop3Client(New LoggerAdapter(Log))
        End Sub

        Public ReadOnly Property Log As New Logger

        ''' <summary>
        ''' Connects to host:port: SSL at once on port 995, STARTTLS elsewhere when offered. The
        ''' callers pass False as the third argument; it changes nothing here.
        ''' </summary>
        Public Sub Connect(serverName As String, port As Integer, Optional mode As Boolean = False)
            Try
                _client.Connect(serverName, port, MailKit.Security.SecureSocketOptions.Auto)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        Public Sub Login(accountName As String, password As String, Optional authMethods As AuthenticationMethods = AuthenticationMethods.Auto)
            Try
                _client.Authenticate(accountName, password)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        Public ReadOnly Property InboxMessageCount As Integer
            Get
                Try
                    Return _client.Count
                Catch ex As Exception
                    Throw Log.Fail(ex)
                End Try
            End Get
        End Property

        ''' <summary>Headers of message number index (1-based): From, To, Subject, DateReceived.</summary>
        Public Function DownloadMessageHeader(index As Integer) As MailMessage
            Try
                Return MailMessage.FromMime(New MimeKit.MimeMessage(_client.GetMessageHeaders(index - 1)))
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Function

        ''' <summary>Message number index (1-based) with bodies and attachments.</summary>
        Public Function DownloadEntireMessage(index As Integer) As MailMessage
            Try
                Return MailMessage.FromMime(_client.GetMessage(index - 1))
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Function

        ''' <summary>Marks message number index (1-based) deleted; the server removes it at Disconnect.</summary>
        Public Sub DeleteMessage(index As Integer)
            Try
                _client.DeleteMessage(index - 1)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        ''' <summary>Ends the session with QUIT, which makes the server apply the deletions.</summary>
        Public Sub Disconnect()
            Try
                _client.Disconnect(True)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return _client.IsConnected
            End Get
        End Property
    End Class

End Namespace

Namespace MailBee.ImapMail

    ''' <summary>An IMAP session: Connect, Login, SelectFolder, MessageCount, downloads, DeleteMessages, Close, Disconnect.</summary>
    Public Class Imap
        Private ReadOnly _client As ImapClient
        Private _folder As IMailFolder

        Public Sub New()
            _client = New ImapClient(New LoggerAdapter(Log))
        End Sub

        Public ReadOnly Property Log As New Logger

        ''' <summary>Connects to host:port: SSL at once on port 993, STARTTLS elsewhere when offered.</summary>
        Public Sub Connect(serverName As String, port As Integer)
            Try
                _client.Connect(serverName, port, MailKit.Security.SecureSocketOptions.Auto)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        Public Sub Login(accountName As String, password As String, Optional authMethods As AuthenticationMethods = AuthenticationMethods.Auto)
            Try
                _client.Authenticate(accountName, password)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        ''' <summary>Opens the folder read-write ("Inbox" in any letter case is the inbox).</summary>
        Public Sub SelectFolder(folderName As String)
            Try
                Dim f As IMailFolder
                If String.Equals(folderName, "Inbox", StringComparison.OrdinalIgnoreCase) Then
                    f = _client.Inbox
                Else
                    f = _client.GetFolder(folderName)
                End If
                f.Open(FolderAccess.ReadWrite)
                _folder = f
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        ''' <summary>Number of messages in the selected folder.</summary>
        Public ReadOnly Property MessageCount As Integer
            Get
                Return If(_folder Is Nothing, 0, _folder.Count)
            End Get
        End Property

        ''' <summary>
        ''' Headers of the messages of a set such as "1:25" (or "3", "1,4:6", "*" for the last),
        ''' sequence numbers unless indexIsUid. The collection is zero-based, in ascending order.
        ''' </summary>
        Public Function DownloadMessageHeaders(messageIndexSet As String, Optional indexIsUid As Boolean = False) As MailMessageCollection
            Try
                Dim request As New FetchRequest(MessageSummaryItems.Headers Or MessageSummaryItems.UniqueId)
                Dim summaries As IList(Of IMessageSummary)
                If indexIsUid Then
                    summaries = SelectedFolder.Fetch(ParseSet(messageIndexSet, True).Select(Function(n) New UniqueId(CUInt(n))).ToList(), request)
                Else
                    summaries = SelectedFolder.Fetch(ParseSet(messageIndexSet, False).Select(Function(n) n - 1).ToList(), request)
                End If
                Dim result As New MailMessageCollection
                For Each s In summaries.OrderBy(Function(x) x.Index)
                    result.Add(MailMessage.FromMime(New MimeKit.MimeMessage(s.Headers)))
                Next
                Return result
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Function

        ''' <summary>Message index (sequence number from 1, or UID when indexIsUid) with bodies and attachments.</summary>
        Public Function DownloadEntireMessage(index As Integer, Optional indexIsUid As Boolean = False) As MailMessage
            Try
                If indexIsUid Then
                    Return MailMessage.FromMime(SelectedFolder.GetMessage(New UniqueId(CUInt(index))))
                End If
                Return MailMessage.FromMime(SelectedFolder.GetMessage(index - 1))
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Function

        ''' <summary>
        ''' Flags the messages of the set deleted. They keep their numbers until Close removes them.
        ''' </summary>
        Public Sub DeleteMessages(messageIndexSet As String, Optional indexIsUid As Boolean = False)
            Try
                If indexIsUid Then
                    SelectedFolder.AddFlags(ParseSet(messageIndexSet, True).Select(Function(n) New UniqueId(CUInt(n))).ToList(), MessageFlags.Deleted, True)
                Else
                    SelectedFolder.AddFlags(ParseSet(messageIndexSet, False).Select(Function(n) n - 1).ToList(), MessageFlags.Deleted, True)
                End If
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        ''' <summary>Closes the selected folder, which removes the messages flagged deleted.</summary>
        Public Sub Close()
            Try
                If _folder IsNot Nothing AndAlso _folder.IsOpen Then _folder.Close(True)
                _folder = Nothing
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        Public Sub Disconnect()
            Try
                _client.Disconnect(True)
            Catch ex As Exception
                Throw Log.Fail(ex)
            End Try
        End Sub

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return _client.IsConnected
            End Get
        End Property

        Private ReadOnly Property SelectedFolder As IMailFolder
            Get
                If _folder Is Nothing Then Throw New MailBeeException("No folder is selected.")
                Return _folder
            End Get
        End Property

        ''' <summary>Numbers of a set "1:25", "7", "1,3:5"; "*" is the highest (message count or UIDNEXT - 1).</summary>
        Private Function ParseSet(messageIndexSet As String, uids As Boolean) As List(Of Integer)
            Dim highest As Integer = SelectedFolder.Count
            If uids Then highest = If(_folder.UidNext.HasValue, CInt(_folder.UidNext.Value.Id) - 1, 0)
            Dim numbers As New List(Of Integer)
            For Each piece As String In messageIndexSet.Split(","c)
                Dim ends() As String = piece.Trim.Split(":"c)
                Dim first As Integer = If(ends(0).Trim = "*", highest, CInt(ends(0).Trim))
                Dim last As Integer = first
                If ends.Length > 1 Then last = If(ends(1).Trim = "*", highest, CInt(ends(1).Trim))
                For n As Integer = Math.Min(first, last) To Math.Max(first, last)
                    If Not numbers.Contains(n) Then numbers.Add(n)
                Next
            Next
            Return numbers
        End Function
    End Class

End Namespace
