' Replacement for MailBee.NET (commercial, served by no package registry): namespace MailBee.Mime.
' Only the members that the program's files call, written from those callers; messages are parsed
' and built with MimeKit 4.11.0.
Imports System.Collections
Imports System.IO
Imports System.Text
Imports MimeKit
Imports MimeKit.Text

Namespace MailBee.Mime

    ''' <summary>
    ''' Only High is defined here, so a Priority that is never set holds the unnamed value 0, and
    ''' ToMime writes priority headers only for High. MailBee.NET's MailPriority also names Normal
    ''' and Low, among other levels.
    ''' </summary>
    Public Enum MailPriority
        High = 1
    End Enum

    ''' <summary>A downloaded message (headers only or entire) or the message a Smtp object sends.</summary>
    Public Class MailMessage
        Private _html As String = String.Empty
        Private ReadOnly _attachments As New AttachmentCollection

        Public Sub New()
        End Sub

        Public ReadOnly Property From As New EmailAddress
        Public ReadOnly Property [To] As New EmailAddressCollection
        Friend ReadOnly Property Cc As New EmailAddressCollection
        Friend ReadOnly Property Bcc As New EmailAddressCollection
        Public Property Subject As String = String.Empty
        Public Property Priority As MailPriority
        Public ReadOnly Property BodyParts As New TextBodyPartCollection
        Public Property BodyPlainText As String = String.Empty

        ''' <summary>Date of the newest Received header (the Date header if there is none).</summary>
        Public ReadOnly Property DateReceived As Date

        Public ReadOnly Property Attachments As AttachmentCollection
            Get
                Return _attachments
            End Get
        End Property

        Public ReadOnly Property HasAttachments As Boolean
            Get
                Return _attachments.Count > 0
            End Get
        End Property

        ''' <summary>When the message has an HTML body, sets BodyPlainText to its text.</summary>
        Public Sub MakePlainBodyFromHtmlBody()
            If Not String.IsNullOrEmpty(_html) Then BodyPlainText = HtmlText.ToPlain(_html)
        End Sub

        Friend Shared Function FromMime(mime As MimeMessage) As MailMessage
            Dim m As New MailMessage
            Dim sender As MailboxAddress = mime.From.Mailboxes.FirstOrDefault()
            If sender Is Nothing Then sender = mime.Sender
            m.From.Mailbox = sender
            m.To.List.AddRange(mime.To)
            m.Cc.List.AddRange(mime.Cc)
            m.Subject = If(mime.Subject, String.Empty)
            m._DateReceived = ReceivedDate(mime)
            If mime.Body IsNot Nothing Then
                m.BodyPlainText = If(mime.TextBody, String.Empty)
                m._html = If(mime.HtmlBody, String.Empty)
                For Each part As MimeEntity In mime.BodyParts
                    Dim mp = TryCast(part, MimePart)
                    If part.IsAttachment OrElse (mp IsNot Nothing AndAlso Not String.IsNullOrEmpty(mp.FileName)) Then
                        m._attachments.Add(New Attachment(part))
                    End If
                Next
            End If
            Return m
        End Function

        Private Shared Function ReceivedDate(mime As MimeMessage) As Date
            For Each h As Header In mime.Headers
                If h.Id = HeaderId.Received Then
                    Dim semi As Integer = h.Value.LastIndexOf(";"c)
                    Dim d As DateTimeOffset
                    If semi >= 0 AndAlso Utils.DateUtils.TryParse(h.Value.Substring(semi + 1).Trim, d) Then Return d.LocalDateTime
                End If
            Next
            If mime.Headers.Contains(HeaderId.Date) Then Return mime.Date.LocalDateTime
            Return Date.MinValue
        End Function

        Friend Function ToMime() As MimeMessage
            Dim mime As New MimeMessage
            If From.Mailbox IsNot Nothing Then mime.From.Add(From.Mailbox)
            mime.To.AddRange(Me.To.List)
            mime.Cc.AddRange(Cc.List)
            mime.Bcc.AddRange(Bcc.List)
            mime.Subject = Subject
            If Priority = MailPriority.High Then
                mime.XPriority = XMessagePriority.High
                mime.Importance = MessageImportance.High
            End If

            Dim bodies As New List(Of MimeEntity)
            If BodyPlainText <> String.Empty OrElse BodyParts.Parts.Count = 0 Then
                Dim plain As New TextPart("plain")
                plain.SetText("utf-8", BodyPlainText)
                bodies.Add(plain)
            End If
            For Each p As TextBodyPart In BodyParts.Parts
                bodies.Add(p.ToMime())
            Next
            Dim body As MimeEntity
            If bodies.Count = 1 Then
                body = bodies(0)
            Else
                Dim alt As New Multipart("alternative")
                For Each b In bodies
                    alt.Add(b)
                Next
                body = alt
            End If
            If _attachments.Count > 0 Then
                Dim mixed As New Multipart("mixed")
                mixed.Add(body)
                For Each a As Attachment In _attachments
                    mixed.Add(a.Entity)
                Next
                body = mixed
            End If
            mime.Body = body
            Return mime
        End Function

        Friend Sub AddAttachmentFile(path As String)
            Dim part As New MimePart(MimeTypes.GetMimeType(path)) With {
                .Content = New MimeContent(New MemoryStream(File.ReadAllBytes(path))),
                .ContentDisposition = New ContentDisposition(ContentDisposition.Attachment),
                .ContentTransferEncoding = ContentEncoding.Base64,
                .FileName = System.IO.Path.GetFileName(path)
            }
            _attachments.Add(New Attachment(part))
        End Sub
    End Class

    ''' <summary>Header collection of DownloadMessageHeaders: zero-based, message 1 is Item(0).</summary>
    Public Class MailMessageCollection
        Implements IEnumerable(Of MailMessage)

        Private ReadOnly _items As New List(Of MailMessage)

        Default Public ReadOnly Property Item(index As Integer) As MailMessage
            Get
                Return _items(index)
            End Get
        End Property

        Friend Sub Add(m As MailMessage)
            _items.Add(m)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of MailMessage) Implements IEnumerable(Of MailMessage).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    ''' <summary>An attachment of a downloaded message, or a file added with Smtp.AddAttachment.</summary>
    Public Class Attachment
        Friend ReadOnly Entity As MimeEntity

        Friend Sub New(entity As MimeEntity)
            Me.Entity = entity
        End Sub

        ''' <summary>The attachment's file name, or an empty string when it has none.</summary>
        Public ReadOnly Property Filename As String
            Get
                Dim mp = TryCast(Entity, MimePart)
                Return If(mp?.FileName, String.Empty)
            End Get
        End Property

        ''' <summary>
        ''' Writes the decoded content to filename. With overwrite False an existing file is left as
        ''' it is and False is returned.
        ''' </summary>
        Public Function Save(filename As String, Optional overwrite As Boolean = False) As Boolean
            If File.Exists(filename) AndAlso Not overwrite Then Return False
            Using fs As FileStream = File.Create(filename)
                Dim mp = TryCast(Entity, MimePart)
                If mp IsNot Nothing Then
                    If mp.Content IsNot Nothing Then mp.Content.DecodeTo(fs)
                ElseIf TypeOf Entity Is MessagePart Then
                    DirectCast(Entity, MessagePart).Message.WriteTo(fs)
                Else
                    Entity.WriteTo(fs, True)
                End If
            End Using
            Return True
        End Function
    End Class

    Public Class AttachmentCollection
        Implements IEnumerable(Of Attachment)

        Private ReadOnly _items As New List(Of Attachment)

        Friend ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Friend Sub Add(a As Attachment)
            _items.Add(a)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Attachment) Implements IEnumerable(Of Attachment).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    ''' <summary>One address (From). Email is the bare address, AsString and ToString the whole text.</summary>
    Public Class EmailAddress
        Friend Property Mailbox As MailboxAddress

        Public ReadOnly Property Email As String
            Get
                Return If(Mailbox Is Nothing, String.Empty, Mailbox.Address)
            End Get
        End Property

        Public Property AsString As String
            Get
                Return ToString()
            End Get
            Set(value As String)
                Mailbox = If(String.IsNullOrWhiteSpace(value), Nothing, MailboxAddress.Parse(value))
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Mailbox Is Nothing, String.Empty, Mailbox.ToString())
        End Function
    End Class

    ''' <summary>An address list (To, Cc, Bcc). AsString and ToString give the whole list as text.</summary>
    Public Class EmailAddressCollection
        Friend ReadOnly List As New InternetAddressList

        Public Property AsString As String
            Get
                Return ToString()
            End Get
            Set(value As String)
                List.Clear()
                AddFromString(value)
            End Set
        End Property

        ''' <summary>Adds the addresses of a text such as "a@b.example, Name &lt;c@d.example&gt;".</summary>
        Public Sub AddFromString(addresses As String)
            If String.IsNullOrWhiteSpace(addresses) Then Exit Sub
            List.AddRange(InternetAddressList.Parse(addresses))
        End Sub

        Public Sub Add(address As String)
            AddFromString(address)
        End Sub

        Public Overrides Function ToString() As String
            Return List.ToString()
        End Function
    End Class

    ''' <summary>Extra body parts of a message to send, e.g. a "text/calendar" part.</summary>
    Public Class TextBodyPartCollection
        Friend ReadOnly Parts As New List(Of TextBodyPart)

        ''' <summary>Adds a text part of the given Content-Type; set its Text.</summary>
        Public Function Add(contentType As String) As TextBodyPart
            Dim p As New TextBodyPart(contentType)
            Parts.Add(p)
            Return p
        End Function
    End Class

    Public Class TextBodyPart
        Private ReadOnly _contentType As String

        Friend Sub New(contentType As String)
            _contentType = contentType
        End Sub

        Public Property Text As String = String.Empty

        Friend Function ToMime() As MimeEntity
            ' "text/calendar; method = REQUEST": type and parameters, spaces around "=" allowed.
            Dim pieces() As String = _contentType.Split(";"c)
            Dim type() As String = pieces(0).Trim.Split("/"c)
            Dim part As New TextPart(If(type.Length > 1, type(1).Trim, "plain"))
            For i As Integer = 1 To pieces.Length - 1
                Dim eq As Integer = pieces(i).IndexOf("="c)
                If eq > 0 Then part.ContentType.Parameters.Add(pieces(i).Substring(0, eq).Trim, pieces(i).Substring(eq + 1).Trim.Trim(""""c))
            Next
            part.SetText("utf-8", Text)
            Return part
        End Function
    End Class

    ''' <summary>Plain text of an HTML body: tags dropped, line breaks for br and block elements.</summary>
    Friend Module HtmlText
        Friend Function ToPlain(html As String) As String
            Dim sb As New StringBuilder
            Dim skip As Integer = 0
            Dim pre As Integer = 0
            Dim tokenizer As New HtmlTokenizer(New StringReader(html))
            Dim token As HtmlToken = Nothing
            While tokenizer.ReadNextToken(token)
                Select Case token.Kind
                    Case HtmlTokenKind.Tag
                        Dim tag = DirectCast(token, HtmlTagToken)
                        Select Case tag.Id
                            Case HtmlTagId.Script, HtmlTagId.Style, HtmlTagId.Head, HtmlTagId.Title
                                If tag.IsEndTag Then
                                    skip = Math.Max(0, skip - 1)
                                ElseIf Not tag.IsEmptyElement Then
                                    skip += 1
                                End If
                            Case HtmlTagId.Pre
                                pre = If(tag.IsEndTag, Math.Max(0, pre - 1), pre + 1)
                                NewLine(sb)
                            Case HtmlTagId.Br
                                sb.Append(vbCrLf)
                            Case HtmlTagId.P, HtmlTagId.Div, HtmlTagId.Tr, HtmlTagId.Li, HtmlTagId.Table, HtmlTagId.BlockQuote,
                                 HtmlTagId.H1, HtmlTagId.H2, HtmlTagId.H3, HtmlTagId.H4, HtmlTagId.H5, HtmlTagId.H6,
                                 HtmlTagId.UL, HtmlTagId.OL, HtmlTagId.Hr
                                NewLine(sb)
                            Case HtmlTagId.TD, HtmlTagId.TH
                                If Not tag.IsEndTag AndAlso sb.Length > 0 AndAlso LastChar(sb) <> ControlChars.Lf Then sb.Append(" "c)
                        End Select
                    Case HtmlTokenKind.Data, HtmlTokenKind.CData
                        If skip = 0 Then
                            Dim data As String = DirectCast(token, HtmlDataToken).Data.Replace(ChrW(160), " "c)
                            If pre > 0 Then
                                sb.Append(data.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf))
                            Else
                                data = System.Text.RegularExpressions.Regex.Replace(data, "\s+", " ")
                                If data = " " AndAlso (LastChar(sb) = ControlChars.Lf OrElse LastChar(sb) = " "c) Then Continue While
                                sb.Append(data)
                            End If
                        End If
                End Select
            End While
            Dim lines() As String = sb.ToString.Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
            Dim outText As New StringBuilder
            Dim blank As Integer = 0
            For Each l As String In lines
                Dim line As String = l.Trim(" "c)
                If line = String.Empty Then
                    blank += 1
                    If blank > 1 OrElse outText.Length = 0 Then Continue For
                Else
                    blank = 0
                End If
                outText.Append(line & vbCrLf)
            Next
            Return outText.ToString.TrimEnd()
        End Function

        Private Sub NewLine(sb As StringBuilder)
            If LastChar(sb) <> ControlChars.Lf Then sb.Append(vbCrLf)
        End Sub

        ''' <summary>Last character written, or a line feed at the start.</summary>
        Private Function LastChar(sb As StringBuilder) As Char
            Return If(sb.Length = 0, ControlChars.Lf, sb(sb.Length - 1))
        End Function
    End Module

End Namespace
