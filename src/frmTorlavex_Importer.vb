Imports System.IO
Imports MailBee
Imports MailBee.ImapMail
Imports MailBee.Mime
Imports MailBee.Pop3Mail
Imports MySql.Data.MySqlClient

Public Class frmTorlavex_Importer
    ''' <summary>
    ''' Captured once, when the form instance is constructed, from the login form's default
    ''' instance. Changes made on the login form afterwards are not seen here. CustomerID must be
    ''' numeric text because MainForm_Load passes it through CInt.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' FDID is a field rather than a constant. ParseIncident rewrites some codes in place, and FDID
    ''' followed by "]" is the marker used to find the local incident number in each message body.
    ''' </summary>
    Dim FDID As String = frmLogin.DepartmentFDID

    ''' <summary>
    ''' Every downloaded message body is written to this one file and read straight back by
    ''' ReadIncident, so only the current message is ever on disk. ParseIncidentButton_Click
    ''' re-reads whatever was saved last.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' All attachments of a message are saved to this single path with overwrite on. After a
    ''' message with several attachments, the file holds only the last one saved.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    ''' <summary>
    ''' Load order: the list boxes are cleared, the MailBee licence is set before any mail client is
    ''' created, FireStation rows for this customer are loaded, the button pair is chosen from the
    ''' subject filter, and then the database is probed. Any exception stops the remaining steps and
    ''' is shown in a message box.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.[Global].LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            ' CInt throws on a non-numeric CustomerID, which jumps to the catch and skips both the
            ' button toggle and TestDatabaseConnection.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(CustomerID))
            ' The literal subject filter "Admin" switches the form to manual mode. Mail fetching
            ' is hidden, and ParseIncidentButton re-parses the saved message file instead.
            If SubjectLineFilterTextBox.Text = "Admin" Then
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
    ''' Opens and immediately closes a connection purely as a probe. GetMailButton is disabled first
    ''' and re-enabled only after a successful open, so a failed probe leaves the button disabled
    ''' and logs the failure.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            conn.Close()
            conn.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

#Region "Get Mail"

    ''' <summary>
    ''' Downloads up to 25 messages from a POP3 or IMAP inbox and filters them by sender and
    ''' subject. Each accepted body is written to MessageFilePath and handed to ReadIncident, and
    ''' messages that were rejected or stored are then deleted. Deletion takes effect when the
    ''' session ends: POP3 commits deletions on QUIT and IMAP's Close expunges flagged messages, so
    ''' message numbers stay stable throughout the loop.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click

        ' Both clients are declared outside the Try so that the Finally block can disconnect
        ' whichever one was connected.
        Dim Pop3Client As Pop3 = Nothing
        Dim ImapClient As Imap = Nothing
        Try
            ' Checked before touching the UI, so an offline machine leaves the previous log and
            ' counters on screen.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()

            ' Both clients are created regardless of the chosen server type; only one of them is
            ' ever connected.
            Pop3Client = New Pop3    'use with POP
            ImapClient = New Imap    'use with IMAP

            Dim InboxMessageNumber As Integer = 1

            Dim POPServer As String = PopHostTextBox.Text
            Dim UserName As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectLineFilter As String = SubjectLineFilterTextBox.Text
            ' The same port control serves both POP and IMAP, so it must match whichever protocol
            ' the host name selects.
            Dim PortNumber As Integer = Convert.ToInt32(popPortNumber.Value)
            Dim FromAddress As String = String.Empty
            Dim ToAddress As String = String.Empty
            Dim SubjectLine As String = String.Empty
            Dim ProcessedCount As Integer = 0
            Dim DeletedCount As Integer = 0
            ' Upper bound per click. A mailbox with more than 25 messages keeps the rest for the
            ' next click.
            Dim NumberOfEmailsToProcess As Integer = 25
            Dim LogFilePath As String = ApplicationPath & "\Data\POP_log.txt"
            ' The protocol is inferred from the host text: any host containing "IMAP" in any
            ' letter case uses IMAP, and everything else uses POP3.
            Dim MailServerType As String = "POP"

            '******************************************************
            'Determine mail server type
            '******************************************************

            If POPServer.ToUpper.Contains("IMAP") Then MailServerType = "IMAP"

#Region "POP"
            If MailServerType = "POP" Then

                ' The POP3 protocol trace goes to POP_log.txt and is cleared on each run. Logging
                ' is switched off automatically if a MailBee call throws.
                Pop3Client.Log.Enabled = True
                Pop3Client.Log.Filename = LogFilePath
                Pop3Client.Log.DisableOnException = True
                Pop3Client.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                Pop3Client.Connect(POPServer, PortNumber, False)
                Pop3Client.Login(UserName, Password, AuthenticationMethods.Auto)

                ' POP3 numbers messages from 1 to InboxMessageCount, and the loop below uses those
                ' numbers directly as j.
                InboxMessageNumber = Pop3Client.InboxMessageCount

                InboxCountTextBox.Text = InboxMessageNumber.ToString()

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()

                If InboxMessageNumber > 0 Then

                    ' Example: with 40 waiting, the count stays 25 and messages 1 to 25 are
                    ' processed; with 7 waiting, all 7 are.
                    If InboxMessageNumber <= 25 Then NumberOfEmailsToProcess = InboxMessageNumber

                    For j As Integer = 1 To NumberOfEmailsToProcess

                        ' From.Email is the bare address part of the sender, so AcceptEmailFrom
                        ' must be entered as an address without a display name. Trimming is
                        ' applied only to the downloaded value.
                        FromAddress = Pop3Client.DownloadMessageHeader(j).From.Email.Trim
                        ToAddress = Pop3Client.DownloadMessageHeader(j).To.AsString.Trim
                        SubjectLine = Pop3Client.DownloadMessageHeader(j).Subject.Trim

                        LogListBox.Items.Add("From: " & FromAddress)
                        LogListBox.Items.Add("Subject: " & SubjectLine)

                        ''***********************************************************
                        ''***********************************************************
                        If FromAddress = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            ' The sender test on the line above is plain string equality against
                            ' AcceptEmailFrom; this subject test is a case-sensitive substring
                            ' match. An empty filter accepts everything. A message failing either
                            ' test is deleted without its body being read.
                            If SubjectLine.Contains(SubjectLineFilter) Or SubjectLineFilter = "" Then


                                ' Declared As Object, so MakePlainBodyFromHtmlBody, bodyPlainText,
                                ' HasAttachments and attachments are resolved by late binding at
                                ' run time, where VB matches member names without regard to case.
                                Dim mmMessage As Object = Pop3Client.DownloadEntireMessage(j)

                                ' Builds the plain-text body from the HTML part so the parser
                                ' always works on text lines.
                                mmMessage.MakePlainBodyFromHtmlBody()
                                Dim msg_body As String = mmMessage.bodyPlainText.ToString

                                'save text body to txt file
                                Try
                                    If Not File.Exists(MessageFilePath) Then File.Create(MessageFilePath).Dispose()
                                    ' OpenMode.Output truncates the file, so the previous
                                    ' message's text is replaced rather than appended. File number
                                    ' 3 is released by FileClose before ReadIncident opens the
                                    ' same path.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, msg_body)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' On a write failure the message is neither parsed, counted
                                    ' nor deleted, so it stays in the mailbox for the next run.
                                    Continue For
                                End Try

                                'Save Attachment
                                Try

                                    If Not File.Exists(AttachmentFilePath) Then File.Create(AttachmentFilePath).Dispose()


                                    ' Attachment failures are only logged and parsing still runs,
                                    ' because ReadIncident reads only the body file.
                                    If mmMessage.HasAttachments Then

                                        For Each att As MailBee.Mime.Attachment In mmMessage.attachments
                                            att.Save(AttachmentFilePath, True)
                                        Next

                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)

                                End Try

                                ' ReadIncident resets IncidentStoreFailed, which is set only when
                                ' the duplicate check or the incident insert throws. Bodies that
                                ' are not close reports, bodies whose number cannot be read, and
                                ' genuine duplicates all leave it False, so those messages are
                                ' deleted too. Only database failures keep a message on the server
                                ' for a retry.
                                ReadIncident()
                                If Not IncidentStoreFailed Then Pop3Client.DeleteMessage(j)
                                ' ProcessedCount counts every accepted message, including ones
                                ' kept on the server after a failed store.
                                ProcessedCount = ProcessedCount + 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Refresh()
                            Else
                                ' In POP3 a deleted message is only marked until Disconnect sends
                                ' QUIT. Numbering of the remaining messages does not shift
                                ' mid-session, so j keeps addressing the right message.
                                Pop3Client.DeleteMessage(j)
                                DeletedCount = DeletedCount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeletedCount.ToString
                                Refresh()
                            End If
                        Else
                            ' Sender rejections and subject rejections share DeletedCount, and
                            ' both are shown in UnknowSenderCountTextBox.
                            Pop3Client.DeleteMessage(j)
                            DeletedCount = DeletedCount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedCount.ToString
                            Refresh()
                        End If
                        ''***************************************************************
                        ''***************************************************************
                        InboxCountTextBox.Text = (InboxMessageNumber - DeletedCount - ProcessedCount).ToString
                        ' DoEvents lets the form repaint and process input between messages; the
                        ' button is already disabled, so it cannot start a second import.
                        Application.DoEvents()
                    Next

                    Try
                        ' Ending the session here is what commits the POP3 deletions. Errors while
                        ' disconnecting are ignored because every message has already been
                        ' handled.
                        Pop3Client.Disconnect()
                    Catch
                    End Try

                    ' The incidents form's list is reloaded only if its window has already been
                    ' created.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    ' With an empty mailbox nothing is downloaded, and the still-open session is
                    ' closed by the Finally block.
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            Else
#End Region

#Region "IMAP"
                ' Same trace settings as the POP branch, written to the same log file.
                ImapClient.Log.Enabled = True
                ImapClient.Log.Filename = LogFilePath
                ImapClient.Log.DisableOnException = True
                ImapClient.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                ImapClient.Connect(POPServer, PortNumber)
                ImapClient.Login(UserName, Password, AuthenticationMethods.Auto)
                ' Only the Inbox folder is read; MessageCount is the count for the folder selected
                ' here.
                ImapClient.SelectFolder("Inbox")

                InboxMessageNumber = ImapClient.MessageCount

                InboxCountTextBox.Text = InboxMessageNumber.ToString()

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()

                If InboxMessageNumber > 0 Then

                    If InboxMessageNumber <= 25 Then NumberOfEmailsToProcess = InboxMessageNumber

                    ' One round trip fetches headers for sequence numbers 1 through N. The False
                    ' argument makes the range sequence numbers rather than UIDs. The returned
                    ' collection is zero-based, hence j - 1 below, while j itself remains the
                    ' server's sequence number.
                    Dim msgCollection As MailBee.Mime.MailMessageCollection = ImapClient.DownloadMessageHeaders("1:" & NumberOfEmailsToProcess.ToString, False)
                    For j As Integer = 1 To NumberOfEmailsToProcess

                        ' From.Email is the bare address, so the sender filter behaves exactly as
                        ' in the POP branch.
                        FromAddress = msgCollection(j - 1).From.Email.Trim
                        ToAddress = msgCollection(j - 1).To.ToString().Trim
                        SubjectLine = msgCollection(j - 1).Subject.ToString().Trim

                        LogListBox.Items.Add("From: " & FromAddress)
                        LogListBox.Items.Add("Subject: " & SubjectLine)

                        ''***********************************************************
                        ''***********************************************************
                        If FromAddress = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If SubjectLine.Contains(SubjectLineFilter) Or SubjectLineFilter = "" Then

                                'Retrieve the whole msg body
                                Dim mmMessage As Object = ImapClient.DownloadEntireMessage(j, False)

                                ' Same plain-text conversion as the POP branch, so both protocols
                                ' feed identical text to the parser.
                                mmMessage.MakePlainBodyFromHtmlBody()
                                Dim msg_body As String = mmMessage.bodyPlainText.ToString

                                'save text body to txt file
                                Try
                                    If Not File.Exists(MessageFilePath) Then File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, msg_body)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                'Save Attachment
                                Try

                                    If Not File.Exists(AttachmentFilePath) Then File.Create(AttachmentFilePath).Dispose()


                                    If mmMessage.HasAttachments Then

                                        For Each att As MailBee.Mime.Attachment In mmMessage.attachments
                                            att.Save(AttachmentFilePath, True)
                                        Next

                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)

                                End Try

                                ' Same deletion rule as the POP branch: IncidentStoreFailed is
                                ' True only after a database failure in the duplicate check or the
                                ' insert.
                                ReadIncident()

                                ' DeleteMessages with False flags sequence number j for deletion.
                                ' The message is removed only when Close expunges the folder, so
                                ' later sequence numbers in this loop do not shift.
                                If Not IncidentStoreFailed Then ImapClient.DeleteMessages(j, False)
                                ProcessedCount = ProcessedCount + 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Refresh()
                            Else
                                ImapClient.DeleteMessages(j, False)
                                DeletedCount = DeletedCount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeletedCount.ToString
                                Refresh()
                            End If
                        Else
                            ImapClient.DeleteMessages(j, False)
                            DeletedCount = DeletedCount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedCount.ToString
                            Refresh()
                        End If
                        ''***************************************************************
                        ''***************************************************************
                        InboxCountTextBox.Text = (InboxMessageNumber - DeletedCount - ProcessedCount).ToString
                        Application.DoEvents()
                    Next

                    Try
                        ' Close expunges the messages flagged above from the selected folder
                        ' before Disconnect ends the session; errors are ignored.
                        ImapClient.Close()
                        ImapClient.Disconnect()
                    Catch
                    End Try

                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If
#End Region

            End If


        Catch ex As Exception
            ' Any exception aborts the rest of the batch, and messages already handled keep their
            ' outcome. The error is written only to the log, with no message box.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)

            Me.Cursor = Cursors.Default
        Finally
            ' Runs on every exit path, including the early return when the network is down and
            ' failures mid-batch. The button is re-enabled and any session still connected is
            ' closed, with errors ignored.
            GetMailButton.Enabled = True
            Try
                If Pop3Client IsNot Nothing AndAlso Pop3Client.IsConnected Then Pop3Client.Disconnect()
                If ImapClient IsNot Nothing AndAlso ImapClient.IsConnected Then ImapClient.Disconnect()
            Catch
            End Try
        End Try

    End Sub
#End Region

#Region "Read Incident"

    ''' <summary>
    ''' Per-incident working state shared by ParseIncident, the lookups and the insert methods.
    ''' ParseIncident resets this group at its start, so no value carries over from one message to
    ''' the next.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A Date set to Nothing holds DateTime.MinValue. The unit-time code compares against Nothing
    ''' to mean "no time found".
    ''' </summary>
    Dim incident_create As Date = Nothing
    Dim incident_clear As Date = Nothing
    Dim myIncidentID As String = String.Empty
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Reset by ReadIncident and read by GetMailButton_Click after ReadIncident returns, to decide
    ''' whether the message may be deleted.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False

    Dim incident_location As String = String.Empty
    Dim Municipality As String = String.Empty
    Dim County As String = String.Empty
    Dim Country As String = String.Empty
    Dim State As String = String.Empty
    Dim ZipCode As String = String.Empty
    Dim LocationName As String = String.Empty
    Dim StreetPrefix As String = String.Empty
    Dim StreetNumber As String = String.Empty
    Dim StreetName As String = String.Empty
    Dim StreetSuffix As String = String.Empty
    Dim StreetType As String = String.Empty
    Dim PlaceType As String = String.Empty
    Dim StructureName As String = String.Empty
    Dim Site1 As String = String.Empty
    Dim Subsite1 As String = String.Empty
    Dim UnitPrefix As String = String.Empty
    Dim UnitValue As String = String.Empty
    Dim DirOfTravel As String = String.Empty
    Dim DistanceMarker As String = String.Empty
    Dim Description As String = String.Empty
    Dim CrossStreet As String = String.Empty
    Dim IncidentCloseReport As String = String.Empty
    Dim GpsPoint As String = String.Empty

    Dim CommandEstablished As Date = Nothing
    Dim CompletedSizeup As Date = Nothing
    Dim ExtricationComplete As Date = Nothing
    Dim SuppressionComplete As Date = Nothing
    Dim WaterOnFire As Date = Nothing
    Dim PriSearchBegin As Date = Nothing
    Dim PriSearchCompleted As Date = Nothing
    Dim FireUnderControl As Date = Nothing
    Dim FireKnockedDown As Date = Nothing

    ''' <summary>
    ''' Describe the single apparatus currently being written by InsertUnitResponceTimes.
    ''' ReadUnitTimes fills these per apparatus name and clears the times before each one.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty
    Dim UnitDispatch As Date = Nothing
    Dim UnitEnroute As Date = Nothing
    Dim UnitOnscene As Date = Nothing
    Dim UnitClear As Date = Nothing
    Dim UnitStaging As Date = Nothing
    Dim UnitCanceled As Date = Nothing
    Dim at_patient As Date = Nothing
    Dim enroute_to_hospital As Date = Nothing
    Dim arrived_at_hospital As Date = Nothing
    Dim transfer_to_agency As Date = Nothing
    Dim transfer_to_facility As Date = Nothing
    Dim hospital_cleared As Date = Nothing
    Dim hospital_destination As String = String.Empty


    ''' <summary>
    ''' Loads the saved message body into RawIncidentListBox, which serves as the working line array
    ''' for every later parse step, then runs ParseIncident.
    ''' </summary>
    Private Sub ReadIncident()
        ' Reset here rather than in ParseIncident so the flag reflects only the current message
        ' when the caller checks it, even if reading fails.
        IncidentStoreFailed = False
        Try

            RawIncidentListBox.Items.Clear()

            Dim sr As StreamReader = New StreamReader(MessageFilePath)
            Do While sr.EndOfStream = False
                Dim someString As String = sr.ReadLine()
                ' Lines of four characters or fewer, blank ones included, are dropped. Every "next
                ' line" lookup in ParseIncident therefore counts only the kept lines.
                If someString.Length > 4 Then RawIncidentListBox.Items.Add(someString)
            Loop
            sr.Close()
            sr.Dispose()

            ParseIncident()
        Catch ex As Exception
            ' A read error skips parsing and leaves IncidentStoreFailed False.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Extracts the incident by repeating one pattern: scan from the top for a marker, then cut
    ''' text at fixed offsets from it with 1-based Mid. Each field block has its own Try, so a
    ''' failure is logged and later fields still parse. The report check, the incident numbers and
    ''' the two time scans return early instead. The method ends with the lookups, display,
    ''' duplicate check and insert.
    ''' </summary>
    Private Sub ParseIncident()

        Dim TextLine As String = ""
        Dim LineStart As Integer = 0
        Dim LineLength As Integer = 0
        Dim ItemCount As Integer = RawIncidentListBox.Items.Count
        Dim X As Integer = 1

        '**********************************************************************
        '**********************************************************************

        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_clear = Nothing
        myIncidentID = String.Empty
        DuplicateIncident = False

        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country are fixed for every imported incident rather than parsed from the
        ' message.
        County = "TORLAVEX"
        Country = "US"
        State = String.Empty
        ZipCode = String.Empty
        LocationName = String.Empty
        StreetPrefix = String.Empty
        StreetNumber = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        PlaceType = String.Empty
        StructureName = String.Empty
        Site1 = String.Empty
        Subsite1 = String.Empty
        UnitPrefix = String.Empty
        UnitValue = String.Empty
        DirOfTravel = String.Empty
        DistanceMarker = String.Empty
        Description = String.Empty
        CrossStreet = String.Empty
        IncidentCloseReport = String.Empty
        GpsPoint = String.Empty

        '**********************************************************************
        '**********************************************************************
        'Test for the end of the report

        Try
            X = 0
            TextLine = ""

            TextLine = RawIncidentListBox.Items.Item(X)

            ' Example: lines "A", "Incident Report", "B" (ItemCount 3). The loop reads item 0
            ' (X=1), then item 1 (X=2), then stops on the match with TextLine = item 1 and X = 2.
            Do Until TextLine.Contains("Incident Report") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            ' A message without "Incident Report" is treated as not being the close report and
            ' skipped. IncidentStoreFailed stays False, so the caller still deletes it.
            If Not TextLine.Contains("Incident Report") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("This incident is not the close" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '**********************************************************************
        '**********************************************************************
        If FDID = "TEST2" Then FDID = "33050"
        ' FDID is a form field, so these rewrites persist for later messages in this session. Each
        ' target code differs from every source code, so applying them again changes nothing.
        If FDID = "Barnv" Then FDID = "33057"
        If FDID = "Holln" Then FDID = "33057"

        ' Default municipality for one department; it is replaced if the address line later
        ' carries a ", town" part.
        If FDID = "33033" Then Municipality = "REMSEN"

        Try
            X = 0
            TextLine = ""
            LineStart = 0
            LineLength = 0

            TextLine = RawIncidentListBox.Items.Item(X)

            ' The local incident number sits immediately before FDID followed by "]".
            Do Until TextLine.Contains(FDID & "]") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            LineLength = TextLine.Length

            ' If the last line scanned has 10 characters or fewer, LocalIncidentNumber stays empty
            ' without a log entry here. The next block then reports the failure and stops.
            If LineLength > 10 Then
                If TextLine.Contains(FDID & "]") Then
                    LineStart = TextLine.IndexOf(FDID & "]")
                    ' IndexOf is 0-based and Mid is 1-based, so starting at LineStart - 13 begins
                    ' 14 characters before FDID. For a five-character code, 19 characters end on
                    ' FDID's last character and exclude "]". Example: "24-0001234567 33050]" gives
                    ' "24-0001234567 33050". If FDID starts within the first 14 characters, the
                    ' start falls below 1, Mid throws, and the catch logs it.
                    LocalIncidentNumber = Trim(Mid(TextLine, LineStart - 13, 19)).Trim

                Else
                    LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER")
                    LogListBox.Items.Add("")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '**********************************************************************
        Try
            LineLength = LocalIncidentNumber.Length

            ' Needs more than 10 characters; a shorter or empty number stops parsing, so nothing
            ' is stored.
            If LineLength > 10 Then

                LineStart = LocalIncidentNumber.IndexOf("-")
                Dim LastPart As String = Trim(Mid(LocalIncidentNumber, LineStart + 5, 5)).Trim
                ' Builds the numeric id from the two characters just before "-" and the five that
                ' start four positions after it, then adds the offset control's value. Example:
                ' "24-0001234567 33050" has "-" at index 2, so Mid(…,1,2) = "24" and Mid(…,7,5) =
                ' "12345", giving 2412345 plus the offset. With no "-" the Mid start goes
                ' negative, and non-digits make CInt fail; both throw and stop parsing.
                Incident_Number = Convert.ToInt32(CInt(Trim(Mid(LocalIncidentNumber, LineStart - 1, 2)).Trim & LastPart) + NfirsIncidentNumberOffset.Value).ToString

            Else
                LogListBox.Items.Add("ERROR READING INCIDENT NUMBER")
                LogListBox.Items.Add("")
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '**********************************************************************
        Try
            X = 0
            TextLine = ""
            LineStart = 0
            LineLength = 0

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until TextLine.Contains("Location:") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            ' The scan leaves X one past "Location:", so X + 1 is the second kept line after it:
            ' the line following the address. If "Location:" is never found, X + 1 equals
            ' ItemCount, the read throws, and Description stays empty.
            TextLine = RawIncidentListBox.Items.Item(X + 1)
            Description = TextLine.Trim

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '**********************************************************************
        Try
            X = 0
            TextLine = ""
            LineStart = 0
            LineLength = 0

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until TextLine.Contains("Location:") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            'can't get site

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING SITE NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '**********************************************************************
        Try
            X = 0
            TextLine = ""
            LineStart = 0
            LineLength = 0

            TextLine = RawIncidentListBox.Items.Item(X)

            ' Finds the map-link line; the coordinates follow "query=" on that line.
            Do Until TextLine.Contains("https://www.google.com") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            LineLength = TextLine.Length

            If LineLength > 10 Then
                If TextLine.Contains("query=") Then
                    LineStart = TextLine.IndexOf("query=")
                    ' "query=" is six characters, so LineStart + 7 is the 1-based position just
                    ' after it, and up to 50 characters are kept. Example: "…?query=43.10,-75.22"
                    ' gives "43.10,-75.22".
                    GpsPoint = Trim(Mid(TextLine, LineStart + 7, 50)).Trim
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING GPS POINT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '**********************************************************************
        'Test is address is intersection or street address and parse it
        Try
            X = 0
            TextLine = ""
            LineStart = 0
            LineLength = 0

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until TextLine.Contains("Location:") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            Dim AddressLine As String = String.Empty
            ' After the scan, item X is the line just after "Location:", which holds the address.
            ' If the marker was not found, the address is treated as empty.
            If TextLine.Contains("Location:") Then TextLine = RawIncidentListBox.Items.Item(X) Else TextLine = ""
            LineLength = TextLine.Length

            If LineLength > 10 Then
                ' Example: "12 MAIN ST, ANYTOWN" gives address "12 MAIN ST" and municipality
                ' "ANYTOWN". Text after a second comma is ignored, and with no comma the
                ' municipality keeps its default.
                If TextLine.Contains(",") Then
                    Dim split() As String = TextLine.Split(",")
                    AddressLine = Trim(split(0))
                    Municipality = Trim(split(1))
                Else
                    AddressLine = TextLine.Trim
                End If
            End If

            ' Example: "ANYTOWN VILLAGE" becomes "ANYTOWN".
            If Municipality.Contains("VILLAGE") Then Municipality = Trim(Municipality.Replace("VILLAGE", ""))

            ' "@" marks an intersection. "MAIN ST @ OAK AVE" gives StreetName "MAIN ST" and
            ' CrossStreet "OAK AVE", with no street number.
            If AddressLine.Contains("@") Then
                Dim split() As String = AddressLine.Split("@")
                StreetName = Trim(split(0))
                CrossStreet = Trim(split(1))
                StreetNumber = ""
                incident_location = "INTERSECTION"
            Else

                ' The first space separates number from name. "12 MAIN ST" gives StreetNumber "12"
                ' and StreetName "MAIN ST"; Mid at LineStart + 2 is the 1-based position just
                ' after that space.
                If AddressLine.Contains(" ") Then
                    LineStart = AddressLine.IndexOf(" ")
                    StreetNumber = Trim(Mid(AddressLine, 1, LineStart)).Trim
                    StreetName = Trim(Mid(AddressLine, LineStart + 2, 90)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                End If

                ' A first token that is not a number is cleared. If it holds no digit at all (Like
                ' "*#*" tests for one), the whole address becomes the street name, so "ROUTE 12"
                ' stays "ROUTE 12". A token like "12A" only loses the number, leaving "MAIN ST".
                ' An address with no space ends up entirely in StreetName.
                If IsNumeric(StreetNumber) = False Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(AddressLine, 1, 90)).Trim
                    StreetNumber = ""
                End If

            End If

            ' Leading directionals become StreetPrefix. The checks run in sequence on the already
            ' shortened name, so a later match overwrites an earlier prefix. Example: "NORTH MAIN
            ' ST" gives prefix "N" and name "MAIN ST". "NE 5TH ST" fails the two-character tests
            ' because its first two characters are "NE", and matches "NE " further down.
            If Mid(StreetName, 1, 6).Contains("NORTH ") Then
                StreetPrefix = "N"
                StreetName = Mid(StreetName, 7, 50).Trim
            End If

            If Mid(StreetName, 1, 6).Contains("SOUTH ") Then
                StreetPrefix = "S"
                StreetName = Mid(StreetName, 7, 50).Trim
            End If

            If Mid(StreetName, 1, 5).Contains("EAST ") Then
                StreetPrefix = "E"
                StreetName = Mid(StreetName, 6, 50).Trim
            End If

            If Mid(StreetName, 1, 5).Contains("WEST ") Then
                StreetPrefix = "W"
                StreetName = Mid(StreetName, 6, 50).Trim
            End If

            If Mid(StreetName, 1, 2).Contains("N ") Then
                StreetPrefix = "N"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If

            If Mid(StreetName, 1, 2).Contains("S ") Then
                StreetPrefix = "S"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If

            If Mid(StreetName, 1, 2).Contains("E ") Then
                StreetPrefix = "E"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If

            If Mid(StreetName, 1, 2).Contains("W ") Then
                StreetPrefix = "W"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If

            If Mid(StreetName, 1, 3).Contains("NE ") Then
                StreetPrefix = "NE"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If

            If Mid(StreetName, 1, 3).Contains("NW ") Then
                StreetPrefix = "NW"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If

            If Mid(StreetName, 1, 3).Contains("SE ") Then
                StreetPrefix = "SE"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If

            If Mid(StreetName, 1, 3).Contains("SW ") Then
                StreetPrefix = "SW"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If

            LineLength = StreetName.Length

            ' Trailing directionals become StreetSuffix, using the length measured before these
            ' checks. For "MAIN ST NE" (length 10), Mid(8, 3) is " NE", so the suffix is "NE" and
            ' the name becomes "MAIN ST". The four-or-more guard keeps every start position in the
            ' two- and three-character tests at 1 or above.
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

                ' Math.Max keeps Mid's start at 1 or more for names shorter than the word being
                ' tested, since Mid throws on a start below 1.
                If Mid(StreetName, Math.Max(1, LineLength - 5), 6).Contains(" NORTH") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, LineLength - 6).Trim
                End If
                If Mid(StreetName, Math.Max(1, LineLength - 5), 6).Contains(" SOUTH") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, LineLength - 6).Trim
                End If
                If Mid(StreetName, Math.Max(1, LineLength - 4), 5).Contains(" EAST") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                End If
                If Mid(StreetName, Math.Max(1, LineLength - 4), 5).Contains(" WEST") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                End If

                ' Re-measured because the suffix checks may have shortened the name.
                LineLength = StreetName.Length

                'Parse Street Type Short Version
                If LineLength >= 4 Then

                    'Try for 2 char Street type
                    If Mid(StreetName, LineLength - 2, 1).Contains(" ") Then
                        ' A space third from the end means a two-letter type: "MAIN ST" (length 7)
                        ' has its space at position 5, giving type "ST" and name "MAIN". Otherwise
                        ' a space fourth or fifth from the end gives a three- or four-letter type:
                        ' "OAK AVE" yields "AVE" and "ELM BLVD" yields "BLVD".
                        StreetType = Mid(StreetName, LineLength - 1, 2).Trim
                        ' A numeric last word is part of the name, as in "ROUTE 12". The name is
                        ' left whole, and the numeric type is cleared just after.
                        If IsNumeric(StreetType) = False Then
                            StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                        End If
                        'Try for 3 char StreetType
                    ElseIf Mid(StreetName, LineLength - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, LineLength - 2, 3).Trim
                        If IsNumeric(StreetType) = False Then
                            StreetName = Mid(StreetName, 1, LineLength - 4).Trim
                        End If
                        'Try for 4 char streettype
                    ElseIf LineLength >= 5 AndAlso Mid(StreetName, LineLength - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, LineLength - 3, 4).Trim
                        If IsNumeric(StreetType) = False Then
                            StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                        End If
                    End If
                End If

                If IsNumeric(StreetType) = True Then StreetType = ""

            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '**********************************************************************
        Try
            Dim LineStart1 As Integer = 0
            Dim LineStart2 As Integer = 0
            Dim dTime As String = ""

            LineLength = 0
            X = 0
            TextLine = ""
            ' The earliest parsed dispatch time replaces this starting value. With no parsable
            ' dispatch line, the incident is dated at import time.
            incident_create = Now()

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until TextLine.Contains("Units:") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            Dim Index2 As Integer = X
            ' Apparatus names come from the comma-separated ApparatusTextBox with blank entries
            ' removed. For example, ", E1, ,L2" yields "E1" and "L2" once each entry is trimmed.
            Dim UnitList() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            For Each a As String In UnitList

                a = a.Trim
                UnitID = a
                X = Index2

                Do Until X >= ItemCount
                    TextLine = RawIncidentListBox.Items.Item(X)

                    ' When LineHasUnit matches, the inner loop scans forward from that same line
                    ' for the first "Dispatched:" line, without stopping at other units. The outer
                    ' scan then resumes past that point, so a unit mentioned again later is
                    ' measured again, and only the earliest result is kept.
                    If LineHasUnit(TextLine, a) Then

                        Do Until X >= ItemCount
                            TextLine = RawIncidentListBox.Items.Item(X)

                            Try
                                If TextLine.Contains("Dispatched:") Then
                                    LineStart1 = TextLine.IndexOf("Dispatched:")
                                    ' "Dispatched:" is 11 characters, so LineStart1 + 12 is the
                                    ' 1-based position just after it. When another label follows,
                                    ' the length LineStart2 - (LineStart1 + 12) stops one
                                    ' character short of that label, dropping the separating
                                    ' space. Example: "Dispatched: 10:15:00 Acknowledged:
                                    ' 10:16:00" gives "10:15:00". With no later label, 20
                                    ' characters are taken.
                                    dTime = Trim(Mid(TextLine, LineStart1 + 12, 20)).Trim

                                    If TextLine.Contains("Acknowledged:") Then
                                        LineStart2 = TextLine.IndexOf("Acknowledged:")
                                        dTime = Trim(Mid(TextLine, LineStart1 + 12, LineStart2 - (LineStart1 + 12))).Trim
                                    ElseIf TextLine.Contains("Arrived:") Then
                                        LineStart2 = TextLine.IndexOf("Arrived:")
                                        dTime = Trim(Mid(TextLine, LineStart1 + 12, LineStart2 - (LineStart1 + 12))).Trim
                                    ElseIf TextLine.Contains("Cleared:") Then
                                        LineStart2 = TextLine.IndexOf("Cleared:")
                                        dTime = Trim(Mid(TextLine, LineStart1 + 12, LineStart2 - (LineStart1 + 12))).Trim
                                    End If

                                    ' A value that will not convert throws into the inner catch,
                                    ' and the scan moves on to the next line. A time with no date
                                    ' converts onto today's date.
                                    Dim dt1 As Date = Convert.ToDateTime(dTime)

                                    ' Keeps the earliest time: dispatch times of 10:15:00 and
                                    ' 10:12:00 give 10:12:00.
                                    If incident_create > dt1 Then incident_create = dt1

                                    Exit Do
                                End If
                            Catch

                            End Try

                            X = X + 1
                        Loop
                    End If

                    X = X + 1
                Loop
            Next


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try
        '**********************************************************************
        Try


            Dim UnitList As String()
            Dim LineStart2 As Integer = 0
            Dim dTime As String = ""
            LineLength = 0
            X = 0
            TextLine = ""
            ' Starts from the create time, so a report with no parsable "Cleared:" closes at the
            ' same moment it opened.
            incident_clear = incident_create

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until TextLine.Contains("Units:") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            Dim Index2 As Integer = X
            UnitList = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            For Each a As String In UnitList

                a = a.Trim
                UnitID = a
                X = Index2

                Do Until X >= ItemCount
                    TextLine = RawIncidentListBox.Items.Item(X)

                    If LineHasUnit(TextLine, a) Then

                        Do Until X >= ItemCount
                            TextLine = RawIncidentListBox.Items.Item(X)

                            Try
                                If TextLine.Contains("Cleared:") Then
                                    LineStart2 = TextLine.IndexOf("Cleared:")
                                    ' "Cleared:" is eight characters, so the time starts at
                                    ' LineStart2 + 9, and up to 20 characters are read.
                                    dTime = Trim(Mid(TextLine, LineStart2 + 9, 20)).Trim

                                    Dim dt1 As Date = Convert.ToDateTime(dTime)

                                    ' Keeps the latest clear time across all configured units.
                                    If incident_clear < dt1 Then incident_clear = dt1

                                    Exit Do
                                End If

                            Catch

                            End Try

                            X = X + 1
                        Loop
                    End If

                    X = X + 1
                Loop
            Next

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CLEAR DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

        '**********************************************************************
        Try
            X = 0
            TextLine = ""
            LineStart = 0
            LineLength = 0

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until X >= ItemCount
                TextLine = RawIncidentListBox.Items.Item(X)
                ' The whole filtered body is stored as the close report, one trimmed line per row,
                ' joined with CRLF. The field was emptied at the top, so it never accumulates
                ' across messages.
                IncidentCloseReport = IncidentCloseReport & Trim(TextLine) & vbCrLf
                X = X + 1

            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        ' Order matters. The lookups fill State, ZipCode, Municipality and the long street type
        ' before these are displayed and stored, and CheckForDuplicates must set DuplicateIncident
        ' before InsertNewIncident reads it.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()


    End Sub

    ''' <summary>
    ''' With a five-character ZipCode, state and city come from City_ZipCodeList for this customer.
    ''' If no row matches, or the zip is not five characters, LookupZipCode works the other way,
    ''' from the municipality. When several rows match, the last one read wins. All errors here are
    ''' swallowed.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            '**********************************************************************
            If ZipCode.Length = 5 Then

                Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim sql1 = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"

                Dim command1 = New MySqlCommand(sql1, MysqlConn)
                command1.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                command1.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
                Dim reader As MySqlDataReader = command1.ExecuteReader(CommandBehavior.CloseConnection)
                If (reader.HasRows) Then
                    While reader.Read()
                        State = reader("State").ToString
                        Municipality = reader("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If
                reader.Close()
                MysqlConn.Close()

                command1.Dispose()
                MysqlConn.Dispose()

            Else
                LookupZipCode()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Finds the state and zip for the municipality, comparing in lower case on both sides so
    ''' letter case does not matter. Names under two characters are not looked up, and the fields
    ''' stay as they were. When several rows match, the last one read wins.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            '**********************************************************************
            If Municipality.Length >= 2 Then

                Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim sql1 = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @Municipality"

                Dim command1 = New MySqlCommand(sql1, MysqlConn)
                command1.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                command1.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality.ToLower()
                Dim reader As MySqlDataReader = command1.ExecuteReader(CommandBehavior.CloseConnection)
                If (reader.HasRows) Then
                    While reader.Read()
                        State = reader("State").ToString
                        ZipCode = reader("ZipCode").ToString
                    End While
                End If
                reader.Close()
                MysqlConn.Close()

                command1.Dispose()
                MysqlConn.Dispose()

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Normalises the parsed abbreviation or full word to LongStreetType, matching either column
    ''' case-insensitively. An unknown type is blanked, so no unrecognised value is stored. This
    ''' table is not filtered by customer. A database error shows a message box and leaves the
    ''' parsed text in StreetType.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            '**********************************************************************
            If StreetType.Length >= 2 Then

                Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim sql1 = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"

                Dim command1 = New MySqlCommand(sql1, MysqlConn)
                command1.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                Dim reader As MySqlDataReader = command1.ExecuteReader(CommandBehavior.CloseConnection)
                If (reader.HasRows) Then


                    While reader.Read()
                        StreetType = reader("LongStreetType").ToString
                    End While

                Else
                    StreetType = ""
                End If
                reader.Close()
                MysqlConn.Close()

                command1.Dispose()
                MysqlConn.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Any existing row with the same LocalIncidentNumber for this customer makes the message a
    ''' duplicate. If the query fails, the message is treated both as a duplicate (no insert) and as
    ''' a failed store, so GetMailButton_Click keeps it on the server.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try

            '**********************************************************************
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim sql1 = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"

            Dim command1 = New MySqlCommand(sql1, MysqlConn)
            command1.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            command1.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Dim reader As MySqlDataReader = command1.ExecuteReader(CommandBehavior.CloseConnection)
            If (reader.HasRows) Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If

            MysqlConn.Close()

            command1.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Display only; errors are ignored so a display problem never blocks the insert that follows.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try

            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Cleared: " & incident_clear)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Site Name: " & Site1)
            IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " & StreetName)
            IncidentListBox.Items.Add("Street Type: " & StreetType)
            IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            IncidentListBox.Items.Add("Municipality: " & Municipality)
            IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            IncidentListBox.Items.Add("State: " & State)
            IncidentListBox.Items.Add("County: " & County)
            IncidentListBox.Items.Add("Country: " & Country)
            IncidentListBox.Items.Add("GPS Point: " & GpsPoint)

            IncidentListBox.Items.Add("")
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")


            IncidentListBox.Refresh()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Duplicates are skipped without setting IncidentStoreFailed, so their message is deleted. A
    ''' failed insert sets the flag and keeps the message for the next run. The location and unit
    ''' rows are written only after this insert succeeds, through GetIncidentID.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try

            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)


            Dim sql As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim cmd = New MySqlCommand(sql, MysqlConn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            ' incident_internal_id takes the computed Incident_Number: the two characters before
            ' "-", then five after it, plus the offset.
            cmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            cmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
            cmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            cmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            cmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            ' The connection is opened only after all parameters are set, and Finally closes it
            ' even when the insert throws.
            MysqlConn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                MysqlConn.Close()
            End Try

            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' Errors inside GetIncidentID and the inserts it calls are caught there and never set
            ' IncidentStoreFailed. The message is therefore deleted even if only the base row was
            ' written.
            GetIncidentID()

        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Reads back the key of the row just inserted by matching customer and LocalIncidentNumber. If
    ''' several rows match, the last one read is used; if none match, myIncidentID stays empty. This
    ''' key links the location and unit-response rows to the incident.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim sql1 = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"

            Dim command1 = New MySqlCommand(sql1, MysqlConn)
            command1.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            command1.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            Dim reader As MySqlDataReader = command1.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read()
                    myIncidentID = reader("IncidentID").ToString
                End While
            End If

            reader.Close()
            MysqlConn.Close()

            command1.Dispose()
            MysqlConn.Dispose()

            InsertIncidentLocation()
            ReadUnitTimes()

            ' Logged after both child inserts return, whether or not they succeeded, because each
            ' catches its own errors.
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the parsed civic address as one row tied to myIncidentID. Fields that are never
    ''' parsed, such as site, unit and structure, go in as their reset empty strings.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try

            ' An empty street number becomes Nothing, which is the value then passed for
            ' an_number.
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sql As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim cmd = New MySqlCommand(sql, MysqlConn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            cmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            cmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            cmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            cmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            cmd.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            cmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            cmd.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            cmd.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            cmd.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            cmd.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            cmd.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            cmd.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            cmd.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            cmd.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            cmd.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' incident_location ("INTERSECTION", "ADDRESS" or empty) is stored as
            ' nl_additional_info.
            cmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            cmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            cmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            MysqlConn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                MysqlConn.Close()
            End Try
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' For each configured apparatus, finds its "Unit: name" line after "Units:" and runs four
    ''' separate scans from the line below it, for Dispatched, Enroute, Arrived and Cleared. Each
    ''' scan ends at the next "Unit:" line. A row is inserted for each apparatus that has an enroute
    ''' or on-scene time.
    ''' </summary>
    Private Sub ReadUnitTimes()
        '**********************************************************************
        Dim TextLine As String = ""
        Dim LineStart As Integer = 0
        Dim LineLength As Integer = 0
        Dim ItemCount As Integer = RawIncidentListBox.Items.Count
        Dim X As Integer = 1

        Dim TimeLabel As String = ""

        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ' Response and transport modes are fixed to EMERGENT for every unit row.
        ResponseMode = "EMERGENT"
        UnitTransportMode = "EMERGENT"
        UnitDispatch = Nothing
        UnitEnroute = Nothing
        UnitOnscene = Nothing
        UnitClear = Nothing
        UnitStaging = Nothing
        UnitCanceled = Nothing
        at_patient = Nothing
        enroute_to_hospital = Nothing
        arrived_at_hospital = Nothing
        transfer_to_agency = Nothing
        transfer_to_facility = Nothing
        hospital_cleared = Nothing
        hospital_destination = String.Empty


        Try

            X = 0
            TextLine = ""
            TimeLabel = ""

            TextLine = RawIncidentListBox.Items.Item(X)

            Do Until TextLine.Contains("Units:") Or X >= ItemCount - 1
                TextLine = RawIncidentListBox.Items.Item(X)
                X = X + 1
            Loop

            Dim Index2 As Integer = X

            Dim Index As Integer = X
            Dim UnitList() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            For Each a As String In UnitList

                a = a.Trim
                UnitID = a
                X = Index2
                TimeLabel = ""

                ' Times are cleared per apparatus so one unit never inherits another's times.
                UnitDispatch = Nothing
                UnitEnroute = Nothing
                UnitOnscene = Nothing
                UnitClear = Nothing
                UnitStaging = Nothing
                UnitCanceled = Nothing
                at_patient = Nothing
                enroute_to_hospital = Nothing
                arrived_at_hospital = Nothing
                transfer_to_agency = Nothing
                transfer_to_facility = Nothing
                hospital_cleared = Nothing

                Do Until X >= ItemCount
                    TextLine = RawIncidentListBox.Items.Item(X)

                    ' The "Unit: " prefix narrows the match to the unit's header line rather than
                    ' any mention of its name.
                    If LineHasUnit(TextLine, "Unit: " & a) Then
                        Index = X + 1
                        X = Index

                        TextLine = RawIncidentListBox.Items.Item(X)
                        LineStart = 0
                        LineLength = 0
                        TimeLabel = ""

                        ' Each scan restarts at Index. The stop test sees the line read in the
                        ' previous pass, so the next unit's "Unit:" line is itself checked for the
                        ' label before the scan ends, and the last kept line is never scanned. If
                        ' the line straight after the header already contains "Unit:", none of the
                        ' four scans run.
                        Do Until X >= ItemCount - 1 Or TextLine.Contains("Unit:")
                            TextLine = RawIncidentListBox.Items.Item(X)

                            Try
                                If TextLine.Contains("Dispatched:") Then
                                    LineStart = TextLine.IndexOf("Dispatched:")
                                    ' Same offsets as in ParseIncident: "Dispatched:" is 11
                                    ' characters, so the time starts at LineStart + 12. A
                                    ' following label ends the value one character early, which
                                    ' drops the space.
                                    TimeLabel = Trim(Mid(TextLine, LineStart + 12, 20)).Trim

                                    If TextLine.Contains("Acknowledged:") Then
                                        LineLength = TextLine.IndexOf("Acknowledged:")
                                        TimeLabel = Trim(Mid(TextLine, LineStart + 12, LineLength - (LineStart + 12))).Trim
                                    ElseIf TextLine.Contains("Arrived:") Then
                                        LineLength = TextLine.IndexOf("Arrived:")
                                        TimeLabel = Trim(Mid(TextLine, LineStart + 12, LineLength - (LineStart + 12))).Trim
                                    ElseIf TextLine.Contains("Cleared:") Then
                                        LineLength = TextLine.IndexOf("Cleared:")
                                        TimeLabel = Trim(Mid(TextLine, LineStart + 12, LineLength - (LineStart + 12))).Trim
                                    End If

                                    UnitDispatch = Convert.ToDateTime(TimeLabel)
                                    Exit Do
                                End If

                            Catch

                            End Try

                            X = X + 1
                        Loop

                        X = Index
                        TextLine = RawIncidentListBox.Items.Item(X)
                        LineStart = 0
                        LineLength = 0
                        TimeLabel = ""
                        UnitEnroute = Nothing

                        Do Until X >= ItemCount - 1 Or TextLine.Contains("Unit:")
                            TextLine = RawIncidentListBox.Items.Item(X)

                            Try

                                If TextLine.Contains("Enroute:") Then
                                    LineStart = TextLine.IndexOf("Enroute:")
                                    ' "Enroute:" and "Arrived:" are eight characters, so their
                                    ' times start at LineStart + 9. A later label on the same line
                                    ' ends the value, as in the dispatch scan.
                                    TimeLabel = Trim(Mid(TextLine, LineStart + 9, 20)).Trim

                                    If TextLine.Contains("Arrived:") Then
                                        LineLength = TextLine.IndexOf("Arrived:")
                                        TimeLabel = Trim(Mid(TextLine, LineStart + 9, LineLength - (LineStart + 9))).Trim

                                    ElseIf TextLine.Contains("Cleared:") Then
                                        LineLength = TextLine.IndexOf("Cleared:")
                                        TimeLabel = Trim(Mid(TextLine, LineStart + 9, LineLength - (LineStart + 9))).Trim

                                    End If
                                    UnitEnroute = Convert.ToDateTime(TimeLabel)
                                    Exit Do
                                End If
                            Catch

                            End Try

                            X = X + 1
                        Loop

                        X = Index
                        TextLine = RawIncidentListBox.Items.Item(X)
                        LineStart = 0
                        LineLength = 0
                        TimeLabel = ""
                        UnitOnscene = Nothing

                        Do Until X >= ItemCount - 1 Or TextLine.Contains("Unit:")
                            TextLine = RawIncidentListBox.Items.Item(X)

                            Try

                                If TextLine.Contains("Arrived:") Then
                                    LineStart = TextLine.IndexOf("Arrived:")
                                    TimeLabel = Trim(Mid(TextLine, LineStart + 9, 20)).Trim

                                    If TextLine.Contains("Cleared:") Then
                                        LineLength = TextLine.IndexOf("Cleared:")
                                        TimeLabel = Trim(Mid(TextLine, LineStart + 9, LineLength - (LineStart + 9))).Trim
                                    End If
                                    UnitOnscene = Convert.ToDateTime(TimeLabel)
                                    Exit Do
                                End If
                            Catch

                            End Try

                            X = X + 1
                        Loop

                        X = Index
                        TextLine = RawIncidentListBox.Items.Item(X)
                        LineStart = 0
                        LineLength = 0
                        TimeLabel = ""
                        UnitClear = Nothing

                        Do Until X >= ItemCount - 1 Or TextLine.Contains("Unit:")
                            TextLine = RawIncidentListBox.Items.Item(X)

                            Try

                                If TextLine.Contains("Cleared:") Then
                                    LineStart = TextLine.IndexOf("Cleared:")
                                    TimeLabel = Trim(Mid(TextLine, LineStart + 9, 20)).Trim
                                    ' A clear time that will not convert leaves UnitClear at
                                    ' Nothing, and the scan continues to the next "Cleared:" line
                                    ' within the unit.
                                    UnitClear = Convert.ToDateTime(TimeLabel)
                                    Exit Do
                                End If
                            Catch

                            End Try

                            X = X + 1
                        Loop
                    End If

                    ' Scanning continues past the unit's block, so a second "Unit: name" header
                    ' later in the list would run the four scans again and overwrite the times.
                    X = X + 1
                Loop

                ' Nothing on a Date is DateTime.MinValue, so a row is inserted only when at least
                ' one of the two times was found.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then InsertUnitResponceTimes()

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now() & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Inserts one NERIS_mod_unit_response row from the current unit fields. Each Date still at
    ''' Nothing is sent as a null object instead of MinValue. time_turnout is enroute minus dispatch
    ''' and time_travel is on-scene minus enroute. For example, dispatch 10:15:00, enroute 10:17:30
    ''' and on scene 10:24:00 give 00:02:30 and 00:06:30. Either interval becomes null when one of
    ''' its two times is missing.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try

            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sql As String
            Dim cmd As MySqlCommand
            Dim TimeSpan As Object

            Dim NullValue As Object = Nothing

            If MysqlConn.State = ConnectionState.Open Then MysqlConn.Close()
            sql = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            cmd = New MySqlCommand(sql, MysqlConn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NullValue
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Try
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) = True Then
                    TimeSpan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    TimeSpan = Nothing
                End If
            Catch
                TimeSpan = Nothing
            End Try
            ' MySqlDbType.Time carries the TimeSpan difference into a TIME column.
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = TimeSpan

            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) = True And IsDate(UnitOnscene) = True Then
                    TimeSpan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    TimeSpan = Nothing
                End If
            Catch
                TimeSpan = Nothing
            End Try

            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = TimeSpan

            MysqlConn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                MysqlConn.Close()
            End Try


        Catch ex As Exception
            Cursor = Cursors.Default
            ' Errors are shown only in the incident list; they do not affect whether the message
            ' is deleted.
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Validate and EndEdit push any pending FireStation edit into the dataset first, so UpdateAll
    ''' writes it through the table adapter manager. Beep signals success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click

        Try
            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as in MainForm_Load: the text "Admin" shows ParseIncidentButton in place of
    ''' GetMailButton.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)
        Try
            If SubjectLineFilterTextBox.Text = "Admin" Then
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
    ''' Re-parses the body already saved at MessageFilePath without contacting the mail server.
    ''' Nothing is deleted, but the duplicate check and the inserts run as in a normal import.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Refresh()

            ReadIncident()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bound to FormClosing despite its name. Reloads the NERIS incident list only if that form's
    ''' window exists, and ignores any errors.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosing

        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Releases the form's resources once it has closed.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub


End Class
