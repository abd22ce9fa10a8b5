Option Explicit On

Imports System.IO
Imports MailBee
Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient

Imports System.Threading.Thread


''' <summary>
''' Form that pulls incident report emails from a POP3 or IMAP inbox and writes each accepted
''' message body to a fixed file under the Data folder. It reads that file back line by line, parses
''' the lines into the Friend fields below and inserts one row per report into the Incidents table.
''' The fields are state shared by all the parsing and database methods: ParseIncident resets and
''' fills them, the lookups add to them, and UpdateDatabase reads them. One message must therefore
''' be fully processed before the next one overwrites them.
''' </summary>
Public Class frmOntario_Importer


    ''' <summary>
    ''' These initializers run once, when the form instance is created. They copy the login form's
    ''' values at that moment, so later changes on frmLogin are not seen by this instance.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Single scratch file, overwritten for every downloaded message. ReadIncident reads the report
    ''' from this file rather than from memory, so the manual Parse button can re-run the last
    ''' message.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every accepted message is saved to this one path, so at most one file
    ''' remains here after each message.
    ''' </summary>
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.pdf"

    ''' <summary>
    ''' Built by GetMaxIncidentNumber as the next number for ReportYear. CheckForDuplicates and the
    ''' INSERT both use it.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    ''' <summary>
    ''' Text after "Event No:" in the report. It is the key CheckForDuplicates uses to reject a
    ''' report that was already imported.
    ''' </summary>
    Friend LocalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' Characters 2 and 3 of LocalIncidentNumber. They are set only when "Start" follows the event
    ''' number on the same line, and they become the leading digits of IncidentNumber.
    ''' </summary>
    Friend ReportYear As String = String.Empty
    ''' <summary>
    ''' The four dates all end up equal to the parsed Start Date, because ParseIncident copies
    ''' DispatchDate into the other three.
    ''' </summary>
    Friend DispatchDate As Date
    ''' <summary>
    ''' Times are kept as "HH:MM" strings and compared as strings to pick the earliest or latest
    ''' unit time. That only orders correctly for zero-padded 24-hour values.
    ''' </summary>
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    ''' <summary>
    ''' No initializer here. ParseIncident sets it to an empty string before LookupZipCode reads its
    ''' Length.
    ''' </summary>
    Friend Municipality As String
    Friend ZipCode As String = String.Empty
    Friend State As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' "1" for a numbered street address and "2" for an intersection written with "@". It is stored
    ''' in the Direction column.
    ''' </summary>
    Friend Direction As String = String.Empty
    Friend FDID As String = frmLogin.DepartmentFDID

    ''' <summary>
    ''' Set by CheckForDuplicates. UpdateDatabase reads it and skips the INSERT when it is True.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Cleared at the start of every ReadIncident. It is set when the duplicate check or the INSERT
    ''' throws, and GetMailButton_Click then leaves that message on the server so a later run can
    ''' retry it.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' Clears all three list boxes and loads the FireStation rows for the logged-in customer. It
    ''' chooses which button to show from the subject filter, then checks that the database can be
    ''' reached. Any failure, including a GlobalCustomerID that CInt cannot convert, ends in the
    ''' message box.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            ' Fills the typed data set for this customer. PicSave_Click later writes edits to
            ' these rows back through TableAdapterManager.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(GlobalCustomerID))
            ' A subject filter of exactly "Admin" switches the form to manual mode. Get Mail is
            ' hidden and Parse Incident re-reads the existing message file without contacting a
            ' mail server.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub



    ''' <summary>
    ''' Opens and closes one connection only to prove the connection string works. Get Mail is
    ''' disabled first and re-enabled only after the open succeeds, so a failed test leaves it
    ''' disabled.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconnection.Open()
            SQLconnection.Close()
            SQLconnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Downloads up to 25 messages from the configured mailbox and filters each one by sender and
    ''' subject. An accepted message is written to MessageFilePath and pushed through ReadIncident
    ''' to parse and store it. Rejected messages are deleted outright. An accepted message is
    ''' deleted only when IncidentStoreFailed stays False. The Finally block always re-enables the
    ''' button and drops any connection still open, including after an early Exit Sub.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim Pop3 As MailBee.Pop3Mail.Pop3 = Nothing
        Dim Imap As MailBee.ImapMail.Imap = Nothing
        Try
            ' Checked before any UI reset so the previous run's log stays visible when the network
            ' is down. Exit Sub still passes through Finally, which re-enables the button.
            If Not My.Computer.Network.IsAvailable Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Per-run counters shown on screen. They restart at zero for every click.
            NumberOfProcessedTextBox.Text = CStr(0)
            UnknowSenderCountTextBox.Text = CStr(0)
            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()
            ' Both clients are created, but only the one matching ServerType is connected. The
            ' Finally block tests IsConnected on each.
            Pop3 = New MailBee.Pop3Mail.Pop3
            Imap = New MailBee.ImapMail.Imap

            Dim NumberOfMessages As Integer = 1
            Dim Server As String = PopHostTextBox.Text
            Dim User As String = UserNameTextBox.Text
            Dim Pass As String = PasswordTextBox.Text
            Dim Accept_Email_From As String = AcceptEmailFromTextBox.Text
            Dim Subject_Filter As String = SubjectFilterTextBox.Text
            Dim Port As Integer = CInt(popPortNumber.Value)
            Dim SenderEmail As String = String.Empty
            Dim ReceiverEmail As String = String.Empty
            Dim EmailSubjectLine As String = String.Empty
            Dim EmailDeleteCount As Integer = 0
            Dim ProcessedCount As Integer = 0
            ' Cap on messages handled per click. With 40 messages waiting, the loop covers 1 to 25
            ' and the rest wait for the next click; with 12 messages it covers 1 to 12.
            Dim TotalMessageCount As Integer = 25
            ' POP and IMAP runs share this log file, and each run clears it before connecting.
            Dim LogFile As String = ApplicationPath & "\Data\POP_log.txt"
            Dim ServerType As String = "POP"

            ' The protocol is chosen only by the host text. A host containing "imap" in any letter
            ' case selects IMAP, and anything else uses POP3.
            If Server.ToUpper.Contains("IMAP") Then ServerType = "IMAP"

            If ServerType = "POP" Then
                Pop3.Log.Enabled = True
                Pop3.Log.Filename = LogFile
                Pop3.Log.DisableOnException = True
                ' Clear empties the log file, so it holds only the most recent session.
                Pop3.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                Pop3.Connect(Server, Port, False)
                Pop3.Login(User, Pass)
                NumberOfMessages = Pop3.InboxMessageCount
                InboxCountTextBox.Text = NumberOfMessages.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()
                ' An empty inbox skips straight to the "Mailbox is empty" notice and never calls
                ' ReadIncident.
                If NumberOfMessages > 0 Then
                    If NumberOfMessages <= 25 Then TotalMessageCount = NumberOfMessages
                    For i As Integer = 1 To TotalMessageCount
                        ' Messages are addressed by sequence number i. Each header field is
                        ' fetched through its own DownloadMessageHeader call.
                        SenderEmail = Pop3.DownloadMessageHeader(i).From.Email.Trim
                        ReceiverEmail = Pop3.DownloadMessageHeader(i).To.AsString.Trim
                        EmailSubjectLine = Pop3.DownloadMessageHeader(i).Subject.Trim
                        LogListBox.Items.Add("From: " & SenderEmail)
                        LogListBox.Items.Add("Subject: " & EmailSubjectLine)
                        ' The sender must equal the accepted address exactly, with case and
                        ' spelling the same. An empty accepted address lets every sender through.
                        If SenderEmail = Accept_Email_From Or Accept_Email_From = "" Then
                            ' Contains is a case-sensitive substring test, so a filter of "Close"
                            ' matches "Incident Close" but not "incident close". An empty filter
                            ' accepts every subject.
                            If EmailSubjectLine.Contains(Subject_Filter) Or Subject_Filter = "" Then
                                ' Declared As Object, so MakePlainBodyFromHtmlBody, bodyPlainText
                                ' and the attachment members are resolved by late binding at run
                                ' time.
                                Dim DownloadMessageBody As Object = Pop3.DownloadEntireMessage(i)
                                DownloadMessageBody.MakePlainBodyFromHtmlBody()
                                Dim CurrentMessage As String = DownloadMessageBody.bodyPlainText.ToString
                                Try
                                    ' OpenMode.Output truncates the file, so the file holds only
                                    ' this message's text. If writing fails, Continue For skips
                                    ' the message: it is neither parsed nor deleted and stays on
                                    ' the server.
                                    If Not IO.File.Exists(MessageFilePath) Then File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, CurrentMessage)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try
                                Try
                                    ' Attachment errors are only logged. Parsing of the body still
                                    ' goes ahead, because the report is read from the text file
                                    ' alone.
                                    If Not IO.File.Exists(AttachmentFilePath) Then File.Create(AttachmentFilePath).Dispose()
                                    If DownloadMessageBody.HasAttachments Then
                                        For Each oAttachment As Mime.Attachment In DownloadMessageBody.attachments
                                            oAttachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ' Runs the whole chain for this message: read file, parse, number,
                                ' zip lookup, display, duplicate check and insert. It finishes
                                ' before the next message overwrites the shared fields.
                                ReadIncident()
                                ' Deletes the message unless the duplicate check or the INSERT
                                ' threw. A duplicate, or a report with no "Situation:" line, does
                                ' not set the flag, so those messages are deleted as well.
                                If Not IncidentStoreFailed Then Pop3.DeleteMessage(i)
                                ' Counts every accepted message, whether or not a row was
                                ' inserted.
                                ProcessedCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Me.Refresh()
                            Else
                                ' A known sender with a subject that fails the filter is deleted
                                ' and counted with the unknown senders.
                                Pop3.DeleteMessage(i)
                                EmailDeleteCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = EmailDeleteCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            Pop3.DeleteMessage(i)
                            EmailDeleteCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = EmailDeleteCount.ToString
                            Me.Refresh()
                        End If
                        ' Running estimate of what is left on the server. With 10 messages, 3
                        ' deleted as unwanted and 5 processed, the box shows 2.
                        InboxCountTextBox.Text = (NumberOfMessages - EmailDeleteCount - ProcessedCount).ToString
                        ' Lets the form repaint between messages. Get Mail stays disabled, so the
                        ' click cannot start a second overlapping run.
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    ' In POP3, deletions are only committed when the session ends with a normal
                    ' logout. Errors here are ignored so that the completion messages still
                    ' appear.
                    Try
                        Pop3.Disconnect()
                    Catch
                    End Try
                    ' Refreshes the incident list form only if it has already been created, so
                    ' closing or never opening that form does not break the import.
                    If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' The IMAP branch repeats the POP3 flow step for step. The only difference is that
                ' headers come in one request and messages are selected in the Inbox folder.
                Imap.Log.Enabled = True
                Imap.Log.Filename = LogFile
                Imap.Log.DisableOnException = True
                Imap.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                Imap.Connect(Server, Port)
                Imap.Login(User, Pass)
                Imap.SelectFolder("Inbox")
                NumberOfMessages = Imap.MessageCount
                InboxCountTextBox.Text = NumberOfMessages.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()
                If NumberOfMessages > 0 Then
                    If NumberOfMessages <= 25 Then TotalMessageCount = NumberOfMessages
                    Dim oHeaders As MailBee.Mime.MailMessageCollection
                    ' One request fetches headers for the sequence range "1:N", for example
                    ' "1:25". The returned collection is zero-based, so item i - 1 holds message
                    ' i.
                    oHeaders = Imap.DownloadMessageHeaders("1:" & TotalMessageCount.ToString, False)
                    For i As Integer = 1 To TotalMessageCount
                        SenderEmail = oHeaders.Item(i - 1).From.Email.Trim
                        ReceiverEmail = oHeaders.Item(i - 1).To.ToString.Trim
                        EmailSubjectLine = oHeaders.Item(i - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & SenderEmail)
                        LogListBox.Items.Add("Subject: " & EmailSubjectLine)
                        If SenderEmail = Accept_Email_From Or Accept_Email_From = "" Then
                            If EmailSubjectLine.Contains(Subject_Filter) Or Subject_Filter = "" Then
                                Dim oMessage As Object = Imap.DownloadEntireMessage(i, False)
                                oMessage.MakePlainBodyFromHtmlBody()
                                Dim CurrentMessage As String = oMessage.bodyPlainText.ToString
                                Try
                                    If Not IO.File.Exists(MessageFilePath) Then File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, CurrentMessage)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try
                                Try
                                    If Not IO.File.Exists(AttachmentFilePath) Then File.Create(AttachmentFilePath).Dispose()
                                    If oMessage.HasAttachments Then
                                        For Each oAttachment As Mime.Attachment In oMessage.attachments
                                            oAttachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ReadIncident()
                                ' DeleteMessages takes a message set as text. CStr(i) names just
                                ' message i.
                                If Not IncidentStoreFailed Then Imap.DeleteMessages(CStr(i))
                                ProcessedCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Me.Refresh()
                            Else
                                Imap.DeleteMessages(CStr(i))
                                EmailDeleteCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = EmailDeleteCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            Imap.DeleteMessages(CStr(i))
                            EmailDeleteCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = EmailDeleteCount.ToString
                            Me.Refresh()
                        End If
                        InboxCountTextBox.Text = (NumberOfMessages - EmailDeleteCount - ProcessedCount).ToString
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    Try
                        ' Close is called on the selected folder before the session is dropped. As
                        ' in the POP3 branch, errors here are ignored.
                        Imap.Close()
                        Imap.Disconnect()
                    Catch
                    End Try
                    If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            ' Any connection, login or download failure ends the run with the error in the log.
            ' Messages handled before the failure keep the outcome already applied to them.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            GetMailButton.Enabled = True
            Try
                ' Covers paths that left a session open, such as an exception part-way through the
                ' loop. Errors while disconnecting are ignored, so Finally cannot throw.
                If Pop3 IsNot Nothing AndAlso Pop3.IsConnected Then Pop3.Disconnect()
                If Imap IsNot Nothing AndAlso Imap.IsConnected Then Imap.Disconnect()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Loads MessageFilePath into RawIncidentListBox and hands off to ParseIncident. A blank item
    ''' is added first, so index 0 is always empty and the file's first line sits at index 1. The
    ''' label searches in ParseIncident depend on this: they read index ListItemIndex - 1 after
    ''' their loops.
    ''' </summary>
    Private Sub ReadIncident()
        ' Cleared here so a failure flagged for the previous message cannot keep the current one
        ' on the server.
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Add("")
            Dim sr As New System.IO.StreamReader(MessageFilePath)
            Do While Not sr.EndOfStream
                RawIncidentListBox.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            sr.Dispose()
            ParseIncident()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Turns the lines in RawIncidentListBox into the Friend fields, then runs the numbering,
    ''' lookup, display, duplicate and insert steps in that order. Each section has its own Try.
    ''' Some failures only log and continue; others (no close marker, unreadable incident number)
    ''' leave the Sub so nothing is stored. The order of the final calls matters: the number needs
    ''' ReportYear, the zip lookup needs Municipality, and the insert needs DuplicateIncident.
    ''' </summary>
    Private Sub ParseIncident()

        Dim CurrentLine As String = ""
        Dim CurrentIndex As Integer = 0
        Dim IndexCount As Integer = 0
        Dim LineLength As Integer = 0
        Dim TotalLineCount As Integer = RawIncidentListBox.Items.Count()
        Dim ListItemIndex As Integer = 1


        ' Every field is reset so that values from the previous message cannot leak into this one
        ' when its report lacks a section.
        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        ReportYear = String.Empty
        Description = String.Empty
        LocationName = String.Empty

        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Apt = String.Empty

        Municipality = String.Empty
        ZipCode = String.Empty
        State = String.Empty
        CrossStreet = String.Empty
        ' Default for a street address. The location parser sets "2" for an "@" intersection.
        Direction = "1"

        ' CDate(Nothing) gives the default Date (year 1). A report without a "Start Date:" line
        ' keeps that value in all four date columns.
        DispatchDate = CDate(Nothing)
        DispatchTime = String.Empty
        EnrouteDate = CDate(Nothing)
        EnrouteTime = String.Empty
        OnsceneDate = CDate(Nothing)
        OnsceneTime = String.Empty
        CloseDate = CDate(Nothing)
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty

        DuplicateIncident = False

        '=======================================================================================================================================================================================
        'Check For Close Report
        '========================================================================================================================================================================================
        Try
            ' Search pattern repeated in each section: read the line at the index, then advance,
            ' until a line contains the label or the index reaches the last item. The line just
            ' read then sits at ListItemIndex - 1. Example: for items "", "Header", "Situation:
            ' FIRE", reads at 0, 1 and 2 stop with index 3, and item 2 is re-read. With an empty
            ' file only the blank item exists, index - 1 is -1, and the catch below abandons the
            ' report.
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            Do Until CurrentLine.Contains("Situation:") Or ListItemIndex >= TotalLineCount - 1
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ListItemIndex += 1
            Loop
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex - 1))
            ' Only reports carrying a "Situation:" line are treated as close reports. Anything
            ' else leaves before numbering or storing, and IncidentStoreFailed stays False.
            If Not CurrentLine.Contains("Situation:") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            LogListBox.Items.Add("ERROR READING INCIDENT REPORT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '=======================================================================================================================================================================================
        'Read Dispatch Dates
        '========================================================================================================================================================================================
        Try
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            Do Until CurrentLine.Contains("Start Date:") Or ListItemIndex >= TotalLineCount - 1
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ListItemIndex += 1
            Loop
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex - 1))
            If CurrentLine.Contains("Start Date:") Then
                LineLength = CurrentLine.Length
                If LineLength > 10 Then
                    CurrentIndex = CurrentLine.IndexOf("Start Date:")
                    ' IndexOf is zero-based and Mid is one-based. With the label at index 0, start
                    ' 12 is the first character after "Start Date:" (11 characters) and its
                    ' following space. The next 10 characters are parsed as the date.
                    DispatchDate = CDate(Trim(Mid(CurrentLine, CurrentIndex + 12, 10)).Trim)
                    ' The round trip through ToShortDateString drops any time part, so only the
                    ' calendar date is stored.
                    DispatchDate = CDate(DispatchDate.ToShortDateString)
                End If
            End If
            ' The report gives a single date, so all four stages share it and only their times
            ' differ.
            EnrouteDate = DispatchDate
            OnsceneDate = DispatchDate
            CloseDate = DispatchDate

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT DATE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '=======================================================================================================================================================================================
        'Read Incident Number
        '========================================================================================================================================================================================
        Try
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            Do Until CurrentLine.Contains("Event No:") Or ListItemIndex >= TotalLineCount - 1
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ListItemIndex += 1
            Loop
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex - 1))
            If CurrentLine.Contains("Event No:") Then
                LineLength = CurrentLine.Length
                If LineLength > 10 Then
                    CurrentIndex = CurrentLine.IndexOf("Event No:")
                    ' "Event No:" is 9 characters, so CurrentIndex + 10 starts right after it, and
                    ' up to 40 characters are taken. Example: "Event No: E1234   Start Date: ..."
                    ' gives "E1234   Start Date: ...". The code below cuts that at "Start" to get
                    ' "E1234", and ReportYear becomes "12".
                    LocalIncidentNumber = Trim(Mid(CurrentLine, CurrentIndex + 10, 40)).Trim
                    ' When "Start" is not on this line, the 40-character text is kept as it is and
                    ' ReportYear stays empty.
                    If LocalIncidentNumber.Contains("Start") Then
                        IndexCount = LocalIncidentNumber.IndexOf("Start")
                        LocalIncidentNumber = Trim(Mid(LocalIncidentNumber, 1, IndexCount - 1)).Trim
                        ReportYear = Trim(Mid(LocalIncidentNumber, 2, 2)).Trim
                    End If
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            ' Unlike the other sections, a failure here leaves the Sub, so no row is inserted for
            ' this report.
            Exit Sub
        End Try

        '=======================================================================================================================================================================================
        'Read Description
        '========================================================================================================================================================================================
        Try
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            Do Until CurrentLine.Contains("Situation:") Or ListItemIndex >= TotalLineCount - 1
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ListItemIndex += 1
            Loop
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex - 1))
            LineLength = CurrentLine.Length
            If LineLength > 10 AndAlso CurrentLine.Contains("Situation:") Then
                CurrentIndex = CurrentLine.IndexOf("Situation:")
                ' "Situation:" is 10 characters, so CurrentIndex + 11 starts just past it. The
                ' description is capped at 25 characters.
                Description = Trim(Mid(CurrentLine, CurrentIndex + 11, 25)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '=======================================================================================================================================================================================
        'Parse Location Report Line
        '========================================================================================================================================================================================
        Try
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            IndexCount = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            Do Until CurrentLine.Contains("Location:") Or ListItemIndex >= TotalLineCount - 1
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ListItemIndex += 1
            Loop
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex - 1))
            LineLength = CurrentLine.Length
            If LineLength > 10 AndAlso CurrentLine.Contains("Location:") Then
                CurrentIndex = CurrentLine.IndexOf("Location:")
                ' "Location:" is 9 characters, so CurrentIndex + 10 starts just past it, and up to
                ' 75 characters of the address are kept for the splitting below.
                CurrentLine = Trim(Mid(CurrentLine, CurrentIndex + 10, 75)).Trim
                ' An "@" marks an intersection. Text before it is the street, up to 25 characters
                ' after it are the cross street, and no house number is recorded.
                If CurrentLine.Contains("@") Then
                    CurrentIndex = CurrentLine.IndexOf("@")
                    StreetName = Trim(Mid(CurrentLine, 1, CurrentIndex)).Trim
                    CrossStreet = Trim(Mid(CurrentLine, CurrentIndex + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    Direction = "1"
                    CrossStreet = ""
                    ' Text up to and including the first comma is dropped. "Town Hall, 12 MAIN ST"
                    ' becomes "12 MAIN ST".
                    If CurrentLine.Contains(",") Then
                        CurrentIndex = CurrentLine.IndexOf(",")
                        CurrentLine = Trim(Mid(CurrentLine, CurrentIndex + 2, 75)).Trim
                    End If
                    ' Apt takes up to 10 characters from the match position, and the address keeps
                    ' only the text before it. LOT is tested after APT, so a LOT match replaces an
                    ' APT value.
                    Dim UnitMatch = FindUnitWord(CurrentLine, "APT", False)
                    If UnitMatch.Success Then
                        IndexCount = UnitMatch.Index
                        Apt = Trim(Mid(CurrentLine, IndexCount, 10)).Trim
                        CurrentLine = Trim(Mid(CurrentLine, 1, IndexCount - 1)).Trim
                    End If
                    UnitMatch = FindUnitWord(CurrentLine, "LOT", False)
                    If UnitMatch.Success Then
                        IndexCount = UnitMatch.Index
                        Apt = Trim(Mid(CurrentLine, IndexCount, 10)).Trim
                        CurrentLine = Trim(Mid(CurrentLine, 1, IndexCount - 1)).Trim
                    End If
                    CurrentIndex = 0
                    ' Splits at the first space. Math.Max turns a missing space (-1) into 0, so
                    ' the number is empty and the whole text becomes the name. "12 MAIN ST" gives
                    ' number "12" and name "MAIN ST".
                    CurrentIndex = CurrentLine.IndexOf(" ")
                    StreetNumber = Trim(Mid(CurrentLine, 1, Math.Max(CurrentIndex, 0))).Trim
                    StreetName = Trim(Mid(CurrentLine, Math.Max(CurrentIndex, 0) + 1, 50)).Trim
                    ' A first word with no digit ("MAIN ST") is part of the name, so the whole
                    ' text is restored as the name. A word with a digit that is not numeric, such
                    ' as "12A", is dropped and the rest stays as the name.
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(CurrentLine, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If
                ' Prefix checks run in sequence on the shrinking name, so the last one that
                ' matches decides StreetPrefix. Two-letter tests use two characters and cannot
                ' match "NE MAIN", because "NE" is not "N ". These checks apply to intersection
                ' streets too.
                If Mid(StreetName, 1, 2).Contains("N ") Then
                    StreetPrefix = "N"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("S ") Then
                    StreetPrefix = "S"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("E ") Then
                    StreetPrefix = "E"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("W ") Then
                    StreetPrefix = "W"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NE ") Then
                    StreetPrefix = "NE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NW ") Then
                    StreetPrefix = "NW"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SE ") Then
                    StreetPrefix = "SE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SW ") Then
                    StreetPrefix = "SW"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                LineLength = StreetName.Length

                ' Suffix tests look at the last three, then the last two, characters measured
                ' against the length taken before any stripping. Example: "MAIN ST NE" (10
                ' characters) has " NE" at position 8, so the suffix is NE and the name becomes
                ' "MAIN ST". The two-character tests then read past the shorter name, find
                ' nothing, and make no further change.
                If LineLength >= 4 Then
                    If Mid(StreetName, LineLength - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If

                    ' Length is measured again after suffix removal. The street type is the last
                    ' word when it is 2, 3 or 4 characters long. "MAIN ST" (7 characters) has a
                    ' space at position 5, giving type "ST" and name "MAIN". "MAIN AVE" gives
                    ' "AVE", and "MAIN BLVD" gives "BLVD".
                    LineLength = StreetName.Length
                    If LineLength >= 4 Then
                        If Mid(StreetName, LineLength - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                            End If
                        ElseIf Mid(StreetName, LineLength - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, LineLength - 4).Trim
                            End If
                        ElseIf LineLength >= 5 AndAlso Mid(StreetName, LineLength - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                            End If
                        End If
                    End If
                    ' A numeric last word is a route number, not a type. "ROUTE 12" keeps its full
                    ' name, and the type "12" is cleared here.
                    If IsNumeric(StreetType) Then StreetType = ""

                End If

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '=======================================================================================================================================================================================
        'Parse Manicipality from Location Report Line
        '========================================================================================================================================================================================
        Try
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            ' ListItemIndex still points one past the location line after that section's loop, so
            ' + 1 reads the second line after it. Text before the last "-" becomes the
            ' municipality: "Springfield - X" gives "Springfield".
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex + 1))
            LineLength = CurrentLine.Length
            If LineLength > 10 AndAlso CurrentLine.Contains("-") Then
                CurrentIndex = CurrentLine.LastIndexOf("-")
                Municipality = Trim(Mid(CurrentLine, 1, CurrentIndex)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '=======================================================================================================================================================================================
        'Read Apparatus 
        '========================================================================================================================================================================================
        Try
            ' Unit names come from the comma-separated Apparatus box. Entries are used exactly as
            ' typed between the commas, and matching is case-sensitive.
            Dim FireApparatus As String() = Split(ApparatusTextBox.Text, ",", -1, CompareMethod.Binary)
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            ' Finds the column header containing both "Enroute" and "Arrived". The scan of unit
            ' rows then starts at the line after it.
            Do Until (CurrentLine.Contains("Enroute") And CurrentLine.Contains("Arrived")) Or ListItemIndex >= TotalLineCount - 1
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ListItemIndex += 1
            Loop

            Do Until ListItemIndex >= TotalLineCount
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                Try
                    For Each Fire_Truck As String In FireApparatus
                        If LineStartsWithUnit(CurrentLine, Fire_Truck) Then
                            CurrentIndex = CurrentLine.IndexOf(":")
                            ' Times sit in fixed columns 9 characters apart, measured from the
                            ' first colon. If the colon is at zero-based index 10, Mid(…, 9, 5)
                            ' covers indexes 8 to 12, which is "HH:MM". The enroute and onscene
                            ' times start 9 and 18 characters further along.
                            Dim DispatchTimeLine As String = Trim(Mid(CurrentLine, CurrentIndex + -1, 5)).Trim
                            Dim EnrouteTimeLine As String = Trim(Mid(CurrentLine, CurrentIndex + 8, 5)).Trim
                            Dim OnsceneTimeLine As String = Trim(Mid(CurrentLine, CurrentIndex + 17, 5)).Trim
                            ' Across all listed units, the earliest dispatch, enroute and onscene
                            ' times are kept by string comparison. "14:05" beats "14:12". Blank
                            ' cells never replace a value.
                            If (DispatchTime > DispatchTimeLine Or DispatchTime = "") And DispatchTimeLine <> "" Then DispatchTime = DispatchTimeLine
                            If (EnrouteTime > EnrouteTimeLine Or EnrouteTime = "") And EnrouteTimeLine <> "" Then EnrouteTime = EnrouteTimeLine
                            If (OnsceneTime > OnsceneTimeLine Or OnsceneTime = "") And OnsceneTimeLine <> "" Then OnsceneTime = OnsceneTimeLine
                        End If
                    Next
                Catch : End Try

                Try
                    For Each Fire_Truck As String In FireApparatus
                        If LineStartsWithUnit(CurrentLine, Fire_Truck) Then
                            ' The close time is the five characters ending just before the last
                            ' colon on the row. For a trailing time written with seconds, such as
                            ' 22:41:07, this gives 22:41. The latest close time across units is
                            ' kept.
                            CurrentIndex = CurrentLine.LastIndexOf(":")
                            Dim ClosedTimeLine As String = Trim(Mid(CurrentLine, CurrentIndex - 4, 5)).Trim
                            If (CloseTime < ClosedTimeLine Or CloseTime = "") And ClosedTimeLine <> "" Then CloseTime = ClosedTimeLine
                        End If
                    Next
                Catch : End Try
                ListItemIndex += 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add(DateAndTime.Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '=======================================================================================================================================================================================
        'Save Entire Report to Naritive
        '========================================================================================================================================================================================
        Try
            ListItemIndex = 0
            CurrentLine = ""
            LineLength = 0
            CurrentIndex = 0
            CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
            Do Until ListItemIndex >= TotalLineCount
                CurrentLine = CStr(RawIncidentListBox.Items.Item(ListItemIndex))
                ' The whole report, each line trimmed and joined with CRLF, is kept as the
                ' narrative and stored in the RipAndRun column. The leading blank item makes the
                ' narrative begin with an empty line.
                Naritive = Naritive & Trim(CurrentLine) & vbCrLf
                ListItemIndex += 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' These steps run in this order because each reads fields set by the steps before it.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()

    End Sub
    ''' <summary>
    ''' Sets IncidentNumber to one more than the highest stored number starting with ReportYear for
    ''' this customer. With no match it falls back to ReportYear followed by "00001". Example: for
    ''' ReportYear "21", a stored maximum of 2100057 gives "2100058"; with no rows it gives
    ''' "2100001".
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            IncidentNumber = ReportYear & "00001"

            Using SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection.Open()
                Dim Query As String = "SELECT MAX(IncidentNFIRS) FROM Incidents " & "WHERE Left(IncidentNFIRS,2) = @ReportYear AND Customers_CustomerID = @Customers_CustomerID"
                Dim QueryCommand As New MySqlCommand(Query, SQLconnection)
                QueryCommand.Parameters.Add("@ReportYear", MySqlDbType.VarChar).Value = ReportYear
                QueryCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
                ' Not binds more loosely than "=", so this reads as Not (IsNumeric(x) = False),
                ' which equals IsNumeric(x). MAX over no rows returns DBNull, which is not
                ' numeric, so the default number stays.
                If Not IsNumeric(QueryCommand.ExecuteScalar) = False Then
                    Dim MaxIncidentNumber As Integer = CInt(QueryCommand.ExecuteScalar)
                    MaxIncidentNumber += 1
                    IncidentNumber = MaxIncidentNumber.ToString
                End If
                SQLconnection.Close()
            End Using
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Fills State and ZipCode from City_ZipCodeList by an exact city match for this customer. When
    ''' several rows match, the last one read wins. When none match, both stay empty from
    ''' ParseIncident's reset.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            ' A municipality shorter than 2 characters, including an empty one, skips the lookup
            ' entirely.
            If Municipality.Length < 2 Then Exit Sub
            Using SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection.Open()

                Dim Query As String = "SELECT State, ZipCode FROM City_ZipCodeList " & "WHERE Customers_CustomerID = @Customers_CustomerID AND City_ZipCodeList.City = @City"
                Dim QueryCommand As New MySqlCommand(Query, SQLconnection)
                QueryCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
                QueryCommand.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
                ' CloseConnection closes the connection when the reader closes. The explicit Close
                ' and Dispose calls after it and the Using block cover the same connection again.
                Dim QueryReader As MySqlDataReader = QueryCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If QueryReader.HasRows Then
                    While QueryReader.Read()
                        State = QueryReader("State").ToString
                        ZipCode = QueryReader("ZipCode").ToString
                    End While
                End If
                QueryReader.Close()
                SQLconnection.Close()
                QueryCommand.Dispose()
                SQLconnection.Dispose()
            End Using
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub
    ''' <summary>
    ''' Flags the report as a duplicate when this customer already has a row with the same local
    ''' number or the same computed NFIRS number. Existence is all that matters, so HasRows decides
    ''' without reading any column.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            ' A local number shorter than 2 characters skips the check, and DuplicateIncident
            ' keeps the False set in ParseIncident.
            If LocalIncidentNumber.Length < 2 Then Exit Sub
            Using SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection.Open()
                Dim Query As String = "SELECT LocalIncidentNumber, IncidentNFIRS  FROM Incidents " + "WHERE (LocalIncidentNumber = @LocalIncidentNumber OR IncidentNFIRS = @IncidentNFIRS) AND Customers_CustomerID = @Customers_CustomerID"
                Dim QueryCommand As New MySqlCommand(Query, SQLconnection)
                QueryCommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
                QueryCommand.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
                QueryCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
                Dim QueryReader As MySqlDataReader
                QueryReader = QueryCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If QueryReader.HasRows = True Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If
                SQLconnection.Close()
                QueryCommand.Dispose()
                SQLconnection.Dispose()
            End Using
        Catch ex As Exception
            ' A failed check marks the store as failed, so GetMailButton_Click keeps this message
            ' on the server.
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a summary of the parsed fields without clearing first. Over one run the list builds
    ''' up every processed report, and the two buttons clear it at the start. Errors are ignored, so
    ''' display problems never stop the insert that follows.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("Incident Number: " + IncidentNumber)
            IncidentListBox.Items.Add("Local Incident Number: " + LocalIncidentNumber)
            IncidentListBox.Items.Add("Dispatch Description: " + Description)
            IncidentListBox.Items.Add("Street Number: " + StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " + StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " + StreetName)
            IncidentListBox.Items.Add("Street Type: " + StreetType)
            IncidentListBox.Items.Add("Street Suffix: " + StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " + CrossStreet)
            IncidentListBox.Items.Add("Municipality: " + Municipality)
            IncidentListBox.Items.Add("Zip Code: " + ZipCode)
            IncidentListBox.Items.Add("Caller Name: " + CallerName)
            IncidentListBox.Items.Add("Caller Phone Number: " + CallerPhone)
            IncidentListBox.Items.Add("Dispatch: " & CStr(DispatchDate) & "  " & DispatchTime)
            IncidentListBox.Items.Add("Enroute: " & CStr(EnrouteDate) & "  " & EnrouteTime)
            IncidentListBox.Items.Add("Onscene: " & CStr(OnsceneDate) & "  " & OnsceneTime)
            IncidentListBox.Items.Add("Close: " & CStr(CloseDate) & "  " & CloseTime)
            IncidentListBox.Items.Add("")
            ' Written before the duplicate check and the insert. The log lines that follow show
            ' whether a row was actually stored.
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Imported")
            Me.Refresh()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the shared fields, unless CheckForDuplicates flagged the
    ''' report. A duplicate is only logged and does not set IncidentStoreFailed, so its email is
    ''' still deleted.
    ''' </summary>
    Private Sub UpdateDatabase()
        Try
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Update As String = "INSERT INTO Incidents " +
                                   "(Customers_CustomerID, " +
                                   "IncidentNFIRS, " +
                                   "LocalIncidentNumber, " +
                                   "DispatchDateNFIRS, " +
                                   "DispatchTimeNFIRS, " +
                                   "EnrouteDateNFIRS, " +
                                   "EnrouteTimeNFIRS, " +
                                   "OnSceneDateNFIRS, " +
                                   "OnsceneTimeNFIRS, " +
                                   "CloseDateNFIRS, " +
                                   "CloseTimeNFIRS, " +
                                   "LocNumberPost, " +
                                   "LocPrefix, " +
                                   "LocStreetName, " +
                                   "LocSuffix, " +
                                   "LocStreetType, " +
                                   "LocCrossStreet, " +
                                   "IncidentDescription, " +
                                   "Name, " +
                                   "Phone, " +
                                   "City, " +
                                   "State, " +
                                   "ZipCode, " +
                                   "Appartment, " +
                                   "RipAndRun, " +
                                   "Direction, " +
                                   "MyFDIDNumber, " +
                                   "MyState) " +
                                   "VALUES  " +
                                   "(@Customers_CustomerID, " +
                                   "@IncidentNFIRS, " +
                                   "@LocalIncidentNumber, " +
                                   "@DispatchDate, " +
                                   "@DispatchTime, " +
                                   "@EnrouteDate, " +
                                   "@EnrouteTime , " +
                                   "@OnSceneDate, " +
                                   "@OnsceneTime, " +
                                   "@CloseDate, " +
                                   "@CloseTime, " +
                                   "@StreetNumber, " +
                                   "@StreetPrefix, " +
                                   "@StreetName, " +
                                   "@StreetSuffix, " +
                                   "@StreetType, " +
                                   "@CrossStreet, " +
                                   "@IncidentDescription, " +
                                   "@CallerName, " +
                                   "@CallerPhoneNumber, " +
                                   "@City, " +
                                   "@State, " +
                                   "@ZipCode, " +
                                   "@Appartment, " +
                                   "@RipAndRun, " +
                                   "@Direction, " +
                                   "@MyFDIDNumber, " +
                                   "@MyState)"
            Dim SQLcommand As New MySqlCommand(Update, SQLconnection)
            SQLcommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            SQLcommand.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            SQLcommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' Date parameters receive the default Date when no "Start Date:" line was parsed. Time
            ' values go in as the "HH:MM" strings collected from the unit rows.
            SQLcommand.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            SQLcommand.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            SQLcommand.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            SQLcommand.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            SQLcommand.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            SQLcommand.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            SQLcommand.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            SQLcommand.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            SQLcommand.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            SQLcommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            SQLcommand.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            SQLcommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            SQLcommand.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            SQLcommand.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            SQLcommand.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            SQLcommand.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            SQLcommand.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            SQLcommand.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            SQLcommand.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            SQLcommand.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            SQLcommand.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            ' The whole report text goes into RipAndRun as LongText, so its length is not limited
            ' by the VarChar columns.
            SQLcommand.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            SQLcommand.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            SQLcommand.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            ' MyState is always the literal "NY", whatever State the zip lookup returned.
            SQLcommand.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"
            SQLconnection.Open()
            ' The inner Finally closes the connection even when ExecuteNonQuery throws. The outer
            ' Catch then records the failure.
            Try
                SQLcommand.ExecuteNonQuery()
            Finally
                SQLconnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch ex As Exception
            ' Keeps the email on the server so a later run can retry the insert.
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Saves edits made to the bound FireStation rows. Validate and EndEdit push pending control
    ''' and binding-source edits into the data set first; without them, UpdateAll would miss the
    ''' value still being typed.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Beep is the only success signal, because nothing is written to the log here.
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Applies the same "Admin" button toggle as MainForm_Load whenever it runs.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)
        Try
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Re-parses whatever the last download left in MessageFilePath, without any mail server. It
    ''' can insert a row, and the duplicate check is what stops the same report being stored twice.
    ''' All errors are swallowed.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ReadIncident()


            If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' When this form closes, re-enables and shows the incident list form if it has been created.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed, so the next use of frmOntario_Importer gets a fresh
    ''' instance and re-reads the frmLogin values in its field initializers.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub


End Class
