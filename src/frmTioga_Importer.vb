' Imports mailed dispatch close-out reports into the incident database. GetMailButton_Click pulls
' up to 25 messages over POP3 or IMAP and filters them by sender and subject. It writes each
' accepted body to a text file and calls ReadIncident, which loads that file line by line into
' RawIncidentListBox. ParseIncident reads every field from that list box into the form-level
' fields and, unless it stops early, hands them to CheckForDuplicates and InsertNewIncident. The
' insert chain then runs GetIncidentID, InsertIncidentLocation and ReadUnitTimes in that order,
' each reading fields the step before filled, while IncidentStoreFailed tells the mail loop
' whether to keep the email.
Imports System.IO
Imports MySql.Data.MySqlClient

Public Class frmTioga_Importer
    ''' <summary>
    ''' These initializers run once, when the form instance is created, so the customer, connection
    ''' string, user and department values are the ones frmLogin held at that moment; later changes
    ''' on the login form are not seen by this form.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' MessageFilePath is the hand-off point between mail download and parsing: each accepted
    ''' message body overwrites it, and both ReadIncident and the Parse Incident button read from
    ''' it.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every message is saved to this one path with overwrite on, so after a
    ''' pass the file holds only the last attachment written.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    ''' <summary>
    ''' The fields from here down hold one incident at a time. ParseIncident clears and fills them,
    ''' and the insert methods then read them, so their values mean something only between a
    ''' ParseIncident call and the end of the insert chain it starts.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' Assigning Nothing to a DateTime gives its default, DateTime.MinValue, and later tests such
    ''' as UnitDispatch &lt;&gt; Nothing compare against that same value, so MinValue is how this
    ''' code marks a time that was not found.
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_close As DateTime = Nothing
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' DuplicateIncident decides whether InsertNewIncident writes anything. IncidentStoreFailed is
    ''' reset by ReadIncident for each message and set only when the duplicate check or the base
    ''' insert throws; the mail loop keeps the email while it is True.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    Dim IncidentStoreFailed As Boolean = False
    Dim StationDispatch As DateTime = Nothing
    Dim ReportYear As String = String.Empty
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

    Dim CommandEstablished As DateTime = Nothing
    Dim CompletedSizeup As DateTime = Nothing
    Dim ExtricationComplete As DateTime = Nothing
    Dim SuppressionComplete As DateTime = Nothing
    Dim WaterOnFire As DateTime = Nothing
    Dim PriSearchBegin As DateTime = Nothing
    Dim PriSearchCompleted As DateTime = Nothing
    Dim FireUnderControl As DateTime = Nothing
    Dim FireKnockedDown As DateTime = Nothing

    ''' <summary>
    ''' Per-unit fields: ReadUnitTimes resets them for each apparatus id before searching its times,
    ''' and InsertUnitResponceTimes reads them to write one row per unit.
    ''' </summary>
    Dim UnitID As String = String.Empty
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
    ''' Loading clears the three list boxes and fills the FireStation table for CustomerID. It then
    ''' shows either the mail button or the parse button, depending on whether the subject filter is
    ''' exactly "Admin"; in that mode the parse button reprocesses the message file already on disk
    ''' without contacting the mail server. TestDatabaseConnection runs last, so the mail button
    ''' stays disabled unless a connection opens.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            ' The library key is set here, before GetMailButton_Click constructs any Pop3 or Imap
            ' object.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' The fill is filtered by CustomerID, so the bound controls show only this customer's
            ' FireStation rows; PicSave_Click writes edits back through the same dataset.
            Me.FireStationTableAdapter.Fill(DataDemonDataSet.FireStation, CustomerID)

            ' The exact text "Admin" in the subject filter switches the form to re-parse mode;
            ' SubjectFilterTextBox2_TextChanged applies the same test.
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
    ''' Opens and closes one connection only as a probe. GetMailButton is disabled first and
    ''' re-enabled only after Open succeeds, so a failed probe leaves the import button unavailable;
    ''' the failure is both logged and shown in a message box.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False

            Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconnection1.Open()
            SQLconnection1.Close()
            SQLconnection1.Dispose()

            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Runs one import pass. The button is disabled for the whole pass and re-enabled in Finally,
    ''' which also disconnects whichever client is still connected after an error. The counters and
    ''' list boxes are reset at the start so the figures shown describe only this pass.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim popClient As MailBee.Pop3Mail.Pop3 = Nothing
        Dim imapClient As MailBee.ImapMail.Imap = Nothing
        Try
            ' Without a network the handler returns before the cursor or button state has changed,
            ' so nothing needs restoring.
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
            Me.Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            popClient = New MailBee.Pop3Mail.Pop3
            imapClient = New MailBee.ImapMail.Imap

            Dim NewEmailsCount As Integer = 1

            '  connect to server
            Dim POPhost As String = PopHostTextBox.Text
            Dim POPusername As String = UserNameTextBox.Text
            Dim POPpassword As String = PasswordTextBox.Text
            Dim AcceptEmailfrom As String = AcceptEmailFromTextBox.Text
            Dim AcceptFilter As String = SubjectFilterTextBox.Text
            Dim Port As Int32 = popPortNumber.Value

            Dim from As String = String.Empty
            Dim toEmail As String = String.Empty
            Dim subject As String = String.Empty
            Dim UnProcessedEmailcount As Int32 = 0
            Dim ProcessedEmailCount As Int32 = 0
            ' emailMax caps a pass at 25 messages: with 40 in the mailbox, messages 1 to 25 are
            ' handled and the rest wait for the next pass, while with 7 the cap drops to 7.
            Dim emailMax As Integer = 25
            Dim LogFilepath As String = ApplicationPath & "\Data\POP_log.txt"

            ' The protocol is chosen only from the host name: a host containing "IMAP" in any
            ' letter case takes the IMAP branch, and every other host takes POP3.
            Dim PopOrIMap As String = "POP"
            If POPhost.ToUpper.Contains("IMAP") Then
                PopOrIMap = "IMAP"
            End If

            If PopOrIMap = "POP" Then

                ' connect to Pop email server
                popClient.Log.Enabled = True
                ' The session log goes to POP_log.txt under Data and is cleared at the start of
                ' each pass, so it covers only this pass; both protocol branches write to the same
                ' file.
                popClient.Log.Filename = LogFilepath
                popClient.Log.DisableOnException = True
                popClient.Log.Clear()
                Me.Cursor = Cursors.WaitCursor

                ' Connect, Login and the inbox count must run in this order. The count taken here
                ' fixes NewEmailsCount for the whole pass, including the remaining-count display.
                popClient.Connect(POPhost, Port, False)
                popClient.Login(POPusername, POPpassword)
                NewEmailsCount = popClient.InboxMessageCount
                InboxCountTextBox.Text = NewEmailsCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()
                If NewEmailsCount > 0 Then
                    If NewEmailsCount <= 25 Then emailMax = NewEmailsCount

                    ' POP3 message numbers start at 1, like this loop. Each header is read first
                    ' so sender and subject can be tested before the full message is downloaded.
                    For i = 1 To emailMax
                        from = popClient.DownloadMessageHeader(i).From.Email.Trim
                        toEmail = popClient.DownloadMessageHeader(i).To.AsString.Trim()
                        subject = popClient.DownloadMessageHeader(i).Subject.Trim()

                        LogListBox.Items.Add("From: " + from)
                        LogListBox.Items.Add("Subject: " + subject)

                        ' An empty accept address or an empty subject filter turns that test off.
                        ' The sender must equal the accept address, while the subject test is a
                        ' substring match, so a filter of "CLOSE" accepts any subject containing
                        ' that text.
                        If from = AcceptEmailfrom Or AcceptEmailfrom = "" Then

                            If subject.Contains(AcceptFilter) Or AcceptFilter = "" Then

                                'Downlod message
                                Dim MBMessage As Object = popClient.DownloadEntireMessage(i)
                                ' MBMessage is typed as Object, so these members are bound at run
                                ' time. MakePlainBodyFromHtmlBody builds the plain-text body from
                                ' the HTML part, so HTML-only messages still give the parser lines
                                ' to read.
                                MBMessage.MakePlainBodyFromHtmlBody()
                                Dim msgBody As String = MBMessage.bodyPlainText.ToString

                                'Save message body to text file
                                Try
                                    ' The body goes through a file because ReadIncident and the
                                    ' Parse Incident button both read it from there. If the save
                                    ' fails, the email is skipped and kept for the next run.
                                    If System.IO.File.Exists(MessageFilePath) = False Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    ' FileOpen in Output mode truncates the file, so it always
                                    ' holds just the current body; FileClose releases file number
                                    ' 3 before the next message reuses it.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, msgBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' Such a message is also left out of both counters, so the
                                    ' remaining figure shown still includes it.
                                    Continue For
                                End Try

                                Try
                                    ' Attachments are optional: a failure in this block is only
                                    ' logged, and the message still goes on to ReadIncident.
                                    If System.IO.File.Exists(AttachmentFilePath) = False Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    '---------------process the attachments
                                    If MBMessage.HasAttachments Then
                                        For Each attachment As MailBee.Mime.Attachment In MBMessage.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                ' ReadIncident resets IncidentStoreFailed before parsing, so the
                                ' flag tested next reflects only this message.
                                ReadIncident()
                                ' POP3 deletion only marks the message, so message numbers stay
                                ' valid for the rest of the loop and removal is committed when the
                                ' session ends. The email is deleted whatever ReadIncident did
                                ' with it, including duplicates and parses that stopped early,
                                ' unless its duplicate check or insert failed.
                                If Not IncidentStoreFailed Then popClient.DeleteMessage(i)
                                ' A message counts as processed whether it was stored, skipped as
                                ' a duplicate or stopped early in parsing, and whether or not it
                                ' was deleted.
                                ProcessedEmailCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                                Me.Refresh()
                            Else ' subject did not match AcceptFilter
                                ' A message from an accepted sender without the subject text is
                                ' deleted unread and counted in the same unknown-sender box as
                                ' wrong-sender messages.
                                popClient.DeleteMessage(i)
                                UnProcessedEmailcount = UnProcessedEmailcount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnProcessedEmailcount.ToString
                                Me.Refresh()
                            End If
                        Else  ' email wasn't from the accept email address
                            popClient.DeleteMessage(i)
                            UnProcessedEmailcount = UnProcessedEmailcount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnProcessedEmailcount.ToString
                            Me.Refresh()
                        End If

                        ' The remaining figure is the starting count minus both counters. Example:
                        ' with 30 in the inbox, after 14 iterations with 4 rejected and 10
                        ' processed, it shows 16.
                        InboxCountTextBox.Text = (NewEmailsCount - UnProcessedEmailcount - ProcessedEmailCount).ToString

                        ' DoEvents lets the form repaint and respond between messages; the
                        ' disabled button keeps a second pass from starting while this one runs.
                        Application.DoEvents()
                    Next

                    Try
                        ' Errors while disconnecting are ignored so the list refresh and
                        ' completion message still run.
                        popClient.Disconnect()
                    Catch ex As Exception
                    End Try
                    ' The incident list form is reloaded only if it has a window handle, that is,
                    ' only if it has been shown.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If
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

            Else  ' Try and connect to IMAP email server

                imapClient.Log.Enabled = True
                imapClient.Log.Filename = LogFilepath
                imapClient.Log.DisableOnException = True
                imapClient.Log.Clear()
                Me.Cursor = Cursors.WaitCursor

                ' IMAP works on the Inbox folder, which must be selected before MessageCount is
                ' read; the count and the 25-message cap then work as in the POP3 branch.
                imapClient.Connect(POPhost, Port)
                imapClient.Login(POPusername, POPpassword)
                imapClient.SelectFolder("Inbox")
                NewEmailsCount = imapClient.MessageCount
                InboxCountTextBox.Text = NewEmailsCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()
                If NewEmailsCount > 0 Then
                    If NewEmailsCount <= 25 Then emailMax = NewEmailsCount

                    ' All headers for the pass come back in one call for the sequence range from 1
                    ' to emailMax, for example "1:25". False marks the range as sequence numbers
                    ' rather than UIDs, and the returned collection starts at 0, hence i - 1
                    ' below.
                    Dim AllMessageHeaders = imapClient.DownloadMessageHeaders("1:" + emailMax.ToString, False)

                    For i = 1 To emailMax
                        from = AllMessageHeaders(i - 1).From.Email.Trim
                        toEmail = AllMessageHeaders(i - 1).To.ToString.Trim()
                        subject = AllMessageHeaders(i - 1).Subject.Trim()

                        LogListBox.Items.Add("From: " + from)
                        LogListBox.Items.Add("Subject: " + subject)

                        If from = AcceptEmailfrom Or AcceptEmailfrom = "" Then

                            If subject.Contains(AcceptFilter) Or AcceptFilter = "" Then

                                'Downlod message
                                Dim MBMessage As Object = imapClient.DownloadEntireMessage(i, False)
                                MBMessage.MakePlainBodyFromHtmlBody()
                                Dim msgBody As String = MBMessage.bodyPlainText.ToString

                                'Save message body to text file
                                Try
                                    If System.IO.File.Exists(MessageFilePath) = False Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, msgBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                Try
                                    If System.IO.File.Exists(AttachmentFilePath) = False Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    '---------------process the attachments
                                    If MBMessage.HasAttachments Then
                                        For Each attachment As MailBee.Mime.Attachment In MBMessage.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                ReadIncident()
                                If Not IncidentStoreFailed Then imapClient.DeleteMessages(i, False)
                                ProcessedEmailCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                                Me.Refresh()
                            Else ' subject did not match AcceptFilter
                                imapClient.DeleteMessages(i, False)
                                UnProcessedEmailcount = UnProcessedEmailcount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnProcessedEmailcount.ToString
                                Me.Refresh()
                            End If
                        Else  ' email wasn't from the accept email address
                            imapClient.DeleteMessages(i, False)
                            UnProcessedEmailcount = UnProcessedEmailcount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnProcessedEmailcount.ToString
                            Me.Refresh()
                        End If

                        InboxCountTextBox.Text = (NewEmailsCount - UnProcessedEmailcount - ProcessedEmailCount).ToString

                        Application.DoEvents()
                    Next

                    Try
                        ' Close comes before Disconnect: closing the selected folder, as the IMAP
                        ' CLOSE command does, removes the messages flagged for deletion during the
                        ' loop. Until then the flags leave sequence numbers unchanged for the rest
                        ' of the loop.
                        imapClient.Close()
                        imapClient.Disconnect()
                    Catch ex As Exception
                    End Try
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If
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
            ' Any error in the pass ends up here: it is logged and the cursor restored, no
            ' completion message is shown, and Finally re-enables the button and disconnects.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                ' IsConnected is checked first so a client already disconnected in the normal path
                ' is not disconnected again; errors here are ignored.
                If popClient IsNot Nothing AndAlso popClient.IsConnected Then popClient.Disconnect()
                If imapClient IsNot Nothing AndAlso imapClient.IsConnected Then imapClient.Disconnect()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Loads the saved message body into RawIncidentListBox, one item per line, then parses it;
    ''' ParseIncident and ReadUnitTimes read only that list box, so it must be filled first.
    ''' IncidentStoreFailed is cleared first. If the file cannot be read, the error is shown and the
    ''' flag stays False, so the mail loop deletes that email.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try

            RawIncidentListBox.Items.Clear()
            Dim StreamReader2 As StreamReader = New StreamReader(MessageFilePath)

            Do Until StreamReader2.EndOfStream = True

                RawIncidentListBox.Items.Add(StreamReader2.ReadLine)

            Loop

            StreamReader2.Close()
            StreamReader2.Dispose()

            ParseIncident()

        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Reads one incident from RawIncidentListBox in separate sections, each rescanning from the
    ''' first line for its own label. The run-times marker, creation time and incident number
    ''' sections end the method early on failure, so nothing is stored for that message. Address,
    ''' description, close time and report text errors are only logged, and parsing goes on with
    ''' what was found. Reaching the end, it shows the result, checks for a duplicate and inserts,
    ''' in that order.
    ''' </summary>
    Private Sub ParseIncident()
        Dim strLine As String = ""

        Dim len As Integer = 0
        Dim index As Integer = 0
        Dim n As Integer = RawIncidentListBox.Items.Count
        Dim m As Integer = 1

        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_close = Nothing
        myIncidentID = String.Empty
        DuplicateIncident = False
        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country start with fixed values. ParseIncident does not set Municipality,
        ' State or ZipCode, so they keep the empty values given here.
        County = "TIOGA"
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

        ' read local Incident number
        Try
            ' Each label search reads an item, then advances m, so when the label is on line k the
            ' loop leaves m at k + 1; if it is on the first line the loop does not run and m stays
            ' 0. Every label search below follows this pattern.
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Unit RunTimes") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            len = strLine.Length
            ' Only messages holding a "Unit RunTimes" section are imported. Any other message is
            ' logged and counted in the unknown-sender box, the box text being converted to a
            ' number and incremented. Because the method exits here, nothing is stored and
            ' IncidentStoreFailed stays False.
            If strLine.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)
            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Date/Time:") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            len = strLine.Length
            ' For a line ending with a date written MM/DD/YY and a time hh:mm:ss, LastIndexOf(":")
            ' gives the 0-based position p of the seconds colon. Mid counts from 1, so
            ' Mid(strLine, p - 4, 8) starts at 0-based p - 5, the first hour digit, and takes the
            ' eight characters hh:mm:ss. The date slice works the same way from the last slash.
            ' The close time starts equal to the creation time and can only be raised later.
            If len > 10 Then
                If strLine.Contains(":") Then
                    index = strLine.LastIndexOf(":")
                    Dim Time As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 4, 8)).Trim
                    If strLine.Contains("/") Then
                        index = strLine.LastIndexOf("/")
                        Dim Dt As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 4, 8)).Trim & " " & Time
                        ' Convert.ToDateTime parses with the current culture. If it throws, the
                        ' Catch logs the error and ends parsing, so nothing is stored for this
                        ' message.
                        incident_create = Convert.ToDateTime(Dt)
                        incident_close = incident_create
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Incident #:") = False And strLine.Contains("Incident:") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            ' An empty agency code stops parsing for every message, with a message box each time.
            If AgencyCodeTextBox.Text.Length < 1 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your Agency Code can not be blank", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The code is upper-cased and trimmed, but the incident line is not, and Contains
            ' compares exactly, so the line must hold the code in upper case.
            Dim SearchText As String = AgencyCodeTextBox.Text.ToUpper.Trim

            ' This drops the label, 11 characters for "Incident #:" or 9 for "Incident:", and
            ' keeps up to 75 after it.
            strLine = Mid(strLine, If(strLine.Contains("Incident #:"), 12, 10), 75).Trim
            ' With commas, each comma-separated piece containing the code is taken and the last
            ' one wins: with code AB, "X1, AB123, AB124" gives AB124. Without commas, the whole
            ' remaining text becomes the local number.
            If strLine.Contains(SearchText) Then
                If strLine.Contains(",") Then
                    Dim words As String() = Split(strLine, ",")
                    For Each WholeWord As String In words
                        If WholeWord.Contains(SearchText) Then LocalIncidentNumber = WholeWord.Trim
                    Next
                ElseIf strLine.Contains(SearchText) Then
                    LocalIncidentNumber = strLine.Trim
                End If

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

        Try
            ' The internal number joins characters 2 and 3 of the local number with characters 6
            ' to 10, zero padded on the left to five. Example: "A24BC17" gives "24" and "17",
            ' padded to "00017", so newNumber is "2400017". Converting to Integer drops leading
            ' zeros ("05" followed by "00017" gives 500017), and a non-digit in either slice
            ' throws, which logs and ends parsing.
            ReportYear = Microsoft.VisualBasic.Trim(Mid(LocalIncidentNumber, 2, 2)).Trim
            Dim temp As String = Microsoft.VisualBasic.Trim(Mid(LocalIncidentNumber, 6, 5)).Trim
            If temp.Length = 5 Then temp = "" + temp
            If temp.Length = 4 Then temp = "0" + temp
            If temp.Length = 3 Then temp = "00" + temp
            If temp.Length = 2 Then temp = "000" + temp
            If temp.Length = 1 Then temp = "0000" + temp
            Dim newNumber As String = ReportYear + temp

            ' Incident_Number is a String: the Integer result is turned back into text, and + with
            ' a Double converts that text to a number, adds the offset and stores the sum as text
            ' again. Example: "2400017" with an offset of 100 becomes "2400117".
            Incident_Number = CType(newNumber, Integer)
            Incident_Number = Incident_Number + Convert.ToDouble(NfirsIncidentNumberOffset.Value)

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Address:") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            len = strLine.Length
            ' Mid counts from 1, so index + 9 starts just after the eight-character "Address:"
            ' label, and up to 75 characters are kept. The steps below peel pieces off that text
            ' in a fixed order: apartment, lot, site after a semicolon, intersection or house
            ' number, direction prefix, direction suffix, then street type.
            If len > 10 AndAlso strLine.Contains("Address:") Then
                index = strLine.IndexOf("Address:")
                strLine = Microsoft.VisualBasic.Trim(Mid(strLine, index + 9, 75)).Trim
                len = strLine.Length
                If len > 4 Then
                    ' FindUnitWord's Index is used as a 0-based position. Mid(strLine, index + 4,
                    ' 8) starts right after the three letters APT and takes up to eight
                    ' characters, and Mid(strLine, 1, index) keeps everything before APT with a
                    ' trailing semicolon removed. Example: "12 OAK ST APT 3B" gives UnitValue "3B"
                    ' and leaves "12 OAK ST".
                    Dim UnitMatch = FindUnitWord(strLine, "APT")
                    If UnitMatch.Success Then
                        index = UnitMatch.Index
                        UnitValue = Microsoft.VisualBasic.Trim(Mid(strLine, index + 4, 8)).Trim
                        UnitPrefix = "APARTMENT"
                        strLine = Microsoft.VisualBasic.Trim(Mid(strLine, 1, index)).Trim.TrimEnd(";"c)
                    End If

                    len = strLine.Length
                    If len > 10 Then
                        ' The LOT text is cut from strLine as the APT text is. LOT is looked for in the text
                        ' left before APT, so its value and prefix replace APT's when LOT comes first.
                        UnitMatch = FindUnitWord(strLine, "LOT")
                        If UnitMatch.Success Then
                            index = UnitMatch.Index
                            UnitValue = Microsoft.VisualBasic.Trim(Mid(strLine, index + 4, 8)).Trim
                            UnitPrefix = "LOT"
                            strLine = Microsoft.VisualBasic.Trim(Mid(strLine, 1, index)).Trim
                        End If
                    End If

                    ' Text after the first semicolon, up to 30 characters, becomes the upper-cased
                    ' site name, and the part before it stays as the address. Example: "12 OAK ST;
                    ' CITY HALL" gives Site1 "CITY HALL" and leaves "12 OAK ST".
                    If strLine.Contains(";") Then
                        If len > 10 Then
                            index = strLine.IndexOf(";")
                            Site1 = Microsoft.VisualBasic.Trim(Mid(strLine, index + 2, 30)).Trim.ToUpper
                            strLine = Microsoft.VisualBasic.Trim(Mid(strLine, 1, index)).Trim
                        End If
                    End If

                    If strLine.Contains("&") Then
                        index = strLine.IndexOf("&")
                        ' This keeps the text before "&" and the text after it. Example: "MAIN ST & ELM ST" gives StreetName "MAIN ST" and
                        ' CrossStreet "ELM ST". Intersections get no street number.
                        StreetName = Microsoft.VisualBasic.Trim(Mid(strLine, 1, index)).Trim.ToUpper
                        CrossStreet = Microsoft.VisualBasic.Trim(Mid(strLine, index + 2, 25)).Trim.ToUpper
                        StreetNumber = ""

                        ' incident_location records which form the address took;
                        ' InsertIncidentLocation stores it in the location row's additional-info
                        ' column.
                        incident_location = "INTERSECTION"

                    Else
                        ' The line is split at the first space: the part before is the house
                        ' number, the rest the street. With no space, IndexOf returns -1 and the
                        ' whole line is the street, as it is when the first part holds no digit.
                        index = strLine.IndexOf(" ")
                        StreetNumber = Microsoft.VisualBasic.Trim(Mid(strLine, 1, Math.Max(index, 0))).Trim
                        StreetName = Microsoft.VisualBasic.Trim(Mid(strLine, Math.Max(index, 0) + 1, 50)).Trim.ToUpper
                        CrossStreet = ""
                        incident_location = "ADDRESS"
                        ' A first part that is not a number is not kept as a house number. If it
                        ' still holds a digit, as in "12A MAIN ST", the street keeps only the text
                        ' after the space, "MAIN ST".
                        If Not IsNumeric(StreetNumber) Then
                            If Not StreetNumber Like "*#*" Then StreetName = Microsoft.VisualBasic.Trim(Mid(strLine, 1, 50)).Trim.ToUpper
                            StreetNumber = ""
                        End If
                    End If

                    ' Each of these tests looks at the first two characters, so "N MAIN ST" gives
                    ' prefix N and name "MAIN ST". A name starting "NE " does not match here,
                    ' because its first two characters are "NE", and is caught by the
                    ' three-character tests below. The tests run one after another on the
                    ' shortened name, so a later match replaces an earlier prefix.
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

                    len = StreetName.Length
                    If len >= 4 Then
                        ' len is the length before any suffix is stripped, and each test reads the
                        ' end of the name. Example: "MAIN ST NE" (length 10) sets suffix NE
                        ' and cuts three characters, leaving "MAIN ST".
                        If Mid(StreetName, len - 2, 3).Contains(" NE") Then
                            StreetSuffix = "NE"
                            StreetName = Mid(StreetName, 1, len - 3).Trim
                        End If
                        If Mid(StreetName, len - 2, 3).Contains(" NW") Then
                            StreetSuffix = "NW"
                            StreetName = Mid(StreetName, 1, len - 3).Trim
                        End If
                        If Mid(StreetName, len - 2, 3).Contains(" SE") Then
                            StreetSuffix = "SE"
                            StreetName = Mid(StreetName, 1, len - 3).Trim
                        End If
                        If Mid(StreetName, len - 2, 3).Contains(" SW") Then
                            StreetSuffix = "SW"
                            StreetName = Mid(StreetName, 1, len - 3).Trim
                        End If

                        ' These tests read the last two characters at the original length. After a
                        ' two-letter cut they read past the end of the shorter name, get an empty
                        ' string and do not match. Example: "MAIN ST N" (length 9) gives suffix N
                        ' and leaves "MAIN ST".
                        If Mid(StreetName, len - 1, 2).Contains(" N") Then
                            StreetSuffix = "N"
                            StreetName = Mid(StreetName, 1, len - 2).Trim
                        End If
                        If Mid(StreetName, len - 1, 2).Contains(" S") Then
                            StreetSuffix = "S"
                            StreetName = Mid(StreetName, 1, len - 2).Trim
                        End If
                        If Mid(StreetName, len - 1, 2).Contains(" E") Then
                            StreetSuffix = "E"
                            StreetName = Mid(StreetName, 1, len - 2).Trim
                        End If
                        If Mid(StreetName, len - 1, 2).Contains(" W") Then
                            StreetSuffix = "W"
                            StreetName = Mid(StreetName, 1, len - 2).Trim
                        End If

                        ' len is measured again after the suffix cuts. The type is the last word
                        ' when it has two, three or four characters, found by the space before it:
                        ' "MAIN ST" gives ST and "MAIN", "OAK AVE" gives AVE and "OAK", "ELM ROAD"
                        ' gives ROAD and "ELM". A numeric last word, as in "RT 14", leaves the
                        ' name whole and is then cleared from StreetType.
                        len = StreetName.Length
                        If len >= 4 Then
                            If Mid(StreetName, len - 2, 1).Contains(" ") Then
                                StreetType = Mid(StreetName, len - 1, 2).Trim
                                If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, len - 3).Trim.ToUpper
                            ElseIf Mid(StreetName, len - 3, 1).Contains(" ") Then
                                StreetType = Mid(StreetName, len - 2, 3).Trim
                                If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, len - 4).Trim.ToUpper
                            ElseIf len >= 5 AndAlso Mid(StreetName, len - 4, 1).Contains(" ") Then
                                StreetType = Mid(StreetName, len - 3, 4).Trim
                                If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, len - 5).Trim.ToUpper
                            End If
                        End If

                    End If
                    If IsNumeric(StreetType) Then StreetType = ""
                End If
            End If
        Catch ex As Exception
            ' An address error is only logged: parsing continues, and the incident is stored with
            ' whatever address fields were set before the error.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Nature Description:") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            len = strLine.Length
            ' The description is the text after the first colon on the line; Mid position index +
            ' 2 is the character after that colon. Up to 50 characters are kept, upper-cased.
            If len > 10 Then
                index = strLine.IndexOf(":")
                Description = Microsoft.VisualBasic.Trim(Mid(strLine, index + 2, 50)).ToUpper.Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Unit RunTimes") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            ' CloseStart is normally the line after "Unit RunTimes", so each unit scan below
            ' starts with the run-time lines that follow it.
            Dim CloseStart As Integer = m

            ' ApparatusTextBox holds a comma-separated list of unit ids; only run-time lines for
            ' these units can move the close time.
            Dim words As String() = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each WholeWord As String In words
                WholeWord = WholeWord.Trim

                m = CloseStart
                strLine = ""
                index = 0
                len = 0
                While m < n
                    strLine = RawIncidentListBox.Items.Item(m)
                    Try
                        ' The id must appear as a whole unit name, so E1 does not match E11. Empty
                        ' entries from a doubled or trailing comma were left out above.
                        If LineHasUnit(strLine, WholeWord) And strLine.Contains("CMPLT") Then
                            len = strLine.Length
                            If len > 10 Then
                                If strLine.Contains(":") Then
                                    index = strLine.IndexOf(":")
                                    ' These slices use the first colon and the first slash on the
                                    ' line. Mid(strLine, index - 1, 8) starts two characters
                                    ' before the 0-based index, so for a line whose first time
                                    ' reads hh:mm:ss and first date MM/DD/YY each slice is exactly
                                    ' those eight characters. A line whose slices do not parse is
                                    ' skipped by the inner Catch.
                                    Dim Time As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim
                                    If strLine.Contains("/") Then
                                        index = strLine.IndexOf("/")
                                        Dim Dt As DateTime = Convert.ToDateTime(Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim & " " & Time)
                                        ' The close time becomes the latest CMPLT time of any
                                        ' listed unit, and never falls below the creation time it
                                        ' started from. Example: created at 14:00:00, with CMPLT
                                        ' lines at 15:10:00 and 15:42:00, it ends at 15:42:00.
                                        If incident_close < Dt Then incident_close = Dt
                                    End If
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    m = m + 1
                End While
                m = m + 1
            Next


        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            m = 0
            strLine = ""
            index = 0
            len = 0
            strLine = RawIncidentListBox.Items.Item(m)

            ' The report keeps every raw line, trimmed and followed by a line break, and is stored
            ' whole with the incident.
            While m < n
                strLine = RawIncidentListBox.Items.Item(m)
                IncidentCloseReport = IncidentCloseReport & (Microsoft.VisualBasic.Trim(strLine)) & vbNewLine
                m = m + 1
            End While

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The display comes first, so parsed values are shown even for duplicates.
        ' CheckForDuplicates must run before InsertNewIncident because the insert only reads the
        ' flag it sets.
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' Works out the next internal number for ReportYear from the database. It starts from
    ''' ReportYear followed by "00001" and, when the highest stored incident_internal_id for this
    ''' customer whose first two characters equal ReportYear is numeric, uses that plus one.
    ''' Example: a stored maximum of 2400017 gives "2400018". Errors are logged, and the starting
    ''' value stays in place.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            Incident_Number = ReportYear + "00001"
            Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconnection1.Open()
            Dim SQLquery As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(SQLquery, SQLconnection1)
            cmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)

            ' IsNumeric also rejects the NULL that MAX returns when no row matches, so a year with
            ' no incidents keeps the "00001" value.
            If IsNumeric(cmd.ExecuteScalar) Then
                Dim value As Integer = cmd.ExecuteScalar
                value = value + 1
                Incident_Number = value.ToString
            End If
            SQLconnection1.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Fills State and Municipality from City_ZipCodeList when ZipCode has exactly five characters;
    ''' if several rows match, the last one read wins. With no match, or with a zip code of any
    ''' other length, it falls back to LookupZipCode, which searches the other way, from
    ''' Municipality. Errors here are swallowed without a log entry.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection1.Open()
                Dim SQLquery As String = "SELECT State, City FROM City_ZipCodeList " &
                "WHERE Customers_CustomerID = @CustomerID" &
                " AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim cmd As New MySqlCommand(SQLquery, SQLconnection1)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim reader As MySqlDataReader
                reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows = True Then
                    While reader.Read
                        State = reader("State").ToString
                        Municipality = reader("City").ToString.ToUpper
                    End While
                Else
                    ' LookupZipCode opens its own connection, so it can run while this reader is
                    ' still open.
                    LookupZipCode()
                End If

                reader.Close()
                SQLconnection1.Close()
                cmd.Dispose()
                SQLconnection1.Dispose()

            Else
                LookupZipCode()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills State and ZipCode from the customer's City_ZipCodeList when Municipality has at least
    ''' two characters. Both sides are lower-cased, with LCASE on the column and ToLower on the
    ''' value, so the match ignores letter case. The last matching row wins, and with no match the
    ''' fields keep their values.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection1.Open()
                Dim SQLquery As String = "SELECT State, ZipCode FROM City_ZipCodeList " &
                "WHERE Customers_CustomerID = @CustomerID" &
                " AND LCASE(City_ZipCodeList.City) = @City"
                Dim cmd As New MySqlCommand(SQLquery, SQLconnection1)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim reader As MySqlDataReader
                reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows = True Then
                    While reader.Read
                        State = reader("State").ToString
                        ZipCode = reader("ZipCode").ToString
                    End While

                End If

                reader.Close()
                SQLconnection1.Close()
                cmd.Dispose()
                SQLconnection1.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces StreetType with the long form from StreetTypeList, matching it upper-cased against
    ''' either the short or the long column, so an abbreviation and its full word map to the same
    ''' stored value. A type shorter than two characters is left as it is, and one with no match is
    ''' cleared; errors are shown in a message box.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection1.Open()
                Dim SQLquery As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim cmd As New MySqlCommand(SQLquery, SQLconnection1)
                cmd.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim reader As MySqlDataReader
                reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows = True Then
                    While reader.Read
                        StreetType = reader("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                reader.Close()
                SQLconnection1.Close()
                cmd.Dispose()
                SQLconnection1.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Marks the incident as a duplicate when this customer already has a row with the same
    ''' LocalIncidentNumber; the internal number plays no part in the check. If the query fails, the
    ''' incident is treated as a duplicate and IncidentStoreFailed is set, so nothing is inserted
    ''' and the mail loop keeps the email for a later pass.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            ' Look for incidents already transfered
            Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconnection1.Open()
            Dim SQLquery As String = "SELECT incidentid  " &
                         "FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(SQLquery, SQLconnection1)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim reader As MySqlDataReader
            reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            SQLconnection1.Close()
            cmd.Dispose()
            SQLconnection1.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the parsed fields in IncidentListBox, one labelled value per line between blank
    ''' separators, and logs the local number. Any error is swallowed so a display problem never
    ''' stops the duplicate check and insert that follow.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " + Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " + LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " + incident_create)
            IncidentListBox.Items.Add("Incident Closed: " + incident_close)
            IncidentListBox.Items.Add("Dispatch Description: " + Description)
            IncidentListBox.Items.Add("Site Name: " + Site1)
            IncidentListBox.Items.Add("Street Number: " + StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " + StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " + StreetName)
            IncidentListBox.Items.Add("Street Type: " + StreetType)
            IncidentListBox.Items.Add("Street Suffix: " + StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " + CrossStreet)
            IncidentListBox.Items.Add("Municipality: " + Municipality)
            IncidentListBox.Items.Add("Zip Code: " + ZipCode)
            IncidentListBox.Items.Add("State: " + State)
            IncidentListBox.Items.Add("County: " + County)
            IncidentListBox.Items.Add("Country: " + Country)
            IncidentListBox.Items.Add("GPS Point: " + GpsPoint)
            IncidentListBox.Items.Add("")

            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")

            IncidentListBox.Refresh()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Writes the base incident row unless DuplicateIncident is set, then calls GetIncidentID to go
    ''' on with the location and unit rows. Only an error in this base insert sets
    ''' IncidentStoreFailed. GetIncidentID and the methods it calls catch their own errors, so a
    ''' failure there is listed in IncidentListBox while the email is still deleted.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")

                Exit Sub
            End If

            Dim sdasConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SQLquery1 As String = "INSERT INTO NERIS_core_mod_incident (" &
            "Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) " &
            "VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"

            Dim SDASCmd1 As MySqlCommand = New MySqlCommand(SQLquery1, sdasConnection)
            SDASCmd1.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            ' incident_internal_id receives the number derived from the local number plus the
            ' offset, while LocalIncidentNumber keeps the dispatch text that the duplicate check
            ' and GetIncidentID search on.
            SDASCmd1.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            SDASCmd1.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            SDASCmd1.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            SDASCmd1.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            SDASCmd1.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            SDASCmd1.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            SDASCmd1.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            SDASCmd1.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            sdasConnection.Open()
            ' The inner Try closes the connection even when the insert throws, and the outer Catch
            ' then records the failure.
            Try
                SDASCmd1.ExecuteNonQuery()
            Finally
                sdasConnection.Close()
            End Try

            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

            GetIncidentID()

        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reads back the IncidentID of the row just inserted by searching on customer and
    ''' LocalIncidentNumber, then runs InsertIncidentLocation and ReadUnitTimes, which both link
    ''' their rows to that id. If several rows match, the last one read is used. myIncidentID is
    ''' cleared first so a failed read does not carry over the previous incident's id.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim SQLconnection1 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconnection1.Open()
            Dim SQLquery As String = "Select IncidentID FROM NERIS_core_mod_incident " &
            "WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim cmd As New MySqlCommand(SQLquery, SQLconnection1)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim dr As MySqlDataReader
            dr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If dr.HasRows = True Then
                While dr.Read
                    myIncidentID = dr("IncidentID").ToString
                End While
            End If
            dr.Close()
            SQLconnection1.Close()
            cmd.Dispose()
            SQLconnection1.Dispose()

            InsertIncidentLocation()
            ReadUnitTimes()
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' Writes one civic location row for myIncidentID from the address fields ParseIncident filled.
    ''' Several parameters are named differently from their columns: UnitPrefix goes to
    ''' nl_unit_pre_type, incident_location to nl_additional_info, StreetType to sn_post_type and
    ''' Municipality to csop_postal_comm. Errors are listed in IncidentListBox and do not stop
    ''' ReadUnitTimes.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try
            ' An empty street number, as set for intersections, is replaced by Nothing before
            ' binding; the field itself is changed, so it stays Nothing afterwards.
            If StreetNumber = "" Then StreetNumber = Nothing
            Dim CNO_connectionString As String = MysqlDatabaseConnectionString
            Dim CNO_sdasConnection As New MySqlConnection(CNO_connectionString)
            Dim CNO_SQLquery1 As String = "INSERT INTO NERIS_mod_civic_location (" &
            "Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) " &
            "VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"

            Dim CNO_SDASCmd1 As MySqlCommand = New MySqlCommand(CNO_SQLquery1, CNO_sdasConnection)
            CNO_SDASCmd1.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            CNO_SDASCmd1.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            CNO_SDASCmd1.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            CNO_SDASCmd1.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            CNO_SDASCmd1.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            CNO_SDASCmd1.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            CNO_SDASCmd1.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            CNO_SDASCmd1.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            CNO_SDASCmd1.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            CNO_SDASCmd1.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            CNO_SDASCmd1.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            CNO_SDASCmd1.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            CNO_SDASCmd1.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            CNO_SDASCmd1.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            CNO_SDASCmd1.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            CNO_SDASCmd1.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            CNO_SDASCmd1.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            CNO_SDASCmd1.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            CNO_SDASCmd1.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            CNO_SDASCmd1.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            CNO_SDASCmd1.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            CNO_SDASCmd1.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            CNO_sdasConnection.Open()
            Try
                CNO_SDASCmd1.ExecuteNonQuery()
            Finally
                CNO_sdasConnection.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' For each unit id in ApparatusTextBox, searches the run-time lines after "Unit RunTimes" four
    ''' times, for the first DISP, ENRT, ONSCN and CMPLT line naming that unit. Each time is taken
    ''' with the same first-colon and first-slash slicing as the close-time scan, and the first
    ''' matching line wins because each search exits on success. The other time fields are reset for
    ''' each unit and stay at their cleared value.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Try

            Dim strLine As String = ""
            Dim index As Integer = 0
            Dim n As Integer = RawIncidentListBox.Items.Count
            Dim m As Integer = 1

            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty
            ' Every unit row is written with EMERGENT for both response and transport mode; the
            ' parsed text does not change these.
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

            m = 0
            strLine = ""
            index = 0

            strLine = RawIncidentListBox.Items.Item(m)

            While strLine.Contains("Unit RunTimes") = False And m < n - 1
                strLine = RawIncidentListBox.Items.Item(m)
                m = m + 1
            End While

            Dim CloseStart As Integer = m

            Dim words As String = ApparatusTextBox.Text
            Dim fireapp() As String = Split(words, ",")
            For Each WholeWord As String In fireapp
                WholeWord = WholeWord.Trim
                UnitID = WholeWord

                ' setup dispatch time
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

                m = CloseStart
                UnitEnroute = Nothing
                While m < n
                    strLine = RawIncidentListBox.Items.Item(m)
                    Try
                        If LineHasUnit(strLine, WholeWord) And strLine.Contains("DISP") Then
                            If strLine.Contains(":") Then
                                index = strLine.IndexOf(":")
                                Dim Time As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim
                                If strLine.Contains("/") Then
                                    index = strLine.IndexOf("/")
                                    Dim Dt As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim & " " & Time
                                    UnitDispatch = Convert.ToDateTime(Dt)
                                    Exit While
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    m = m + 1
                End While

                ' leave enroute time
                m = CloseStart
                UnitEnroute = Nothing
                While m < n
                    strLine = RawIncidentListBox.Items.Item(m)
                    Try
                        If LineHasUnit(strLine, WholeWord) And strLine.Contains("ENRT") Then
                            If strLine.Contains(":") Then
                                index = strLine.IndexOf(":")
                                Dim Time As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim
                                If strLine.Contains("/") Then
                                    index = strLine.IndexOf("/")
                                    Dim Dt As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim & " " & Time
                                    UnitEnroute = Convert.ToDateTime(Dt)
                                    Exit While
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    m = m + 1
                End While

                ' on the scene time
                m = CloseStart
                UnitOnscene = Nothing
                While m < n
                    strLine = RawIncidentListBox.Items.Item(m)
                    Try
                        If LineHasUnit(strLine, WholeWord) And strLine.Contains("ONSCN") Then
                            If strLine.Contains(":") Then
                                index = strLine.IndexOf(":")
                                Dim Time As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim
                                If strLine.Contains("/") Then
                                    index = strLine.IndexOf("/")
                                    Dim Dt As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim & " " & Time
                                    UnitOnscene = Convert.ToDateTime(Dt)
                                    Exit While
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    m = m + 1
                End While

                ' unit clear time
                m = CloseStart
                UnitClear = Nothing
                While m < n
                    strLine = RawIncidentListBox.Items.Item(m)
                    Try
                        If LineHasUnit(strLine, WholeWord) And strLine.Contains("CMPLT") Then
                            If strLine.Contains(":") Then
                                index = strLine.IndexOf(":")
                                Dim Time As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim
                                If strLine.Contains("/") Then
                                    index = strLine.IndexOf("/")
                                    Dim Dt As String = Microsoft.VisualBasic.Trim(Mid(strLine, index - 1, 8)).Trim & " " & Time
                                    UnitClear = Convert.ToDateTime(Dt)
                                    Exit While
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    m = m + 1
                End While

                ' A unit with no DISP, ENRT, ONSCN or CMPLT line keeps all four times at their
                ' cleared value and gets no row; one found time is enough for a row.
                If UnitDispatch <> Nothing Or UnitEnroute <> Nothing Or UnitOnscene <> Nothing Or UnitClear <> Nothing Then
                    InsertUnitResponceTimes()
                End If
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Inserts one unit response row for the current UnitID and myIncidentID from the per-unit
    ''' fields. Each time still at its cleared value is bound as Nothing rather than as the minimum
    ''' date. Two derived spans are also stored: turnout, enroute minus dispatch, and travel, on
    ''' scene minus enroute. Errors are listed in IncidentListBox, and ReadUnitTimes goes on with
    ''' the next unit.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try

            Dim NullValue As Object = Nothing

            Dim sdasConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            If sdasConnection.State = ConnectionState.Open Then sdasConnection.Close()

            Dim SQLquery1 As String = "INSERT INTO NERIS_mod_unit_response (" &
            "Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, " &
            "hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, " &
            "time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, " &
            "time_hospital_clear, time_turnout, time_travel) " &
            "VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, " &
            "@hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, " &
            "@UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, " &
            "@hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"

            Dim SDASCmd1 As MySqlCommand = New MySqlCommand(SQLquery1, sdasConnection)
            SDASCmd1.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            SDASCmd1.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            SDASCmd1.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            SDASCmd1.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            SDASCmd1.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            SDASCmd1.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            SDASCmd1.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            ' Comparing with Nothing here means comparing with DateTime.MinValue, so a time that
            ' was never found is not written as that minimum date.
            If UnitDispatch = Nothing Then
                SDASCmd1.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                SDASCmd1.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                SDASCmd1.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                SDASCmd1.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                SDASCmd1.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                SDASCmd1.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If

            If at_patient = Nothing Then
                SDASCmd1.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If

            If enroute_to_hospital = Nothing Then
                SDASCmd1.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                SDASCmd1.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                SDASCmd1.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                SDASCmd1.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                SDASCmd1.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NullValue
            Else
                SDASCmd1.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Dim Enroute As Object
            Try
                ' Example: dispatched at 14:00:00 and enroute at 14:02:30 gives a turnout of
                ' 00:02:30, bound as a MySQL TIME value.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    Enroute = UnitEnroute.Subtract(UnitDispatch)
                Else
                    ' A missing time is sent as NULL.
                    Enroute = Nothing
                End If
            Catch
                Enroute = Nothing
            End Try
            SDASCmd1.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = Enroute

            Dim Arrived As Object
            Try
                ' Travel runs from enroute to on scene: enroute at 14:02:30 and on scene at
                ' 14:09:00 gives 00:06:30.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    Arrived = UnitOnscene.Subtract(UnitEnroute)
                Else
                    Arrived = Nothing
                End If
            Catch
                Arrived = Nothing
            End Try
            SDASCmd1.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = Arrived

            ' The connection opens only after every parameter is bound, and the inner Finally
            ' closes it even if the insert throws.
            sdasConnection.Open()
            Try
                SDASCmd1.ExecuteNonQuery()
            Finally
                sdasConnection.Close()
            End Try


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' Validate commits the value being edited in the focused control, EndEdit pushes the binding
    ''' source's pending row into DataDemonDataSet, and UpdateAll then writes every changed table.
    ''' The steps must run in this order, or the last edit is not saved; a beep confirms success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Validate()
            FireStationBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the mail button or the parse button by the same exact "Admin" test as MainForm_Load;
    ''' errors are ignored.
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
    ''' Re-imports whatever body the last download left in MessageFilePath, without contacting the
    ''' mail server, by clearing the lists and running the same ReadIncident path as the mail loop.
    ''' The duplicate check still applies, and the incident list form is reloaded afterwards if it
    ''' has a handle.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncident()
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Handles FormClosing: the NERIS incident list form, if it has a handle, is reloaded so
    ''' incidents imported in this session appear there.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing

        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' After the form has closed, its resources are released through the base Dispose.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

End Class
