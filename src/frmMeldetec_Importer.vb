Imports System.IO
Imports MailBee.ImapMail
Imports MailBee.Mime
Imports MailBee.Pop3Mail
Imports MySql.Data.MySqlClient

''' <summary>
''' Imports dispatch close reports that arrive by email into this customer's incident tables in
''' MySQL, one message at a time. GetMailButton_Click reads up to 25 messages over POP3 or IMAP and
''' writes each accepted body to a text file. ReadIncident loads that file line by line into
''' RawIncidentListBox, and ParseIncident scans those lines for labelled fields and unit status
''' lines, filling the class-level fields. ParseIncident then runs the city, zip and street-type
''' lookups, checks for a duplicate LocalIncidentNumber and inserts the incident row, after which
''' GetIncidentID adds the location row and ReadUnitTimes adds one unit-response row per listed
''' apparatus. These methods pass data only through shared fields, so each parse resets them first,
''' and IncidentStoreFailed tells the mail loop whether to keep the message on the server.
''' </summary>
Public Class frmMeldetec_Importer

    ''' <summary>
    ''' CustomerID and the connection string are copied from frmLogin once, when this form's fields
    ''' are initialized, so a later change on the login form does not reach an importer that is
    ''' already open.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath()
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Every accepted message body overwrites this one file before ReadIncident reads it back, so
    ''' the file holds only the most recent message; ParseIncidentButton_Click re-parses whatever it
    ''' last received.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Each attachment is saved to this single path with overwrite enabled, so after a message with
    ''' several attachments the file holds the last one saved.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    ''' <summary>
    ''' Incident_Number is a String, but ParseIncident fills it by numeric arithmetic on the year
    ''' and sequence digits of LocalIncidentNumber plus the offset control; it is stored as
    ''' incident_internal_id.
    ''' </summary>
    Dim Incident_Number As String = String.Empty
    ''' <summary>
    ''' LocalIncidentNumber is the agency-coded number cut from the report; CheckForDuplicates and
    ''' GetIncidentID both match rows on it together with CustomerID, so GetIncidentID finds the new
    ''' row only through this value.
    ''' </summary>
    Dim LocalIncidentNumber As String = String.Empty

    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A DateTime field set to Nothing holds DateTime.MinValue, and later tests such as UnitClear =
    ''' Nothing compare against that value, not against a null.
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_close As DateTime = Nothing

    ''' <summary>
    ''' Filled by GetIncidentID after the incident insert; it becomes the Incident_incidentID of the
    ''' location and unit-response rows.
    ''' </summary>
    Dim myIncidentID As String = String.Empty

    ''' <summary>
    ''' Reset by ParseIncident and set by CheckForDuplicates; InsertNewIncident skips the insert
    ''' when it is True.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Cleared by ReadIncident and set only when the duplicate check or the incident insert throws.
    ''' The mail loops keep the message on the server in that case and delete it otherwise,
    ''' including when parsing stopped early.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False

    'Dispatch; begin this is call time
    Dim StationDispatch As DateTime = Nothing
    Dim ReportYear As String = String.Empty

    'Civic Location
    Dim incident_location As String = String.Empty
    ''' <summary>
    ''' The civic-location fields are filled by ParseIncident's address section and by the zip and
    ''' street-type lookups; any that are never assigned still go to InsertIncidentLocation as empty
    ''' strings.
    ''' </summary>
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

    'Station Times

    Dim CommandEstablished As DateTime = Nothing
    Dim CompletedSizeup As DateTime = Nothing
    Dim ExtricationComplete As DateTime = Nothing
    Dim SuppressionComplete As DateTime = Nothing
    Dim WaterOnFire As DateTime = Nothing
    Dim PriSearchBegin As DateTime = Nothing
    Dim PriSearchCompleted As DateTime = Nothing
    Dim FireUnderControl As DateTime = Nothing
    Dim FireKnockedDown As DateTime = Nothing

    'Unit Vars
    Dim UnitID As String = String.Empty
    ''' <summary>
    ''' The unit fields describe one apparatus at a time; ReadUnitTimes overwrites them for each
    ''' entry in ApparatusTextBox, and InsertUnitResponceTimes reads them straight after.
    ''' </summary>
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty
    Dim UnitDispatch As DateTime = Nothing
    Dim UnitEnroute As DateTime = Nothing
    Dim UnitOnscene As DateTime = Nothing
    Dim UnitClear As DateTime = Nothing
    Dim UnitStaging As DateTime = Nothing
    Dim UnitCanceled As DateTime = Nothing
    Dim at_patient As DateTime = Nothing
    Dim enroute_to_hospital As DateTime = Nothing
    Dim arrived_at_hospital As DateTime = Nothing
    Dim transfer_to_agency As DateTime = Nothing
    Dim transfer_to_facility As DateTime = Nothing
    Dim hospital_cleared As DateTime = Nothing
    Dim hospital_destination As String = String.Empty

    ''' <summary>
    ''' On load the form clears its three lists, sets the MailBee license before GetMailButton_Click
    ''' creates any Pop3 or Imap object, loads this customer's FireStation rows, picks which button
    ''' to show and probes the database.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()


            ' *** IT IS REQUIRED TO SET THE LICENSE KEY ONCE PER APPLICATION LIFETIME ***
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' Fills the FireStation table of the typed dataset for CustomerID; PicSave_Click later
            ' writes edits back through TableAdapterManager.
            FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' A subject filter of exactly "Admin" swaps Get Mail for Parse Incident, which
            ' re-parses the saved message file without contacting the mail server.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' Runs last, so GetMailButton ends disabled if the database cannot be opened.
            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens and closes one MySQL connection as a probe. GetMailButton is disabled first and
    ''' enabled again only after Open succeeds, so a failed probe leaves mail import unavailable
    ''' until this method runs again.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim testconn As New MySqlConnection(MysqlDatabaseConnectionString)
            testconn.Open()
            testconn.Close()
            testconn.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Imports up to 25 messages per click. Each message whose sender and subject pass the filters
    ''' is written to MessageFilePath and handed to ReadIncident, and all other messages are
    ''' deleted. A parsed message is deleted unless ReadIncident left IncidentStoreFailed set. The
    ''' POP and IMAP branches do the same work through different MailBee calls.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click

        Dim MailServer As MailBee.Pop3Mail.Pop3 = Nothing
        Dim MailServer2 As MailBee.ImapMail.Imap = Nothing
        Try
            ' Checking if Network connection is available
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The wait cursor and the disabled button stop a second click from starting an
            ' overlapping import while DoEvents lets the form repaint.
            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Assigning 0 to Text converts it to "0"; ParseIncident later adds to
            ' UnknowSenderCountTextBox.Text as a number.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            LogListBox.Items.Add("Import Started")
            Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()

            '***** Start Import Code **********
            MailServer = New MailBee.Pop3Mail.Pop3()

            MailServer2 = New MailBee.ImapMail.Imap()

            Dim TotalCount As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text 'Pop3 Server Name
            Dim Login As String = UserNameTextBox.Text '   Email Address
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptedEmailAddress As String = AcceptEmailFromTextBox.Text
            Dim SubjectLineFilter As String = SubjectFilterTextBox.Text
            Dim POP_Port As Integer = popPortNumber.Value
            Dim FromEmail As String = String.Empty
            Dim ToEmail As String = String.Empty
            Dim EmailSubject As String = String.Empty
            Dim NumberOfProcessed As Integer = 0
            Dim DeletedEmail As Integer = 0
            ' No more than 25 messages are handled per click; when the inbox holds fewer,
            ' NumberToProcess drops to TotalCount, so the loop never asks for a message number
            ' past the end.
            Dim NumberToProcess As Integer = 25
            Dim POPLogFilePath As String = ApplicationPath & "\Data\POP_log.txt"
            Dim MailServerType As String = "POP"
            ' The protocol is chosen from the host name alone: a host containing IMAP in any
            ' letter case uses the Imap branch and every other host uses POP3, with the same port
            ' control for both.
            If PopHost.ToUpper.Contains("IMAP") Then MailServerType = "IMAP"

            If MailServerType = "POP" Then
                ' Enable logging and specify a path to the file where POP3 sessions will be saved to
                MailServer.Log.Enabled = True
                MailServer.Log.Filename = POPLogFilePath
                ' Tell MailBee to ignore any exceptions caused by the component
                ' while saving the log and continue normal operation
                MailServer.Log.DisableOnException = True
                ' Clear the log before connecting
                MailServer.Log.Clear()

                Cursor = Cursors.WaitCursor

                ' Connect to Pop3 Server
                MailServer.Connect(PopHost, POP_Port, False)

                ' Login
                MailServer.Login(Login, Password, MailBee.AuthenticationMethods.Auto)

                ' Get the message count on the server
                TotalCount = MailServer.InboxMessageCount

                ' InboxCountTextBox starts at the server total and is recomputed after each
                ' message as total minus deleted minus processed.
                InboxCountTextBox.Text = TotalCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()

                If TotalCount > 0 Then

                    ' Download message headers

                    If TotalCount <= NumberToProcess Then NumberToProcess = TotalCount

                    ' POP3 message numbers start at 1 and stay fixed for the session even after
                    ' DeleteMessage, which only marks a message, so i keeps counting upward while
                    ' messages are deleted.
                    For i As Integer = 1 To NumberToProcess
                        ' The header is downloaded three times, once each for From, To and
                        ' Subject; ToEmail plays no part in the filters below.
                        FromEmail = MailServer.DownloadMessageHeader(i).From.Email.Trim()
                        ToEmail = MailServer.DownloadMessageHeader(i).To.AsString.Trim
                        EmailSubject = MailServer.DownloadMessageHeader(i).Subject.Trim()
                        LogListBox.Items.Add("From: " & FromEmail)
                        LogListBox.Items.Add("Subject: " & EmailSubject)

                        ' An empty accepted address lets every sender through this test; otherwise
                        ' the sender must match exactly, letter case included.
                        If FromEmail = AcceptedEmailAddress Or AcceptedEmailAddress = "" Then
                            ' The subject only has to contain the filter text (case-sensitive),
                            ' and an empty filter accepts every subject.
                            If EmailSubject.Contains(SubjectLineFilter) Or SubjectLineFilter = "" Then

                                ' Declared as Object, so bodyPlainText, HasAttachments and
                                ' attachments are resolved late, at run time.
                                Dim downloadedMessage As Object = MailServer.DownloadEntireMessage(i)

                                ' Save Message Body into file(last message);  Will be processed function ReadIncident()
                                Dim incidentresults As String = downloadedMessage.bodyPlainText.ToString
                                ' Creating the file when it is absent and then writing with
                                ' OpenMode.Output truncates the previous body, so each message
                                ' replaces the last; file number 3 is closed before ReadIncident
                                ' opens the same path with a StreamReader.
                                Try
                                    If Not (IO.File.Exists(MessageFilePath)) Then
                                        Dim MyStream As System.IO.FileStream = System.IO.File.Create(MessageFilePath)
                                        MyStream.Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, incidentresults)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' If the body cannot be saved, Continue For skips parsing,
                                    ' deletion and the counters, so the message stays on the
                                    ' server for the next run.
                                    Continue For
                                End Try

                                ' Save attachment to disk
                                Try
                                    ' Attachment failures are only logged; parsing still goes
                                    ' ahead because ParseIncident works from the saved body alone.
                                    If Not (IO.File.Exists(AttachmentFilePath)) Then
                                        Dim MyStream As System.IO.FileStream = System.IO.File.Create(AttachmentFilePath)
                                        MyStream.Dispose()
                                    End If
                                    If downloadedMessage.HasAttachments Then
                                        ' Save each attachment into the Attachment folder
                                        For Each attachment As MailBee.Mime.Attachment In downloadedMessage.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                ' ReadIncident parses the body and writes the database rows,
                                ' setting the IncidentStoreFailed flag that decides the deletion
                                ' just below.
                                ReadIncident()

                                ' Delete Emails
                                If Not IncidentStoreFailed Then MailServer.DeleteMessage(i)
                                ' The processed count includes messages kept on the server after a
                                ' failed store and messages that ParseIncident rejected without
                                ' storing.
                                NumberOfProcessed += 1
                                NumberOfProcessedTextBox.Text = NumberOfProcessed.ToString
                                Refresh()
                            Else
                                ' A message from an accepted sender whose subject fails the filter
                                ' is deleted unread and counted with the unknown senders.
                                MailServer.DeleteMessage(i)
                                DeletedEmail += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeletedEmail.ToString
                                Refresh()
                            End If
                        Else
                            ' Messages from any address other than AcceptedEmailAddress are
                            ' deleted unread.
                            MailServer.DeleteMessage(i)
                            DeletedEmail += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedEmail.ToString
                            Refresh()
                        End If

                        ' With 10 messages, 3 deleted and 5 processed so far, the box shows 2; a
                        ' message skipped by Continue For is not counted and does not reach this
                        ' line.
                        InboxCountTextBox.Text = (TotalCount - DeletedEmail - NumberOfProcessed).ToString()
                        ' DoEvents lets the log and counters repaint between messages, while the
                        ' disabled button keeps a second import from starting.
                        Application.DoEvents()
                    Next

                    ' Disconnect
                    Try
                        ' Under POP3, DELE only marks messages and the server removes them when
                        ' the session ends, so ending the session here is what commits the
                        ' deletions above; errors are ignored and the Finally block tries again if
                        ' still connected.
                        MailServer.Disconnect()
                    Catch
                    End Try

                    ' frmIncidents is reloaded only if it already has a window handle, so a list
                    ' form that is not open is not built here.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    'The mailbox is empty
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else

                ' Enable logging and specify a path to the file where IMAP sessions will be saved to
                MailServer2.Log.Enabled = True
                ' IMAP sessions log to the same POP_log.txt path, which is cleared before each
                ' connect.
                MailServer2.Log.Filename = POPLogFilePath
                ' Tell MailBee to ignore any exceptions caused by the component
                ' while saving the log and continue normal operation
                MailServer2.Log.DisableOnException = True
                ' Clear the log before connecting
                MailServer2.Log.Clear()

                Cursor = Cursors.WaitCursor

                ' Connect to IMAP Server
                MailServer2.Connect(PopHost, POP_Port)

                ' Login
                MailServer2.Login(Login, Password, MailBee.AuthenticationMethods.Auto)

                ' Select the folder to work with.
                ' If you do not do this, certain IMAP server implementations will
                ' return 0 from the MessageCount method or will throw exceptions.
                MailServer2.SelectFolder("Inbox")

                ' Get the message count on the server
                TotalCount = MailServer2.MessageCount
                InboxCountTextBox.Text = TotalCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()

                If TotalCount > 0 Then

                    ' Download message headers

                    If TotalCount <= NumberToProcess Then NumberToProcess = TotalCount

                    Dim mColl As MailBee.Mime.MailMessageCollection
                    ' Headers for messages 1 to NumberToProcess are fetched in one request as a
                    ' range such as "1:25"; False marks the range as sequence numbers rather than
                    ' UIDs. The returned collection starts at 0, hence mColl(i - 1) below.
                    mColl = MailServer2.DownloadMessageHeaders("1:" + NumberToProcess.ToString, False)

                    For i As Integer = 1 To NumberToProcess
                        FromEmail = mColl(i - 1).From.Email.Trim()
                        ToEmail = mColl(i - 1).To.ToString.Trim
                        EmailSubject = mColl(i - 1).Subject.Trim()
                        LogListBox.Items.Add("From: " & FromEmail)
                        LogListBox.Items.Add("Subject: " & EmailSubject)

                        If FromEmail = AcceptedEmailAddress Or AcceptedEmailAddress = "" Then
                            If EmailSubject.Contains(SubjectLineFilter) Or SubjectLineFilter = "" Then

                                ' The full message is fetched by the same sequence number i,
                                ' matching the header at mColl(i - 1).
                                Dim downloadedMessage As Object = MailServer2.DownloadEntireMessage(i, False)

                                ' Save Message Body into file (last message);  Will be processed function ReadIncident()
                                Dim incidentresults As String = downloadedMessage.bodyPlainText.ToString

                                Try
                                    If Not (IO.File.Exists(MessageFilePath)) Then
                                        Dim MyStream As System.IO.FileStream = System.IO.File.Create(MessageFilePath)
                                        MyStream.Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, incidentresults)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                ' Save attachment to disk
                                Try
                                    If Not (IO.File.Exists(AttachmentFilePath)) Then
                                        Dim MyStream As System.IO.FileStream = System.IO.File.Create(AttachmentFilePath)
                                        MyStream.Dispose()
                                    End If
                                    If downloadedMessage.HasAttachments Then
                                        ' Save each attachment into the Attachment folder
                                        For Each attachment As MailBee.Mime.Attachment In downloadedMessage.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                ReadIncident()

                                ' Delete Emails
                                If Not IncidentStoreFailed Then MailServer2.DeleteMessages(i, False)
                                ' DeleteMessages with False flags sequence number i as deleted;
                                ' numbers stay stable until the mailbox is closed, so later turns
                                ' of the loop still address the right messages.
                                NumberOfProcessed += 1
                                NumberOfProcessedTextBox.Text = NumberOfProcessed.ToString
                                Refresh()
                            Else
                                ' A subject that fails the filter gets the message flagged for
                                ' deletion unread, the same as in the POP branch.
                                MailServer2.DeleteMessages(i, False)
                                DeletedEmail += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeletedEmail.ToString
                                Refresh()
                            End If
                        Else
                            ' Messages from other senders are flagged for deletion unread.
                            MailServer2.DeleteMessages(i, False)
                            DeletedEmail += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedEmail.ToString
                            Refresh()
                        End If

                        InboxCountTextBox.Text = (TotalCount - DeletedEmail - NumberOfProcessed).ToString()
                        Application.DoEvents()

                    Next

                    ' Disconnect
                    Try
                        ' Advise the server to purge all messages marked for deletion and close the mailbox
                        MailServer2.Close()
                        ' Disconnect follows Close; errors in either are swallowed, and Finally
                        ' retries the disconnect only if the object still reports a connection.
                        MailServer2.Disconnect()
                    Catch
                    End Try

                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    'The mailbox is empty
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            ' Any exception from connecting, logging in or a mail call ends the whole batch; only
            ' its message is logged, and the Finally block restores the button and closes
            ' whichever connection is still open.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Cursor = Cursors.Default
        Finally
            ' This also runs when the network check exits early, when neither mail object has been
            ' created yet.
            GetMailButton.Enabled = True
            Try
                If MailServer IsNot Nothing AndAlso MailServer.IsConnected Then MailServer.Disconnect()
                If MailServer2 IsNot Nothing AndAlso MailServer2.IsConnected Then MailServer2.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Loads MessageFilePath into RawIncidentListBox, one item per line, then runs ParseIncident on
    ''' those items. IncidentStoreFailed is cleared first so each message starts unflagged; a read
    ''' failure shows a message box and leaves the flag cleared, so the mail loop then deletes the
    ''' message.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            Dim TextLine As System.IO.StreamReader
            ' The file must already exist: GetMailButton_Click writes it before calling here, and
            ' ParseIncidentButton_Click reuses the one written last.
            TextLine = New System.IO.StreamReader(MessageFilePath)
            While TextLine.EndOfStream = False
                RawIncidentListBox.Items.Add(TextLine.ReadLine)
            End While
            TextLine.Close()
            TextLine.Dispose()

            ParseIncident()

        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Turns the raw report lines into the class fields and then stores them. Each section restarts
    ''' its search from the first line, looks for a label, and cuts text at fixed offsets from a
    ''' colon, slash or label position. A report with no Unit RunTimes line or no agency code, or
    ''' one whose creation time or incident number throws while being read, stops here and is not
    ''' stored; failures in the address, description, GPS and time sections are only logged and
    ''' parsing goes on.
    ''' </summary>
    Private Sub ParseIncident()

        Dim TextListboxLine As String = ""
        Dim TextLength As Integer = 0
        Dim TextPosition As Integer = 0
        Dim ItemCount As Integer = RawIncidentListBox.Items.Count
        Dim LineCount As Integer = 1

        ' Every shared field is reset first because the fields still hold the previous message's
        ' values, and several sections below assign only when their label is found.
        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty

        incident_code = String.Empty
        incident_create = Nothing
        incident_close = Nothing

        myIncidentID = String.Empty

        DuplicateIncident = False
        StationDispatch = Nothing

        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country are fixed values rather than read from the report.
        County = "MELDETEC"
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

        'First determine if this is the close report
        Try
            LineCount = 0


            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            ' An empty body makes Items.Item(0) throw, which lands in the catch below and ends
            ' parsing.
            Do Until TextListboxLine.Contains("Unit RunTimes") Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop

            TextLength = TextListboxLine.Length

            ' Only a report that contains a Unit RunTimes line is treated as the close report; any
            ' other message is counted with the rejected messages and not stored, and since
            ' IncidentStoreFailed stays False its mail is still deleted.
            If TextListboxLine.Contains("Unit RunTimes") = False Then 'Skipping this record
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Text + 1 adds as numbers because one operand is an Integer, so "3" becomes 4 and
                ' is written back as text.
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'Locate Incident Create Time
        Try
            LineCount = 0


            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
            Do Until TextListboxLine.Contains("Date/Time:") Or LineCount >= ItemCount - 1

                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop

            TextLength = TextListboxLine.Length
            ' The time is cut at the last colon and the date at the last slash, which skips the
            ' slash and colon inside the Date/Time: label itself.
            If TextLength > 10 Then
                If TextListboxLine.Contains(":") Then
                    TextPosition = TextListboxLine.LastIndexOf(":")
                    ' Mid counts from 1, so a start of TextPosition - 4 lands five characters
                    ' before the 0-based colon index, and the 8 characters taken end two past it:
                    ' in a value ending HH:MM:SS the last colon sits before the seconds, and the
                    ' slice is exactly HH:MM:SS.
                    Dim temptime1 As String = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 4, 8))).Trim
                    If TextListboxLine.Contains("/") Then
                        TextPosition = TextListboxLine.LastIndexOf("/")
                        ' The same arithmetic on the last slash turns a date written MM/DD/YY into
                        ' all eight characters, while a four-digit year is cut after its first two
                        ' digits.
                        Dim temptime2 As String = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 4, 8))).Trim
                        Dim temptime3 As String = temptime2 + " " + temptime1
                        ' Convert.ToDateTime uses the current culture, so the month and day order
                        ' must match the machine's settings; a value that will not parse throws
                        ' and ends parsing without storing the report.
                        incident_create = Convert.ToDateTime(temptime3)
                        ' The creation time seeds StationDispatch and incident_close so both have
                        ' a value even when no unit lines are found; the unit scans below replace
                        ' them.
                        StationDispatch = incident_create
                        incident_close = incident_create
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'Locate Incident Number
        Try
            LineCount = 0


            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            ' Either label form is accepted; a report with neither leaves the last line searched
            ' in TextListboxLine, and the agency-code test below then rejects it unless that line
            ' happens to hold the code.
            Do Until TextListboxLine.Contains("Incident #:") Or TextListboxLine.Contains("Incident:") Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop

            ' AgencyCodeTextBox must hold exactly two characters; anything else stops every import
            ' with a message box until it is corrected.
            If AgencyCodeTextBox.Text.Length <> 2 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your 2 number Agency Code can not be blank" & vbCrLf, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'The following code extracts the incident number
            TextLength = TextListboxLine.Length
            ' The agency code is matched in upper case followed by a hyphen, so the report line
            ' must carry it in upper case.
            If TextLength >= 7 And TextListboxLine.Contains(AgencyCodeTextBox.Text.ToUpper + "-") Then
                TextPosition = TextListboxLine.IndexOf(AgencyCodeTextBox.Text.ToUpper + "-")
                ' Mid starts at TextPosition - 1, two characters before the 0-based code index,
                ' and takes nine: for a line holding 19AB-5678 with agency code AB,
                ' LocalIncidentNumber becomes 19AB-5678. A code within the first two characters of
                ' the line gives a start below 1, so Mid throws and parsing ends.
                LocalIncidentNumber = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 1, 9))).Trim
            Else
                LogListBox.Items.Add("INCIDENT DOES NOT CONTAIN AGENCY CODE")
                LogListBox.Items.Add("")
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'Put Incident Number into Correct Format
        Try

            ' Characters 1-2 are taken as the year and characters 6-9 as the sequence, so
            ' 19AB-5678 gives 19 and 5678.
            Dim incidentYear = (Trim(Microsoft.VisualBasic.Mid(LocalIncidentNumber, 1, 2))).Trim
            Dim stationindnumber = (Trim(Microsoft.VisualBasic.Mid(LocalIncidentNumber, 6, 4))).Trim
            If stationindnumber.Length = 5 Then
                stationindnumber = stationindnumber & ""
            End If
            ' Padding brings the sequence to five digits, so 5678 becomes 05678 and 7 becomes
            ' 00007, giving 1905678 or 1900007 once the year is put in front.
            If stationindnumber.Length = 4 Then stationindnumber = "0" & stationindnumber
            If stationindnumber.Length = 3 Then stationindnumber = "00" & stationindnumber
            If stationindnumber.Length = 2 Then stationindnumber = "000" & stationindnumber
            If stationindnumber.Length = 1 Then stationindnumber = "0000" & stationindnumber
            Dim incidentnum = incidentYear + stationindnumber
            ' A piece that is not numeric makes CInt throw into the catch below, which ends
            ' parsing before anything is stored.
            Incident_Number = CInt(incidentnum)
            ' String plus Double performs numeric addition here, so with an offset of 100 the
            ' value 1905678 becomes 1905778 and is stored back as text.
            Incident_Number += Convert.ToDouble(NfirsIncidentNumberOffset.Value)
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'Locate Incident Location
        Try
            LineCount = 0

            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            Do Until TextListboxLine.Contains("Address:") Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop

            TextLength = TextListboxLine.Length
            If TextLength > 10 AndAlso TextListboxLine.Contains("Address:") Then
                TextPosition = TextListboxLine.IndexOf("Address:")
                ' Mid starts at the 0-based label index plus 9, the first character after
                ' Address:, and keeps up to 75 characters; the rest is then removed from the right
                ' in the order City:, semicolon site, # unit, before the street itself is split.
                TextListboxLine = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition + 9, 75))).Trim

                'City:
                If TextListboxLine.Contains("City:") Then
                    TextPosition = TextListboxLine.IndexOf("City:")

                    ' Up to 20 characters after City: become the municipality, and only the text
                    ' before City: is kept for the street parsing.
                    Municipality = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition + 6, 20))).Trim

                    TextListboxLine = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, 1, TextPosition))).Trim
                End If
                'Site

                If TextListboxLine.Contains(";") And TextLength > 10 Then
                    ' Up to 50 characters after the first semicolon become the site name, and the
                    ' text before it continues to the next step.
                    TextPosition = TextListboxLine.IndexOf(";")
                    Site1 = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition + 2, 50))).Trim
                    TextListboxLine = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, 1, TextPosition))).Trim
                End If

                TextLength = TextListboxLine.Length

                'Appartment Prefix
                If TextLength > 10 And TextListboxLine.Contains("#") Then
                    ' The last # marks an apartment: up to four characters after it become
                    ' UnitValue and everything before it is kept. This runs only when the
                    ' remaining text is longer than 10 characters.
                    TextPosition = TextListboxLine.LastIndexOf("#")
                    UnitValue = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition + 2, 4))).Trim
                    TextListboxLine = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, 1, TextPosition))).Trim
                    UnitPrefix = "APARTMENT"
                    TextListboxLine = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, 1, TextPosition))).Trim

                End If


                If TextListboxLine.Contains("&") Then
                    ' An ampersand marks an intersection: the text before it is the street and the
                    ' text after it the cross street, with no house number; with more than one
                    ' ampersand only the first two pieces are used.
                    Dim near() As String = TextListboxLine.Split(New Char() {"&"c})
                    StreetName = Trim(near(0))
                    CrossStreet = Trim(near(1))
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' Otherwise the first space separates number from name, so 120 MAIN ST gives
                    ' 120 and MAIN ST, with up to 90 characters kept as the name.
                    If TextListboxLine.Contains(" ") Then
                        TextPosition = TextListboxLine.IndexOf(" ")
                        StreetNumber = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, 1, TextPosition))).Trim
                        StreetName = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition + 2, 90))).Trim
                        CrossStreet = ""
                        incident_location = "ADDRESS"
                    End If
                    ' A first word that is not numeric is not used as a house number. If it holds
                    ' no digit (Like *#* matches any digit), the whole text becomes the name, as
                    ' in MAIN ST; if it has a digit, as in 12A MAIN ST, the name after the space
                    ' is kept and the number cleared. Text with no space reaches here with an
                    ' empty number and becomes the name whole.
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, 1, 90))).Trim
                        StreetNumber = ""
                    End If
                End If

                ' Leading directions are tested one after another on the first two or three
                ' characters, each stripping what it matched: N MAIN ST gives prefix N and name
                ' MAIN ST, and NW OAK AVE gives NW and OAK AVE, because NW holds no N followed by
                ' a space and so passes the one-letter tests.
                If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("N ") Then
                    StreetPrefix = "N"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("S ") Then
                    StreetPrefix = "S"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("E ") Then
                    StreetPrefix = "E"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("W ") Then
                    StreetPrefix = "W"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("NE ") Then
                    StreetPrefix = "NE"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("NW ") Then
                    StreetPrefix = "NW"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("SE ") Then
                    StreetPrefix = "SE"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
                End If
                If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("SW ") Then
                    StreetPrefix = "SW"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
                End If
                ' All eight suffix tests use this length, measured before any suffix is removed:
                ' MAIN ST NW has length 10, so Mid(8, 3) is " NW", giving suffix NW and name MAIN
                ' ST.
                TextLength = StreetName.Length

                If TextLength >= 4 Then
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 3).Trim
                    End If
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 3).Trim
                    End If
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 3).Trim
                    End If
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 3).Trim
                    End If
                    ' One-letter suffixes are tested against the last two characters after the
                    ' two-letter ones, so OAK AVE N gives suffix N and name OAK AVE.
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 2).Trim
                    End If
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 2).Trim
                    End If
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 2).Trim
                    End If
                    If Microsoft.VisualBasic.Mid(StreetName, TextLength - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 2).Trim
                    End If

                    ' The street type is the last word when it is two, three or four characters
                    ' long, found by a space third, fourth or fifth from the end: MAIN ST gives
                    ' ST, OAK AVE gives AVE and ELM BLVD gives BLVD.
                    TextLength = StreetName.Length

                    If TextLength >= 4 Then
                        If Microsoft.VisualBasic.Mid(StreetName, TextLength - 2, 1).Contains(" ") Then
                            StreetType = Microsoft.VisualBasic.Mid(StreetName, TextLength - 1, 2).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 3).Trim
                            End If
                        ElseIf Microsoft.VisualBasic.Mid(StreetName, TextLength - 3, 1).Contains(" ") Then
                            StreetType = Microsoft.VisualBasic.Mid(StreetName, TextLength - 2, 3).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 4).Trim
                            End If
                        ElseIf TextLength >= 5 AndAlso Microsoft.VisualBasic.Mid(StreetName, TextLength - 4, 1).Contains(" ") Then
                            StreetType = Microsoft.VisualBasic.Mid(StreetName, TextLength - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, TextLength - 5).Trim
                            End If
                        End If
                    End If

                End If

                ' A numeric last word, such as the 66 in ROUTE 66, stayed in the name above, and
                ' is blanked here as a type.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Locate Incident Description
        Try
            LineCount = 0


            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            Do Until TextListboxLine.Contains("Nature Description:") Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop


            TextLength = TextListboxLine.Length
            If TextLength > 10 Then
                ' The description is up to 50 characters after the first colon of the Nature
                ' Description: line; if that label is missing, the line the search stopped on is
                ' cut the same way.
                TextPosition = TextListboxLine.IndexOf(":")
                Description = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition + 2, 50))).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            LineCount = 0

            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            ' Latitude and longitude must sit on the same line for the search to stop on it.
            Do Until (TextListboxLine.Contains("Lat:") And TextListboxLine.Contains("Long:")) Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop


            TextLength = TextListboxLine.Length
            ' A line containing Lat: 0 counts as having no position, so GpsPoint stays empty.
            If TextLength > 10 And TextListboxLine.Contains("Lat: 0") = False And TextListboxLine.Contains("Lat:") Then
                TextPosition = TextListboxLine.IndexOf("Lat:")
                ' Mid starts at the 0-based index of Lat:, one character before the label; after
                ' both labels are removed and one pass of double spaces is collapsed, Lat: 41.5
                ' Long: -87.3 becomes 41.5 -87.3.
                GpsPoint = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition, 50))).Trim
                GpsPoint = GpsPoint.Replace("Lat:", "").Trim
                GpsPoint = GpsPoint.Replace("Long:", "").Trim
                GpsPoint = GpsPoint.Replace("  ", " ").Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING GPS POINT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Locate Station Dispatch Time
        Try
            Dim tempagencycode = AgencyCodeTextBox.Text.ToUpper

            TextLength = 0
            LineCount = 0
            TextListboxLine = ""
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            Do Until TextListboxLine.Contains("Unit RunTimes") Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop

            ' tempLineCount marks the line after Unit RunTimes; each apparatus search restarts
            ' there, so status lines above that header are ignored.
            Dim tempLineCount As Integer = LineCount


            ' ApparatusTextBox holds a comma-separated unit list; empty entries are dropped, so
            ' E1,,E2 yields E1 and E2.
            Dim ApparatusArray2() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each ApparatusID2 In ApparatusArray2
                ApparatusID2 = ApparatusID2.Trim

                LineCount = tempLineCount
                TextListboxLine = ""
                TextLength = 0
                TextPosition = 0

                ' For each unit, the first line that LineHasUnit accepts and that contains DISP
                ' sets StationDispatch and incident_close; a later unit in the list overwrites
                ' both, so the result belongs to the last listed unit with a DISP line.
                Do Until LineCount >= ItemCount
                    TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                    If LineHasUnit(TextListboxLine, ApparatusID2) And TextListboxLine.Contains("DISP") Then
                        TextLength = TextListboxLine.Length
                        If TextLength > 10 Then
                            If TextListboxLine.Contains(":") Then
                                TextPosition = TextListboxLine.IndexOf(":")
                                ' Unit lines are cut at their first colon and first slash:
                                ' Mid(TextPosition - 2, 9) begins one character before the
                                ' two-digit hour, so Trim leaves HH:MM:SS, and the date slice
                                ' likewise yields MM/DD/YY. A colon within the first three
                                ' characters makes Mid throw, which leaves this Try and skips the
                                ' remaining units.
                                Dim temptime1 As String = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 2, 9))).Trim
                                If TextListboxLine.Contains("/") Then
                                    TextPosition = TextListboxLine.IndexOf("/")
                                    Dim temptime2 As String = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 2, 9))).Trim
                                    Dim temptime3 As String = temptime2 + " " + temptime1
                                    StationDispatch = Convert.ToDateTime(temptime3)
                                    incident_close = StationDispatch
                                    Exit Do
                                End If
                            End If
                        End If
                    End If
                    LineCount += 1
                Loop
            Next

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING STATION DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'Locate Incident Close Time
        Try

            TextLength = 0
            LineCount = 0
            TextListboxLine = ""
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            Do Until TextListboxLine.Contains("Unit RunTimes") Or LineCount >= ItemCount - 1
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                LineCount += 1
            Loop

            ' The close scan starts from the same line but, unlike the dispatch scan, reads every
            ' CLEAR or CMPLT line of every unit and keeps the latest time in incident_close.
            Dim tempLineCount As Integer = LineCount

            Dim ApparatusArray2() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each ApparatusID2 In ApparatusArray2

                ApparatusID2 = ApparatusID2.Trim
                UnitID = ApparatusID2

                LineCount = tempLineCount
                TextListboxLine = ""
                TextLength = 0
                TextPosition = 0

                Do Until LineCount >= ItemCount
                    TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                    ' Each line has its own Try, so one unreadable time is skipped without ending
                    ' the scan.
                    Try
                        If LineHasUnit(TextListboxLine, ApparatusID2) And (TextListboxLine.Contains("CLEAR") Or TextListboxLine.Contains("CMPLT")) Then
                            TextLength = TextListboxLine.Length
                            If TextLength > 10 Then
                                If TextListboxLine.Contains(":") Then
                                    TextPosition = TextListboxLine.IndexOf(":")
                                    Dim temptime1 As String = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 2, 9))).Trim
                                    If TextListboxLine.Contains("/") Then
                                        TextPosition = TextListboxLine.IndexOf("/")
                                        Dim temptime2 As String = (Trim(Microsoft.VisualBasic.Mid(TextListboxLine, TextPosition - 2, 9))).Trim
                                        Dim temptime3 As String = temptime2 + " " + temptime1

                                        Dim temptime = Convert.ToDateTime(temptime3)
                                        ' Only later times replace incident_close: if a DISP line
                                        ' set 13:40 and the latest clear is 14:05, incident_close
                                        ' ends at 14:05.
                                        If incident_close < temptime Then
                                            incident_close = temptime
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Catch
                    End Try

                    LineCount += 1
                Loop
                LineCount += 1

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  " & "ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Read Narrative
        Try
            LineCount = 0

            TextListboxLine = ""
            TextPosition = 0
            TextLength = 0
            TextListboxLine = RawIncidentListBox.Items.Item(LineCount)

            Do Until LineCount >= ItemCount
                TextListboxLine = RawIncidentListBox.Items.Item(LineCount)
                ' The close report keeps every line of the body, trimmed and joined with CRLF,
                ' including lines already parsed above.
                IncidentCloseReport = IncidentCloseReport + Trim(TextListboxLine) + vbCrLf
                LineCount += 1
            Loop


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order matters: the lookups complete Municipality, State, ZipCode and StreetType
        ' before PopulateIncidentListBox shows them, and CheckForDuplicates must set
        ' DuplicateIncident before InsertNewIncident reads it.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()
    End Sub


    ''' <summary>
    ''' Builds the next internal id for ReportYear: the default is the year followed by 00001, and
    ''' when this customer already has ids starting with that year, MAX plus one is used instead, so
    ''' 1900041 becomes 1900042. The scalar query runs twice, once for the test and once for the
    ''' value.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()


        Try


            Incident_Number = ReportYear & "00001"
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()

            Dim SQLstring As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident " &
                                      "WHERE Left(incident_internal_id,2) = @ReportYear" &
                                      " AND Customers_CustomerID = @CustomerID"
            Dim dbcomm As New MySqlCommand(SQLstring, conn)
            dbcomm.Parameters.AddWithValue("@ReportYear", ReportYear)
            dbcomm.Parameters.AddWithValue("@CustomerID", CustomerID)
            If IsNumeric(dbcomm.ExecuteScalar) Then
                Dim d As Integer = dbcomm.ExecuteScalar
                d += 1
                Incident_Number = d.ToString
            End If
            conn.Close()

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try

    End Sub

    ''' <summary>
    ''' Fills State and Municipality from City_ZipCodeList when ZipCode has five characters;
    ''' otherwise, or when no row matches, LookupZipCode works the other way from the city name.
    ''' ParseIncident clears ZipCode and never sets it, so from there this always goes to
    ''' LookupZipCode. Any exception is swallowed without a log entry.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim MysqlConn5 As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn5.Open()
                Dim Query5 As String
                Query5 = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim command5 As MySqlCommand = New MySqlCommand(Query5, MysqlConn5)
                command5.Parameters.AddWithValue("@CustomerID", CustomerID)
                command5.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim Reader5 As MySqlDataReader = command5.ExecuteReader(CommandBehavior.CloseConnection)

                If Reader5.HasRows = True Then

                    ' With several matching rows, the last one read wins.
                    While Reader5.Read()
                        State = Reader5("State").ToString
                        Municipality = Reader5("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If
                Reader5.Close()
                MysqlConn5.Close()
                command5.Dispose()
                MysqlConn5.Dispose()
            Else
                LookupZipCode()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Looks up State and ZipCode by city name for this customer, lower-casing both sides so letter
    ''' case does not matter. A name shorter than two characters is not looked up, and an unmatched
    ''' city leaves State and ZipCode unchanged; with several rows the last one read wins.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim MysqlConn5 As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn5.Open()
                Dim Query5 As String
                Query5 = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim command5 As MySqlCommand = New MySqlCommand(Query5, MysqlConn5)
                command5.Parameters.AddWithValue("@CustomerID", CustomerID)
                command5.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim Reader5 As MySqlDataReader = command5.ExecuteReader(CommandBehavior.CloseConnection)

                If Reader5.HasRows = True Then

                    While Reader5.Read()
                        State = Reader5("State").ToString
                        ZipCode = Reader5("ZipCode").ToString
                    End While
                End If
                Reader5.Close()
                MysqlConn5.Close()
                command5.Dispose()
                MysqlConn5.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the parsed street type with the LongStreetType of the StreetTypeList row whose
    ''' short or long spelling matches it in upper case. A type with no matching row is cleared, and
    ''' one shorter than two characters is left as it is.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim MysqlConn5 As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn5.Open()
                Dim Query5 As String
                Query5 = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim command5 As MySqlCommand = New MySqlCommand(Query5, MysqlConn5)
                command5.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim Reader5 As MySqlDataReader = command5.ExecuteReader(CommandBehavior.CloseConnection)


                If Reader5.HasRows = True Then
                    While Reader5.Read()
                        StreetType = Reader5("LongStreetType").ToString

                    End While
                Else
                    StreetType = ""
                End If
                Reader5.Close()
                MysqlConn5.Close()
                command5.Dispose()
                MysqlConn5.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Marks the message as a duplicate when a row with the same LocalIncidentNumber exists for
    ''' this customer. On any database error it sets both DuplicateIncident and IncidentStoreFailed,
    ''' so nothing is inserted and the mail stays on the server for a later run.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim MysqlConn3 As MySqlConnection
            MysqlConn3 = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn3.Open()
            Dim SQL3 As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim command3 As MySqlCommand
            command3 = New MySqlCommand(SQL3, MysqlConn3)
            command3.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            command3.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim Reader3 As MySqlDataReader
            Reader3 = command3.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader3.HasRows = True Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            MysqlConn3.Close()
            command3.Dispose()
            MysqlConn3.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the parsed fields in IncidentListBox before any insert, so a rejected duplicate is
    ''' still shown; errors here are ignored.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            'Add Incident Information to Listbox
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Closed: " & incident_close)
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
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the base incident row unless CheckForDuplicates found one. A skipped duplicate does
    ''' not set IncidentStoreFailed, so its message is deleted as handled. A failure in this insert
    ''' sets IncidentStoreFailed, but failures in the location and unit steps that GetIncidentID
    ''' runs afterwards do not.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try

            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim Conn As MySqlConnection
            Conn = New MySqlConnection(MysqlDatabaseConnectionString)


            Dim SQL As String = "INSERT INTO NERIS_core_mod_incident " _
                                & "(Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, " _
                                & "IncidentCloseReport, incident_point) VALUES  " _
                                    & "(@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch," _
                                    & " @IncidentCloseReport, @incident_point)"
            Dim command As MySqlCommand = New MySqlCommand(SQL, Conn)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            ' The text built in ParseIncident becomes incident_internal_id.
            command.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            command.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' incident_create is sent as it is, with no Nothing check like the ones in
            ' InsertUnitResponceTimes.
            command.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            command.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            command.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            ' Rows written by this importer are flagged as imported from dispatch.
            command.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            command.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            command.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            Conn.Open()
            Try
                command.ExecuteNonQuery()
            Finally
                Conn.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' Reached only after ExecuteNonQuery succeeded, since an exception jumps to the catch
            ' first.
            GetIncidentID()
        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the IncidentID of the row just inserted by LocalIncidentNumber and CustomerID,
    ''' keeping the last one read if several match, then writes the location row and the unit rows
    ''' that refer to it. If no row is found, myIncidentID stays empty and those inserts still run
    ''' with it.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim conn5 As New MySqlConnection(MysqlDatabaseConnectionString)
            conn5.Open()
            Dim SQLstring As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim SQLCmd5 As New MySqlCommand(SQLstring, conn5)
            SQLCmd5.Parameters.AddWithValue("@CustomerID", CustomerID)
            SQLCmd5.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim reader5 As MySqlDataReader = SQLCmd5.ExecuteReader(CommandBehavior.CloseConnection)
            If (reader5.HasRows) Then
                While reader5.Read
                    myIncidentID = reader5("IncidentID").ToString
                End While
            End If
            reader5.Close()
            conn5.Close()
            SQLCmd5.Dispose()
            conn5.Dispose()
            InsertIncidentLocation()
            ReadUnitTimes()
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    Private Sub InsertIncidentLocation()
        Try
            'Change empty street number to null
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim Conn3 As MySqlConnection
            Conn3 = New MySqlConnection(MysqlDatabaseConnectionString)

            Dim SQL3 As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number," _
                                & " an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code," _
                                & " csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value," _
                                & " sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  " _
                                    & "(@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix," _
                                    & " @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue," _
                                    & " @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim command3 As MySqlCommand = New MySqlCommand(SQL3, Conn3)
            command3.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            command3.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            command3.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            command3.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            command3.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            command3.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            command3.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            command3.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            command3.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            command3.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            command3.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            command3.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            command3.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType

            command3.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            command3.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            command3.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            command3.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            command3.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            command3.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            command3.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            command3.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            command3.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            Conn3.Open()
            Try
                command3.ExecuteNonQuery()
            Finally
                Conn3.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Writes one unit-response row for each apparatus in ApparatusTextBox that has an en-route or
    ''' on-scene time. Each unit's times come from rescanning the lines after Unit RunTimes: the
    ''' first RESP or ENRT line for en route, the first ARRVD for on scene, and the first CLEAR or
    ''' CMPLT for clear. Dispatch is StationDispatch for every unit, and a unit with no clear line
    ''' takes incident_close.
    ''' </summary>
    Private Sub ReadUnitTimes()

        Try

            Dim TempTextLine As String = ""
            Dim TempTextPosition As Integer = 0
            Dim TempItemCount As Integer = RawIncidentListBox.Items.Count
            Dim TempLineCount As Integer = 1
            Dim TempTextListboxLine As String

            'Unit Vars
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

            TempLineCount = 0


            TempTextLine = ""
            TempTextPosition = 0
            TempTextListboxLine = RawIncidentListBox.Items.Item(TempLineCount)

            Do Until TempTextListboxLine.Contains("Unit RunTimes") Or TempLineCount >= TempItemCount - 1
                TempTextListboxLine = RawIncidentListBox.Items.Item(TempLineCount)
                TempLineCount += 1
            Loop

            ' StartLineCount is one past the Unit RunTimes line, found with the same search as in
            ' ParseIncident; all three scans for each unit restart from it.
            Dim StartLineCount As Integer = TempLineCount


            Dim ApparatusArray2() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each ApparatusID2 In ApparatusArray2
                ApparatusID2 = ApparatusID2.Trim

                UnitID = ApparatusID2

                UnitDispatch = StationDispatch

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


                UnitDispatch = StationDispatch


                TempLineCount = StartLineCount

                UnitEnroute = Nothing
                'Enroute
                Do Until TempLineCount >= TempItemCount
                    TempTextListboxLine = RawIncidentListBox.Items.Item(TempLineCount)
                    ' Each line is tried on its own, so a line whose time cannot be cut or
                    ' converted is skipped and the scan moves on.
                    Try
                        ' A line qualifies when LineHasUnit accepts it for this unit and it
                        ' contains RESP or ENRT; the first one with a readable time ends the scan,
                        ' and the time is cut as in ParseIncident's unit scans.
                        If LineHasUnit(TempTextListboxLine, ApparatusID2) And (TempTextListboxLine.Contains("RESP") Or TempTextListboxLine.Contains("ENRT")) Then

                            If TempTextListboxLine.Contains(":") Then
                                TempTextPosition = TempTextListboxLine.IndexOf(":")
                                Dim temptime1 As String = (Trim(Microsoft.VisualBasic.Mid(TempTextListboxLine, TempTextPosition - 2, 9))).Trim
                                If TempTextListboxLine.Contains("/") Then
                                    TempTextPosition = TempTextListboxLine.IndexOf("/")
                                    Dim temptime2 As String = (Trim(Microsoft.VisualBasic.Mid(TempTextListboxLine, TempTextPosition - 2, 9))).Trim
                                    Dim temptime3 As String = temptime2 + " " + temptime1
                                    UnitEnroute = Convert.ToDateTime(temptime3)
                                    Exit Do
                                End If
                            End If

                        End If

                    Catch
                    End Try

                    TempLineCount += 1
                Loop

                TempLineCount = StartLineCount
                UnitOnscene = Nothing
                'Onscene
                Do Until TempLineCount >= TempItemCount
                    TempTextListboxLine = RawIncidentListBox.Items.Item(TempLineCount)
                    Try
                        ' On scene comes from the first ARRVD line for this unit, searched from
                        ' the same start.
                        If LineHasUnit(TempTextListboxLine, ApparatusID2) And TempTextListboxLine.Contains("ARRVD") Then

                            If TempTextListboxLine.Contains(":") Then
                                TempTextPosition = TempTextListboxLine.IndexOf(":")
                                Dim temptime1 As String = (Trim(Microsoft.VisualBasic.Mid(TempTextListboxLine, TempTextPosition - 2, 9))).Trim
                                If TempTextListboxLine.Contains("/") Then
                                    TempTextPosition = TempTextListboxLine.IndexOf("/")
                                    Dim temptime2 As String = (Trim(Microsoft.VisualBasic.Mid(TempTextListboxLine, TempTextPosition - 2, 9))).Trim
                                    Dim temptime3 As String = temptime2 + " " + temptime1
                                    UnitOnscene = Convert.ToDateTime(temptime3)
                                    Exit Do
                                End If
                            End If

                        End If

                    Catch
                    End Try

                    TempLineCount += 1
                Loop

                TempLineCount = StartLineCount
                UnitClear = Nothing
                'Cleared
                Do Until TempLineCount >= TempItemCount
                    TempTextListboxLine = RawIncidentListBox.Items.Item(TempLineCount)
                    Try
                        ' Clear uses the first CLEAR or CMPLT line for this unit, whereas
                        ' ParseIncident kept the latest of all units' clear times in
                        ' incident_close.
                        If LineHasUnit(TempTextListboxLine, ApparatusID2) And (TempTextListboxLine.Contains("CLEAR") Or TempTextListboxLine.Contains("CMPLT")) Then

                            If TempTextListboxLine.Contains(":") Then
                                TempTextPosition = TempTextListboxLine.IndexOf(":")
                                Dim temptime1 As String = (Trim(Microsoft.VisualBasic.Mid(TempTextListboxLine, TempTextPosition - 2, 9))).Trim
                                If TempTextListboxLine.Contains("/") Then
                                    TempTextPosition = TempTextListboxLine.IndexOf("/")
                                    Dim temptime2 As String = (Trim(Microsoft.VisualBasic.Mid(TempTextListboxLine, TempTextPosition - 2, 9))).Trim
                                    Dim temptime3 As String = temptime2 + " " + temptime1
                                    UnitClear = Convert.ToDateTime(temptime3)
                                    Exit Do
                                End If
                            End If

                        End If

                    Catch
                    End Try

                    TempLineCount += 1
                Loop

                ' A unit seen en route or on scene but never cleared takes the incident close time
                ' as its clear time.
                If UnitClear = Nothing Then UnitClear = incident_close

                ' A unit with neither an en-route nor an on-scene time gets no row, even if it had
                ' a DISP line.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then InsertUnitResponceTimes()

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  " & "ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Inserts one NERIS_mod_unit_response row from the unit fields that ReadUnitTimes has just
    ''' set. Each time equal to DateTime.MinValue, the value of Nothing, is sent as an Object
    ''' holding Nothing instead. Turnout and travel durations are computed here as TimeSpans and
    ''' sent in Time parameters.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try

            Dim NothingDate As Object = Nothing
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If

            Dim SQL As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id," _
                                    & " response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene," _
                                    & " time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital," _
                                    & " time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  " _
                                        & "(@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode," _
                                        & " @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled," _
                                        & " @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"

            Dim sqlquery As New MySqlCommand(SQL, conn)
            sqlquery.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            sqlquery.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID

            sqlquery.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            sqlquery.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            sqlquery.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            sqlquery.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            sqlquery.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            If UnitDispatch = Nothing Then
                sqlquery.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                sqlquery.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                sqlquery.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                sqlquery.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                sqlquery.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                sqlquery.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If


            If at_patient = Nothing Then
                sqlquery.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If

            If enroute_to_hospital = Nothing Then
                sqlquery.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                sqlquery.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                sqlquery.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                sqlquery.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                sqlquery.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NothingDate
            Else
                sqlquery.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Dim EnrouteTimespan As Object
            Try
                ' Turnout is en route minus dispatch, so dispatch 10:00:00 and en route 10:01:30
                ' give 00:01:30. IsDate on a DateTime is true, so the Nothing comparisons decide,
                ' and a missing time sends Nothing.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    EnrouteTimespan = Nothing
                End If
            Catch
                EnrouteTimespan = Nothing
            End Try
            sqlquery.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan
            Dim ArrivedTimespan As Object
            Try
                ' Travel is on scene minus en route, so en route 10:01:30 and on scene 10:07:00
                ' give 00:05:30; a unit with only an on-scene time gets no travel value.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If
            Catch
                ArrivedTimespan = Nothing
            End Try
            sqlquery.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            ' The connection is closed in Finally even when the insert throws; the exception still
            ' reaches the catch below and is listed in IncidentListBox.
            conn.Open()
            Try
                sqlquery.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try

        Catch ex As Exception
            Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Writes edits to the bound FireStation record back to the database: Validate commits the
    ''' active control, EndEdit pushes the pending row into the dataset, and UpdateAll saves the
    ''' changes, with a beep on success.
    ''' </summary>
    Private Sub PicSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSave.Click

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
    ''' Repeats the Admin check from MainForm_Load, so the visible button follows the subject
    ''' filter.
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
    ''' Re-parses the body last saved to MessageFilePath without contacting the mail server,
    ''' clearing the lists first so they show only this run. It goes through ReadIncident, so the
    ''' duplicate check and the inserts run as in a normal import; errors are ignored.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click

        Try


            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            Refresh()
            '***** Start Import Code **********
            ReadIncident()


            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' When the form closes, frmNERIS_Incidents reloads its list if it has a window handle, so rows
    ''' imported here show up there.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Disposes the form once it has closed, releasing its controls and data components.
        Dispose()
    End Sub

End Class
