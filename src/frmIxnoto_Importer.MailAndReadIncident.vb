' Imports mail from a POP3 or IMAP inbox and turns accepted messages into incidents. The click
' handler picks the protocol from the host name, walks at most the first 25 messages, and deletes
' those whose sender or subject fails the filters. For each accepted message it writes the
' plain-text body to MessageFilePath and the attachments to AttachmentFilePath. ReadIncident then
' reads that body file back into RawIncidentListBox and calls the fire and EMS parsers, so the
' body file carries each message from the download step to parsing. Whether an accepted message is
' deleted depends on IncidentStoreFailed, which ReadIncident resets before each message.
Imports MailBee.Pop3Mail
Imports MailBee.Mime
Imports MailBee.ImapMail

Partial Public Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole import in one pass on the UI thread. The button stays disabled until the
    ''' Finally block, so the DoEvents call inside the loop cannot start a second import.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim PopMail As New MailBee.Pop3Mail.Pop3
        Dim ImapMail As New MailBee.ImapMail.Imap
        Try

            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The integer 0 is converted to the text "0" when it is assigned.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()
            Dim TotalInBox As Integer = 1
            'Setup fields from temp variables
            Dim PopHost$ = PopHostTextBox.Text
            Dim PopUserName$ = UserNameTextBox.Text
            Dim PopPassword$ = PasswordTextBox.Text
            Dim AcceptEmailFrom$ = AcceptEmailFromTextBox.Text
            Dim SubjectLineFilter$ = SubjectLineFilterTextBox.Text
            ' The port comes from the form, so the same value is used for POP3 and IMAP; it must
            ' match whichever protocol the host name selects.
            Dim PortNumber As Integer = popPortNumber.Value
            Dim CurrentMailSender As String = String.Empty
            Dim CurrentMailTo As String = String.Empty
            Dim CurrentMailSubject As String = String.Empty
            Dim MailsProcessed As Integer = 0
            Dim MailsDeleted As Integer = 0
            ' Caps one run at 25 messages. With 40 in the inbox, messages 1 to 25 are handled and
            ' the other 15 wait for the next click; with 7, the cap drops to 7.
            Dim MailStartFrom As Integer = 25
            Dim PopLogFilePath$ = ApplicationPath & "\Data\POP_log.txt"
            Dim ConType As String = "POP"
            ' The match ignores case and can sit anywhere in the host name, so a host starting
            ' with "imap." selects IMAP and every other host falls back to POP3.
            If PopHost.ToUpper.Contains("IMAP") Then ConType = "IMAP"
            If ConType = "POP" Then

                ' POP3 and IMAP write to the same log file, which is cleared at the start of each
                ' run.
                PopMail.Log.Enabled = True
                PopMail.Log.Filename = PopLogFilePath$
                PopMail.Log.DisableOnException = True
                PopMail.Log.Clear()

                '===================================================================================
                Cursor = Cursors.WaitCursor
                PopMail.Connect(PopHost, PortNumber, False)
                PopMail.Login(PopUserName, PopPassword, MailBee.AuthenticationMethods.Auto)
                TotalInBox = PopMail.InboxMessageCount
                InboxCountTextBox.Text = TotalInBox.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()
                If TotalInBox > 0 Then
                    If TotalInBox <= 25 Then MailStartFrom = TotalInBox
                    For intCounter As Integer = 1 To MailStartFrom
                        ' Filtering uses only the headers, so a rejected message is deleted
                        ' without its body ever being downloaded.
                        CurrentMailSender = PopMail.DownloadMessageHeader(intCounter).From.Email.Trim
                        CurrentMailTo = PopMail.DownloadMessageHeader(intCounter).To.AsString.Trim
                        CurrentMailSubject = PopMail.DownloadMessageHeader(intCounter).Subject.Trim
                        LogListBox.Items.Add("From: " & CurrentMailSender)
                        LogListBox.Items.Add("Subject: " & CurrentMailSubject)

                        ' The sender test is an exact, case-sensitive string comparison. A sender
                        ' that differs only in letter case counts as unknown and is deleted. An
                        ' empty accept field lets every sender through.
                        If CurrentMailSender = AcceptEmailFrom Or AcceptEmailFrom = "" Then 'If the sender is correct 
                            ' Contains is case-sensitive as well, so the filter text must appear
                            ' in the subject with the same capitals.
                            If CurrentMailSubject.Contains(SubjectLineFilter) Or SubjectLineFilter = "" Then 'If the subject passes the filter or no filter is set

                                ' Declared as Object, so bodyPlainText, HasAttachments and
                                ' attachments are resolved at run time through late binding.
                                Dim CurrentMailObject As Object = PopMail.DownloadEntireMessage(intCounter)
                                Dim TheMessageBody As String = CurrentMailObject.bodyPlainText.ToString
                                ' Save the message body here
                                Try
                                    If Not IO.File.Exists(MessageFilePath) Then IO.File.Create(MessageFilePath).Dispose()
                                    ' File number 3 opened in Output mode replaces the previous
                                    ' contents, so the file holds only the current message's body
                                    ' when ReadIncident reads it.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, TheMessageBody)
                                    FileClose(3)
                                Catch exp As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & exp.Message)
                                    ' Continue For also skips the deletion, the counters and the
                                    ' inbox-count update below. The message stays on the server
                                    ' and comes back on the next run.
                                    Continue For
                                End Try

                                ' Download incident attachments here
                                Try
                                    ' Every attachment is saved to the same AttachmentFilePath. A
                                    ' failure here is only logged, and the message is still read
                                    ' and may be deleted.
                                    If Not IO.File.Exists(AttachmentFilePath) Then IO.File.Create(AttachmentFilePath).Dispose()
                                    If CurrentMailObject.HasAttachments Then
                                        For Each Attach As Attachment In CurrentMailObject.attachments
                                            Attach.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch exp As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & exp.Message)
                                End Try
                                'THEN Get read the email
                                ReadIncident()
                                ' POP3 only marks a message as deleted until the session ends, so
                                ' the numbers 1 to MailStartFrom stay valid for the rest of this
                                ' loop. Deletion happens after ReadIncident, which catches its own
                                ' errors, so a message is removed even when reading or parsing
                                ' fails, but not when its duplicate check or insert failed.
                                If Not IncidentStoreFailed Then PopMail.DeleteMessage(intCounter)
                                MailsProcessed = MailsProcessed + 1
                                NumberOfProcessedTextBox.Text = MailsProcessed.ToString
                                Refresh()
                            Else 'If the subject fails the filter
                                PopMail.DeleteMessage(intCounter)
                                MailsDeleted = MailsDeleted + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = MailsDeleted.ToString
                                Refresh()
                            End If
                        Else 'If the message is from a unknown source
                            PopMail.DeleteMessage(intCounter)
                            MailsDeleted = MailsDeleted + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = MailsDeleted.ToString
                            Refresh()
                        End If

                        ' Shows the messages still left. For example, with 10 in the inbox, 3
                        ' rejected and 2 processed, it shows 5. Skipped messages are never
                        ' subtracted.
                        InboxCountTextBox.Text = (TotalInBox - MailsDeleted - MailsProcessed).ToString
                        Application.DoEvents()

                    Next
                    Try
                        ' Ending the POP3 session is what makes the deletions marked in the loop
                        ' take effect. Errors here are ignored so the completion messages still
                        ' appear.
                        PopMail.Disconnect()
                    Catch exp As Exception
                    End Try
                    ' The incident list is reloaded only if that form's window has already been
                    ' created.
                    If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else

                ImapMail.Log.Enabled = True
                ImapMail.Log.Filename = PopLogFilePath$
                ImapMail.Log.DisableOnException = True
                ImapMail.Log.Clear()

                '===================================================================================
                Cursor = Cursors.WaitCursor
                ImapMail.Connect(PopHost, PortNumber)
                ImapMail.Login(PopUserName, PopPassword, MailBee.AuthenticationMethods.Auto)
                ' Message numbers from here on are positions within the Inbox folder.
                ImapMail.SelectFolder("Inbox")
                TotalInBox = ImapMail.MessageCount
                InboxCountTextBox.Text = TotalInBox.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()
                If TotalInBox > 0 Then
                    If TotalInBox <= 25 Then MailStartFrom = TotalInBox

                    Dim collection As MailBee.Mime.MailMessageCollection

                    'NOTE: Set the second parameter below to True (e.g., DownloadMessageHeaders("1:*", True)) 
                    'to preload the message flags (read/unread, flagged, answered, etc), otherwise flags will be 
                    '	downloaded with each message individually. When connecting to Gmail over IMAP, preloading 
                    '	the flags for whole folder is slow, so you might prefer to disable it unless really needed.

                    collection = ImapMail.DownloadMessageHeaders("1:" & MailStartFrom.ToString, False)

                    For i As Integer = 1 To MailStartFrom
                        CurrentMailSender = collection(i - 1).From.Email.Trim
                        CurrentMailTo = collection(i - 1).To.ToString.Trim
                        CurrentMailSubject = collection(i - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & CurrentMailSender)
                        LogListBox.Items.Add("Subject: " & CurrentMailSubject)

                        If CurrentMailSender = AcceptEmailFrom Or AcceptEmailFrom = "" Then 'If the sender is correct 
                            If CurrentMailSubject.Contains(SubjectLineFilter) Or SubjectLineFilter = "" Then 'If the subject passes the filter or no filter is set

                                ' False means i is a sequence number rather than a UID, matching
                                ' the range used for the header download.
                                Dim CurrentMailObject As Object = ImapMail.DownloadEntireMessage(i, False)
                                Dim TheMessageBody As String = CurrentMailObject.bodyPlainText.ToString
                                ' Save the message body here
                                Try
                                    If Not IO.File.Exists(MessageFilePath) Then IO.File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, TheMessageBody)
                                    FileClose(3)
                                Catch exp As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & exp.Message)
                                    Continue For
                                End Try

                                ' Download incident attachments here
                                Try
                                    If Not IO.File.Exists(AttachmentFilePath) Then IO.File.Create(AttachmentFilePath).Dispose()
                                    If CurrentMailObject.HasAttachments Then
                                        For Each Attach As Attachment In CurrentMailObject.attachments
                                            Attach.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch exp As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & exp.Message)
                                End Try
                                'THEN Get read the email
                                ReadIncident()
                                ' This only flags the message as deleted. Nothing is removed until
                                ' the folder is closed, so sequence numbers 1 to MailStartFrom
                                ' keep pointing at the same messages throughout the loop.
                                If Not IncidentStoreFailed Then ImapMail.DeleteMessages(i, False)
                                MailsProcessed = MailsProcessed + 1
                                NumberOfProcessedTextBox.Text = MailsProcessed.ToString
                                Refresh()
                            Else 'If the subject fails the filter
                                ImapMail.DeleteMessages(i, False)
                                MailsDeleted = MailsDeleted + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = MailsDeleted.ToString
                                Refresh()
                            End If
                        Else 'If the message is from a unknown source
                            ImapMail.DeleteMessages(i, False)
                            MailsDeleted = MailsDeleted + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = MailsDeleted.ToString
                            Refresh()
                        End If

                        InboxCountTextBox.Text = (TotalInBox - MailsDeleted - MailsProcessed).ToString
                        Application.DoEvents()

                    Next
                    Try
                        ' Close acts on the folder selected earlier, so it has to come before
                        ' Disconnect for the flagged messages to be removed.
                        ImapMail.Close()
                        ImapMail.Disconnect()
                    Catch exp As Exception
                    End Try
                    If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
            ' Exit Sub inside Try still runs the Finally block, which re-enables the button.
            Exit Sub

        Catch exp As Exception
            ' Reached on connect or login failure, or on any error in the loop. The remaining
            ' messages are left untouched, while deletions already marked are applied when Finally
            ' ends the session.
            LogListBox.Items.Add("ERROR" & vbCr & exp.Message)
            Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            ' Ends a session still open (an error or an empty mailbox): POP3 applies the deletions
            ' marked so far, and closing the IMAP folder removes the messages flagged deleted.
            Try
                If PopMail.IsConnected Then PopMail.Disconnect()
                If ImapMail.IsConnected Then ImapMail.Close()
                If ImapMail.IsConnected Then ImapMail.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Loads the saved body into RawIncidentListBox line by line, then runs whichever parsers have
    ''' an ID configured. It must be called after the body file has been written for the current
    ''' message.
    ''' </summary>
    Private Sub ReadIncident()
        ' Cleared before anything else, so only the current message can stop its own deletion. If
        ' reading fails before a parser runs, the flag stays False and the caller deletes the
        ' message.
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim incidentFile As New IO.StreamReader(MessageFilePath)
            While Not (incidentFile.EndOfStream)
                RawIncidentListBox.Items.Add(incidentFile.ReadLine)
            End While
            incidentFile.Close()
            incidentFile.Dispose()
            ' Length is converted to text, trimmed, and compared as a number, so this amounts to a
            ' non-empty ID field. For example, an empty field gives "0", which fails, while "12"
            ' passes. Both parsers run when both fields are filled.
            If Trim(FireIDTextBox.Text.Length) >= 1 Then ParseFireIncident()
            If Trim(EmsIDTextBox.Text.Length) >= 1 Then ParseEmsIncident()
        Catch exp As Exception
            ' Errors are shown, not rethrown, so the import loop carries on with the next message.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & exp.Message)
            Cursor = Cursors.Default
        End Try
    End Sub


End Class
