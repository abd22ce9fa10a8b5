' Imports dispatch close reports from a mailbox into the incident database. GetMailButton_Click
' connects by POP3 or IMAP, scans up to 25 inbox messages and deletes those from the wrong sender
' or with the wrong subject. For each accepted message it writes the plain body to a text file and
' calls ReadIncident, which loads that file line by line into RawIncidentListBox. ParseIncident
' then cuts the date, incident number, address, city, nature and unit lines into form fields and
' runs the lookups, the duplicate check and the inserts. The incident row is written first, then
' its IncidentID is read back to key one civic location row and the response-time rows. Form
' fields carry every value between these methods, so the calls must keep this order and handle one
' message at a time.
Imports MailBee
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail
Imports MailBee.Mime
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data

''' <summary>
''' Besides the import, the form edits the current customer's FireStation rows on its setup tab and
''' saves them through PicSave.
''' </summary>
Public Class frmJefferson_Importer

#Region "Declarations"

    'Current Customer ID
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' The connection string, customer, user and FDID are copied from frmLogin when this form is
    ''' constructed, so a later change on the login form does not reach an instance that is already
    ''' open.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Each accepted message body overwrites this file, and both ReadIncident and the Admin parse
    ''' button read it back, so it holds the last body that was saved.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Attachments are saved under this path with renaming on conflict; ReadIncident reads only the
    ''' body file, so attachments never reach the parser.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath + "\NERIS"

    ' ===================================================================================================
    '   VARIABLE DECLARATION SECTION
    ' ===================================================================================================
    Private neris_incident_id As String = String.Empty
    ''' <summary>
    ''' These hold the incident values for the message being handled. ParseIncident resets them at
    ''' its start and fills them from the report lines and the lookups, and the insert methods then
    ''' read them.
    ''' </summary>
    Private incident_internal_id As String = String.Empty
    Private Incident_Number As String = String.Empty
    Private LocalIncidentNumber As String = String.Empty
    Private incident_code As String = String.Empty
    ''' <summary>
    ''' incident_create comes from the Date/Time line; incident_close starts equal to it and is then
    ''' raised to the latest unit CL time. DateTime.MinValue marks a date that was not found.
    ''' </summary>
    Private incident_create As Date = System.DateTime.MinValue
    Private incident_close As Date = System.DateTime.MinValue
    Private myIncidentID As String = String.Empty
    ''' <summary>
    ''' Set by CheckForDuplicates; InsertNewIncident skips the insert while it is True.
    ''' </summary>
    Private DuplicateIncident As Boolean = False
    ''' <summary>
    ''' ReadIncident clears this for each message, and it is set when the duplicate check or the
    ''' incident insert throws; while it is True the mail loop leaves the message on the server.
    ''' </summary>
    Private IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' ReadUnitTimes gives every unit this as its dispatch time before the unit's own DI line is
    ''' searched.
    ''' </summary>
    Private StationDispatch As Date = System.DateTime.MinValue
    ''' <summary>
    ''' Holds the first two characters of the local incident number and picks the numbering range in
    ''' GetMaxIncidentNumber. ParseIncident does not clear it and sets it only when it reads an
    ''' incident number line.
    ''' </summary>
    Private ReportYear As String = String.Empty

    ''' <summary>
    ''' These are the location parts. The address and city sections of ParseIncident and the
    ''' zip-code lookups fill them, and InsertIncidentLocation writes them.
    ''' </summary>
    Private incident_location As String = String.Empty
    Private Municipality As String = String.Empty
    Private County As String = String.Empty
    Private Country As String = String.Empty
    Private State As String = String.Empty
    Private ZipCode As String = String.Empty
    Private LocationName As String = String.Empty
    Private StreetPrefix As String = String.Empty
    Private StreetNumber As String = String.Empty
    Private StreetName As String = String.Empty
    Private StreetSuffix As String = String.Empty
    Private StreetType As String = String.Empty
    Private PlaceType As String = String.Empty
    Private StructureName As String = String.Empty
    Private Site1 As String = String.Empty
    Private Subsite1 As String = String.Empty
    Private UnitPrefix As String = String.Empty
    Private UnitValue As String = String.Empty
    Private DirOfTravel As String = String.Empty
    Private DistanceMarker As String = String.Empty
    Private Description As String = String.Empty
    Private CrossStreet As String = String.Empty
    Private IncidentCloseReport As String = String.Empty

    ''' <summary>
    ''' GpsPoint is cleared at each parse and stored in incident_point on insert.
    ''' </summary>
    Private GpsPoint As String = String.Empty
    Private CommandEstablished As Date = System.DateTime.MinValue
    Private CompletedSizeup As Date = System.DateTime.MinValue
    Private ExtricationComplete As Date = System.DateTime.MinValue
    Private SuppressionComplete As Date = System.DateTime.MinValue
    Private WaterOnFire As Date = System.DateTime.MinValue
    Private PriSearchBegin As Date = System.DateTime.MinValue
    Private PriSearchCompleted As Date = System.DateTime.MinValue
    Private FireUnderControl As Date = System.DateTime.MinValue
    Private FireKnockedDown As Date = System.DateTime.MinValue

    ''' <summary>
    ''' These are the values for the unit row being built. ReadUnitTimes resets them for each
    ''' apparatus entry and InsertUnitResponceTimes binds them.
    ''' </summary>
    Private UnitID As String = String.Empty
    Private UnitNerisID As String = String.Empty
    Private UnitType As String = String.Empty
    Private ResponseMode As String = String.Empty
    Private UnitTransportMode As String = String.Empty
    Private UnitDispatch As Date = System.DateTime.MinValue
    Private UnitEnroute As Date = System.DateTime.MinValue
    Private UnitOnscene As Date = System.DateTime.MinValue
    Private UnitClear As Date = System.DateTime.MinValue
    Private UnitStaging As Date = System.DateTime.MinValue
    Private UnitCanceled As Date = System.DateTime.MinValue
    ''' <summary>
    ''' The patient and hospital times are reset to DateTime.MinValue for each unit and reach the
    ''' insert in that state, where they are bound as nullDate.
    ''' </summary>
    Private at_patient As Date = System.DateTime.MinValue
    Private enroute_to_hospital As Date = System.DateTime.MinValue
    Private arrived_at_hospital As Date = System.DateTime.MinValue
    Private transfer_to_agency As Date = System.DateTime.MinValue
    Private transfer_to_facility As Date = System.DateTime.MinValue
    Private hospital_cleared As Date = System.DateTime.MinValue
    Private hospital_destination As String = String.Empty
#End Region

#Region "Form Load"

    ''' <summary>
    ''' Clears the three lists and sets the MailBee key before any Pop3 or Imap object is created.
    ''' It then fills the station table for the current customer, chooses the action button and
    ''' tests the database before any import can start.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.Global.LicenseKey = "YOUR_MAILBEE_LICENSE_KEY"

            'SETUP TAB
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' When the subject filter reads Admin, only ParseIncidentButton is offered, which
            ' reparses the saved body file without touching the mailbox. The rule is checked here
            ' at load and again in SubjectFilterTextBox2_TextChanged.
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

#End Region

#Region "Database Connection"
    ''' <summary>
    ''' Opens and closes one connection to prove that the connection string works. GetMailButton is
    ''' disabled first and enabled only after a successful open, so a failed test leaves the mail
    ''' button disabled while the Admin parse path stays available.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim TestConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            TestConnection.Open()
            TestConnection.Close()
            TestConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Read Email"

    ''' <summary>
    ''' Runs one import pass. The host name picks the protocol, and at most 25 messages are scanned
    ''' from number 1 up. A message is accepted only if the sender equals AcceptEmailFromTextBox (or
    ''' that box is empty) and the subject contains the filter text. Rejected messages are deleted
    ''' and counted as invalid, and accepted ones go through ReadIncident. The button stays disabled
    ''' for the whole pass, so Application.DoEvents cannot start a second pass.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        Dim pop As Pop3 = Nothing
        Dim imap As Imap = Nothing
        Try
            ' With no network the method returns before the lists are cleared, so the previous
            ' results stay on screen; the Finally block still runs.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Both counters start at zero for the pass. ParseIncident also adds one to
            ' UnknowSenderCountTextBox when a message is not a close report.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            ' Creates Pop3 and Imap objects that are used to retrieve messages
            pop = New Pop3
            imap = New Imap

            Dim msgnum As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim username As String = UserNameTextBox.Text
            Dim password As String = PasswordTextBox.Text
            Dim acceptfrom As String = AcceptEmailFromTextBox.Text
            Dim AcceptSubject As String = SubjectFilterTextBox.Text
            ' The numeric value of popPortNumber is converted to Int32 for Connect, and the same
            ' port is used for whichever protocol is chosen.
            Dim popport As Int32 = popPortNumber.Value
            Dim sender1 As String = String.Empty
            Dim recipient As String = String.Empty
            Dim subject As String = String.Empty
            Dim NumberProcessed = 0
            Dim InvalidEmail = 0
            ' ScanCount caps one pass at 25 messages counted from number 1. Messages left on the
            ' server, such as those whose store or body save failed, come round again in the next
            ' pass.
            Dim ScanCount = 25

            ' Define paths
            '////////////////////////LOG FILE////////////////////////////////
            Dim AppPath = ApplicationPath & "\Data\POP_log.txt"
            '///////////////////////////////////////////////////////////////


            Dim Pop3Type As String = "POP"
            ' A host name that contains IMAP, in any letter case, selects the IMAP path; every
            ' other host uses POP3.
            If PopHost.ToUpper.Contains("IMAP") Then
                Pop3Type = "IMAP"
            End If


            If Pop3Type = "POP" Then

                ' Both protocols log to Data\POP_log.txt, and the log is cleared at the start of
                ' each pass so it holds only the latest session.
                pop.Log.Enabled = True
                pop.Log.Filename = AppPath
                pop.Log.DisableOnException = True
                pop.Log.Clear()
                Cursor = Cursors.WaitCursor
                ' Establish connection
                pop.Connect(PopHost, popport)

                ' Session Established
                pop.Login(username, password)

                ' InboxMessageCount is read once. Message numbers then stay fixed for the session,
                ' because POP3 only marks deletions and applies them when the session ends with
                ' Disconnect.
                msgnum = pop.InboxMessageCount
                InboxCountTextBox.Text = msgnum.ToString

                ' We are ready to process messages
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If msgnum > 0 Then
                    ' When the inbox holds 25 or fewer messages, all of them are scanned. With 40
                    ' messages, for example, ScanCount stays 25, so messages 1 to 25 are read and
                    ' 15 wait for the next pass.
                    If msgnum <= 25 Then
                        ScanCount = msgnum
                    End If

                    For index = 1 To ScanCount

                        ' Only headers are fetched for the sender and subject tests, and each
                        ' field is trimmed before it is compared.
                        sender1 = pop.DownloadMessageHeader(index).From.Email.Trim
                        recipient = pop.DownloadMessageHeader(index).To.AsString.Trim
                        subject = pop.DownloadMessageHeader(index).Subject.Trim

                        LogListBox.Items.Add("From: " & sender1)
                        LogListBox.Items.Add("Subject: " & subject)
                        ' An empty accept-from box accepts every sender; otherwise the trimmed
                        ' address must equal the box text exactly.
                        If sender1 = acceptfrom Or acceptfrom = "" Then
                            ' The subject only has to contain the filter text somewhere, and an
                            ' empty filter accepts every subject.
                            If subject.Contains(AcceptSubject) Or AcceptSubject = "" Then

                                ' The full message is downloaded only after both filters pass;
                                ' rejected messages are deleted on the strength of their headers
                                ' alone.
                                Dim msg = pop.DownloadEntireMessage(index)
                                ' For an HTML-only message a plain-text body is built from the
                                ' HTML, so the line-based parser has text to read.
                                If String.IsNullOrEmpty(msg.bodyPlainText) Then msg.MakePlainBodyFromHtmlBody()
                                Dim BodyText1 As String = msg.bodyPlainText.ToString()

                                '***************WRITE MSG BODY TO FILE********************
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        Dim fs As System.IO.FileStream = System.IO.File.Create(MessageFilePath)
                                        fs.Dispose()
                                    End If
                                    ' File number 3 is opened for Output, which replaces the
                                    ' previous body, and PrintLine writes the whole body followed
                                    ' by a line break. If this fails the message is skipped
                                    ' without being deleted or counted, so the next pass reads it
                                    ' again.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, BodyText1)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & Chr(13) & ex.Message)
                                    Continue For
                                End Try


                                '***************WRITE ATTACHMENT TO FILE********************
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        Dim fs As System.IO.FileStream = System.IO.File.Create(AttachmentFilePath)
                                        fs.Dispose()
                                    End If
                                    If msg.HasAttachments Then
                                        For Each a As Attachment In msg.attachments
                                            ' Specify 'True' for second parameter to rename attachment if file already exists
                                            a.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    ' Attachment errors are only logged, and the body already
                                    ' saved still goes on to ReadIncident.
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & Chr(13) & ex.Message)
                                End Try

                                ' ReadIncident and every step below it catch their own errors. The
                                ' message is deleted and counted as processed even when it was not
                                ' a close report; one whose duplicate check or insert failed stays
                                ' on the server for the next run.
                                ReadIncident()
                                If Not IncidentStoreFailed Then pop.DeleteMessage(index)
                                NumberProcessed = NumberProcessed + 1
                                NumberOfProcessedTextBox.Text = NumberProcessed.ToString
                                Me.Refresh()
                            Else
                                ' A failed subject test and a failed sender test both delete the
                                ' message and add to the same invalid count; only the log text
                                ' differs.
                                pop.DeleteMessage(index)
                                InvalidEmail = InvalidEmail + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = InvalidEmail.ToString
                                Me.Refresh()
                            End If

                        Else
                            pop.DeleteMessage(index)
                            InvalidEmail = InvalidEmail + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = InvalidEmail.ToString
                            Me.Refresh()
                        End If

                        ' The remaining count is the starting count minus the rejected and
                        ' processed messages; for example, 30 messages with 3 rejected and 10
                        ' processed shows 17.
                        InboxCountTextBox.Text = (msgnum - InvalidEmail - NumberProcessed).ToString
                        ' DoEvents repaints the lists between messages. Re-entry is blocked
                        ' because GetMailButton stays disabled until the Finally block.
                        Application.DoEvents()

                    Next
                    ' Disconnect from server and apply changes
                    Try
                        ' Disconnect ends the POP3 session, which is when the marked deletions
                        ' take effect. An error here is ignored, and the Finally block tries again
                        ' only if the session is still connected.
                        pop.Disconnect()
                    Catch
                    End Try

                    ' Refresh Incident List 
                    If frmIncidents.IsHandleCreated Then
                        ' The incident list form is reloaded only when its window already exists,
                        ' so the new incidents appear there.
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' An empty mailbox ends the pass with a notice and changes nothing.
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If


            Else
                ' The IMAP path follows the POP3 path step for step. It differs in how messages
                ' are counted, fetched and deleted.
                imap.Log.Enabled = True
                imap.Log.Filename = AppPath
                imap.Log.DisableOnException = True
                imap.Log.Clear()
                Cursor = Cursors.WaitCursor

                ' Establish connection
                imap.Connect(PopHost, popport)

                ' Session Established
                imap.Login(username, password)

                ' Selects some folder for further processing.
                imap.SelectFolder("Inbox")
                ' Get message count
                msgnum = imap.MessageCount
                ' MessageCount is taken from the selected Inbox. Its sequence numbers stay stable
                ' through this loop, because the deletions below only flag messages until Close
                ' removes them.
                InboxCountTextBox.Text = msgnum.ToString

                ' We are ready to process messages
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If msgnum > 0 Then

                    If msgnum <= 25 Then
                        ScanCount = msgnum
                    End If

                    ' Download the headers of the messages to scan
                    Dim msgs As MailMessageCollection = imap.DownloadMessageHeaders("1:" & ScanCount.ToString, False)
                    ' Headers for 1 to ScanCount arrive in one request as a sequence-number range,
                    ' with False meaning numbers rather than UIDs. The collection is zero-based,
                    ' so message number n is entry n - 1.
                    For index = 1 To ScanCount

                        sender1 = msgs(index - 1).From.Email.Trim
                        recipient = msgs(index - 1).To.ToString.Trim
                        subject = msgs(index - 1).Subject.Trim

                        LogListBox.Items.Add("From: " & sender1)
                        LogListBox.Items.Add("Subject: " & subject)

                        If sender1 = acceptfrom Or acceptfrom = "" Then
                            If subject.Contains(AcceptSubject) Or AcceptSubject = "" Then

                                ' The full message is fetched by sequence number, again with False
                                ' meaning the index is not a UID.
                                Dim msg = imap.DownloadEntireMessage(index, False)
                                If String.IsNullOrEmpty(msg.bodyPlainText) Then msg.MakePlainBodyFromHtmlBody()
                                Dim BodyText1 As String = msg.bodyPlainText.ToString()

                                '***************WRITE MSG BODY TO FILE********************
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        Dim fs As System.IO.FileStream = System.IO.File.Create(MessageFilePath)
                                        fs.Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, BodyText1)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & Chr(13) & ex.Message)
                                    Continue For
                                End Try


                                '***************WRITE ATTACHMENT TO FILE********************
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        Dim fs As System.IO.FileStream = System.IO.File.Create(AttachmentFilePath)
                                        fs.Dispose()
                                    End If
                                    If msg.HasAttachments Then
                                        For Each a As Attachment In msg.attachments
                                            ' Specify 'True' for second parameter to rename attachment if file already exists
                                            a.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & Chr(13) & ex.Message)
                                End Try

                                ReadIncident()
                                ' DeleteMessages with False flags this sequence number for
                                ' deletion; the flagged messages are removed only when Close runs
                                ' after the loop.
                                If Not IncidentStoreFailed Then imap.DeleteMessages(index, False)
                                NumberProcessed = NumberProcessed + 1
                                NumberOfProcessedTextBox.Text = NumberProcessed.ToString
                                Me.Refresh()
                            Else
                                imap.DeleteMessages(index, False)
                                InvalidEmail = InvalidEmail + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = InvalidEmail.ToString
                                Me.Refresh()
                            End If

                        Else
                            imap.DeleteMessages(index, False)
                            InvalidEmail = InvalidEmail + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = InvalidEmail.ToString
                            Me.Refresh()
                        End If
                        InboxCountTextBox.Text = (msgnum - InvalidEmail - NumberProcessed).ToString
                        Application.DoEvents()

                    Next
                    ' Disconnect from server and apply changes
                    Try
                        ' Close ends the Inbox selection and removes the flagged messages before
                        ' Disconnect. Errors are ignored, and the Finally block disconnects if
                        ' that is still needed.
                        imap.Close()
                        imap.Disconnect()
                    Catch
                    End Try

                    ' Refresh Incident List 
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            ' An error mid-loop skips the normal Disconnect/Close. The session is ended below,
            ' which applies POP3 deletions marked so far; IMAP flags are not expunged. Incidents
            ' already inserted stay in the database; a rerun reads any messages still on the
            ' server again and the duplicate check skips them.
            LogListBox.Items.Add("ERROR" & Chr(13) & ex.Message)
            Cursor = Cursors.Default
        Finally
            ' The Finally block runs on every path, the early network return included. It
            ' re-enables the button and disconnects any session still open after an error; a
            ' session already disconnected is skipped because IsConnected is False.
            GetMailButton.Enabled = True
            Try
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try
    End Sub

#End Region


#Region "Read Message Body"

    ''' <summary>
    ''' Loads MessageFilePath into RawIncidentListBox, one list entry per line, and then parses it.
    ''' IncidentStoreFailed is cleared first so the mail loop sees only this message's result. A
    ''' file that cannot be read shows a message box, and nothing is parsed or stored.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim inFile As New System.IO.StreamReader(MessageFilePath)
            Do While Not inFile.EndOfStream
                RawIncidentListBox.Items.Add(inFile.ReadLine)
            Loop
            inFile.Close()
            inFile.Dispose()
            ParseIncident()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & Chr(13) & ex.Message)
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "Parse Data"

    ''' <summary>
    ''' Reads the report held in RawIncidentListBox. Each section searches the list from the top for
    ''' its label line, then cuts fixed-width text after a colon, using 1-based Mid on 0-based
    ''' IndexOf positions. Without a Unit RunTimes line nothing is stored, and an error in the first
    ''' three sections also returns before any insert. The later sections only log their errors, and
    ''' the incident is still stored.
    ''' </summary>
    Private Sub ParseIncident()
        '   Parses incoming call data
        Dim ItemText As String = ""
        Dim start_position As Integer = 0
        Dim location As Integer = 0
        Dim RawListCount As Integer = RawIncidentListBox.Items.Count
        Dim RawListIndex As Integer = 1
        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = System.DateTime.MinValue
        incident_close = System.DateTime.MinValue
        myIncidentID = String.Empty
        DuplicateIncident = False
        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country are the same for every import. State and ZipCode are emptied here and
        ' the parser does not fill them, so they come only from the city lookup.
        County = "JEFFERSON"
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
        '**************************************************
        ' CONFIRM UNIT RUNTIMES section in text file
        '**************************************************
        Try
            ' On an empty list Items(0) throws; the catch logs this and returns, so an empty body
            ' stores nothing.
            RawListIndex = 0

            ItemText = ""
            start_position = 0
            location = 0

            ' Find Unit RunTimes line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            ' The search reads an entry and then advances, so when the label is on entry k (k of 1
            ' or more) the loop ends with RawListIndex = k + 1, the line after it. The label
            ' searches in the sections below all work the same way.
            Do Until ItemText.Contains("Unit RunTimes") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            location = ItemText.Length

            'Confirm that column header is found
            If Not ItemText.Contains("Unit RunTimes") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Adds one to the number in the box's text through implicit conversion, so "2"
                ' becomes 3.
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Return
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        '**************************************************
        ' FIND DISPATCH TIME line in text file
        '**************************************************
        Try
            ' Each section restarts its search at entry 0, so the sections do not depend on one
            ' another's position in the list.
            RawListIndex = 0
            ItemText = ""
            start_position = 0
            location = 0

            ' Find Dispatch Time line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)

            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do Until ItemText.Contains("Date/Time:") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            location = ItemText.Length

            'Confirm that column header is found
            If location > 10 AndAlso ItemText.Contains(":") Then
                ' The last colon is the seconds colon, so Mid from five places before it takes
                ' hh:mm:ss, and the last slash gives the date the same way. For example,
                ' "Date/Time: 01/15/24 13:45:30" gives "01/15/24 13:45:30". The date needs a
                ' two-digit year to fit in the eight characters.
                start_position = ItemText.LastIndexOf(":")
                Dim myTime As String = Trim(Mid(ItemText, start_position - 4, 8)).Trim
                If ItemText.Contains("/") Then
                    start_position = ItemText.LastIndexOf("/")
                    Dim MyDate As String = Trim(Mid(ItemText, start_position - 4, 8)).Trim & " " & myTime
                    ' Convert.ToDateTime parses with the current culture, so the month/day order
                    ' follows the machine's settings. A parse failure returns from ParseIncident
                    ' without storing anything.
                    incident_create = Convert.ToDateTime(MyDate)
                    ' The close time starts at the creation time, so a report with no unit CL line
                    ' still has a close time.
                    incident_close = incident_create
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        '**************************************************
        ' Retrieve LOCAL INCIDENT NUMBER from text file
        '**************************************************
        Try
            RawListIndex = 0

            ItemText = ""
            start_position = 0
            location = 0

            ' Find Local Incident Number line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do Until ItemText.Contains("Incident #:") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            location = ItemText.Length

            'Confirm that column header is found
            If location > 10 Then
                ' The number is the ten characters after the first colon, trimmed. For example,
                ' "Incident #: 2400123" gives "2400123", and its first two characters, "24",
                ' become ReportYear. A found line must be longer than ten characters; otherwise
                ' both fields are left unchanged.
                start_position = ItemText.IndexOf(":")
                LocalIncidentNumber = Trim(Mid(ItemText, start_position + 2, 10)).Trim
                ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        '**************************************************
        ' Retrieve STREET ADDRESS from text file
        '**************************************************
        Try

            RawListIndex = 0

            ItemText = ""
            start_position = 0
            location = 0

            ' Find Address line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do Until ItemText.Contains("Address:") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            location = ItemText.Length
            'Confirm that column header is found
            If location > 10 AndAlso ItemText.Contains("Address:") Then
                ' The text after "Address:", an 8-character label (so Mid starts at IndexOf + 9),
                ' is kept up to 75 characters and then split into unit, site, cross-street and
                ' street parts.
                start_position = ItemText.IndexOf("Address:")
                ItemText = Trim(Mid(ItemText, start_position + 9, 75)).Trim

                If ItemText.Contains(";") Then
                    start_position = ItemText.IndexOf(";")
                    location = ItemText.Length
                    ' The result of FindUnitWord gives a 0-based Index, so Mid at Index + 4 starts
                    ' just past the three-letter word. For example, in "12 MAIN ST; APT 4B" APT is
                    ' at 12, UnitValue becomes "4B" and the text keeps "12 MAIN ST;". This step
                    ' runs only when the text has a semicolon and is longer than ten characters.
                    Dim AptMatch = FindUnitWord(ItemText, "APT")
                    If location > 10 AndAlso AptMatch.Success Then
                        start_position = AptMatch.Index
                        UnitValue = Trim(Mid(ItemText, start_position + 4, 8)).Trim

                        UnitPrefix = "APARTMENT"
                        ItemText = Trim(Mid(ItemText, 1, start_position)).Trim

                    End If
                End If

                If ItemText.Contains(";") Then
                    start_position = ItemText.IndexOf(";")
                    location = ItemText.Length
                    ' The LOT test runs on whatever the APT step left and uses the same offsets;
                    ' if both words match, the LOT value replaces the APT one.
                    Dim LotMatch = FindUnitWord(ItemText, "LOT")
                    If location > 10 AndAlso LotMatch.Success Then
                        start_position = LotMatch.Index
                        UnitValue = Trim(Mid(ItemText, start_position + 4, 8)).Trim
                        UnitPrefix = "LOT"
                        ItemText = Trim(Mid(ItemText, 1, start_position)).Trim

                    End If
                End If

                If ItemText.Contains(";") AndAlso location > 10 Then
                    start_position = ItemText.IndexOf(";")
                    ' The text after the first semicolon, up to 50 characters, becomes the site
                    ' name and is cut from the street text. For example, "MAIN ST; RIVER PLAZA"
                    ' gives Site1 "RIVER PLAZA" and leaves "MAIN ST".
                    Site1 = Trim(Mid(ItemText, start_position + 2, 50)).Trim.ToUpper
                    ItemText = Trim(Mid(ItemText, 1, start_position)).Trim
                End If

                If ItemText.Contains("&") Then
                    ' An ampersand marks an intersection: "MAIN ST & OAK AVE" gives StreetName
                    ' "MAIN ST" and CrossStreet "OAK AVE" (up to 25 characters), with no house
                    ' number. The cross street is stored as read, and only StreetName goes on to
                    ' the prefix, suffix and type steps.
                    start_position = ItemText.IndexOf("&")
                    StreetName = Trim(Mid(ItemText, 1, start_position)).Trim.ToUpper
                    CrossStreet = Trim(Mid(ItemText, start_position + 2, 25)).Trim.ToUpper
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' Otherwise the first word is the house number: "123 MAIN ST" gives "123" and
                    ' "MAIN ST". A non-numeric first word is cleared from StreetNumber; with no digit in
                    ' it the whole text is the street name, as is text without a space.
                    start_position = ItemText.IndexOf(" ")
                    StreetNumber = Trim(Mid(ItemText, 1, Math.Max(start_position, 0))).Trim
                    StreetName = Trim(Mid(ItemText, Math.Max(start_position, 0) + 1, 50)).Trim.ToUpper
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(ItemText, 1, 50)).Trim.ToUpper
                        StreetNumber = ""
                    End If
                End If


                ' Leading direction words move into StreetPrefix. The two-letter tests run after
                ' the one-letter ones; "NE MAIN" does not match "N ", so it reaches the NE test.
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

                ' Every suffix test uses the length taken before any cut, so once a suffix is
                ' removed the later tests read past the end of the shorter name and match nothing.
                ' For example, "MAIN ST NE" has length 10, " NE" is found at position 8 and the
                ' name becomes "MAIN ST". The guard of 4 or more keeps every Mid start at 1 or
                ' above.
                location = StreetName.Length
                If location >= 4 Then
                    If Mid(StreetName, location - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, location - 3).Trim
                    End If
                    If Mid(StreetName, location - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, location - 3).Trim
                    End If
                    If Mid(StreetName, location - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, location - 3).Trim
                    End If
                    If Mid(StreetName, location - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, location - 3).Trim
                    End If
                    If Mid(StreetName, location - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, location - 2).Trim
                    End If
                    If Mid(StreetName, location - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, location - 2).Trim
                    End If
                    If Mid(StreetName, location - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, location - 2).Trim
                    End If
                    If Mid(StreetName, location - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, location - 2).Trim
                    End If

                    ' The street type is the last word when it has two to four characters, found
                    ' from the position of the last space. For example, "MAIN ST" gives ST and
                    ' MAIN, "OAK AVE" gives AVE and OAK, and "ELM ROAD" gives ROAD and ELM. A
                    ' numeric last word, as in "ROUTE 20", stays in the name.
                    location = StreetName.Length
                    If location >= 4 Then
                        If Mid(StreetName, location - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, location - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, location - 3).Trim.ToUpper
                        ElseIf Mid(StreetName, location - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, location - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, location - 4).Trim.ToUpper
                        ElseIf location >= 5 AndAlso Mid(StreetName, location - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, location - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, location - 5).Trim.ToUpper
                        End If
                    End If
                End If

                ' A numeric last word is cleared from StreetType here, so it is never looked up as
                ' a street type.
                If IsNumeric(StreetType) Then StreetType = ""


            End If

        Catch ex As Exception
            ' Address errors are only logged, and the incident is still stored with whatever parts
            ' were set before the error.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
        End Try


        '**************************************************
        ' Retrieve City from the Text File :
        '**************************************************
        Try
            RawListIndex = 0

            ItemText = ""
            start_position = 0
            location = 0

            ' Find City line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do Until ItemText.Contains("City:") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            location = ItemText.Length

            'Confirm that column header is found
            If location > 8 AndAlso ItemText.Contains("City:") Then
                ' The city is the 20 characters after the first colon, in upper case. For example,
                ' "City: SPRINGFIELD (V)" gives "SPRINGFIELD (V)", and the markers (V) and (T) are
                ' then removed. The line must be longer than eight characters.
                start_position = ItemText.IndexOf(":")
                Municipality = Trim(Mid(ItemText, start_position + 2, 20)).Trim.ToUpper
            End If
            Municipality = Municipality.Replace("(V)", "")
            Municipality = Municipality.Replace("(T)", "")
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        '**************************************************
        ' Get Dispatch Description
        '**************************************************
        Try
            RawListIndex = 0

            ItemText = ""
            start_position = 0
            location = 0

            ' Find Nature Description line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do Until ItemText.Contains("Nature Description:") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            location = ItemText.Length


            'Confirm that column header is found
            If location > 10 Then
                ' The nature is up to 50 characters after the first colon, in upper case; it is
                ' stored as Nature and shown as the dispatch description.
                start_position = ItemText.IndexOf(":")
                Description = Trim(Mid(ItemText, start_position + 2, 50)).ToUpper.Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
        End Try


        'READ AND EXTRACT CLOSE TIME
        Try
            RawListIndex = 0

            ItemText = ""
            start_position = 0
            location = 0

            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)

            Do Until ItemText.Contains("Unit RunTimes") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop
            ' start_index1 is the line after the Unit RunTimes header, so unit lines above the
            ' header are not read. The header is known to exist, because the first section returns
            ' without it.
            Dim start_index1 As Integer = RawListIndex

            'Add Apparatus from List

            Dim ApparatusList() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            ' Each entry must start a line as a whole name, so "10" does not match lines for
            ' "1011", and "CL" may appear anywhere in the line. Empty entries are left out. The
            ' latest CL time across all listed units becomes incident_close.
            For Each ApparatusInList As String In ApparatusList
                ApparatusInList = ApparatusInList.Trim
                RawListIndex = start_index1
                ItemText = ""
                start_position = 0
                location = 0

                ' Each entry scans every line from start_index1 to the end and does not stop at
                ' its first CL line, so the latest CL time for that unit wins.
                Do While RawListIndex < RawListCount
                    ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                    Try
                        ' A line that fails to parse is skipped by the inner catch, so one bad
                        ' line does not end the scan.
                        If LineStartsWithUnit(ItemText, ApparatusInList) And ItemText.Contains("CL") Then
                            location = ItemText.Length
                            If location > 10 AndAlso ItemText.Contains(":") Then
                                ' Unit lines take the time from the first colon and the date from
                                ' the first slash, starting two places before each. For example,
                                ' "E11 CL 01/15/24 14:30:05" gives "01/15/24 14:30:05". The hour
                                ' and the month need two digits to fit the fixed eight-character
                                ' cuts.
                                start_position = ItemText.IndexOf(":")
                                Dim myTime As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim
                                If ItemText.Contains("/") Then
                                    start_position = ItemText.IndexOf("/")
                                    Dim MyDate As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim & " " & myTime
                                    Dim ResponceCloseTime As Date = System.Convert.ToDateTime(MyDate)
                                    ' Only a later time replaces incident_close, so it ends as the
                                    ' latest of the creation time and every CL time of every
                                    ' listed unit.
                                    If incident_close < ResponceCloseTime Then
                                        incident_close = ResponceCloseTime
                                    End If
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    RawListIndex = RawListIndex + 1

                Loop
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '**************************************************
        ' READ AND EXTRACT EVENTS
        '**************************************************
        Try
            RawListIndex = 0
            ItemText = ""
            start_position = 0
            location = 0

            ' The whole report, from its first line, is kept in IncidentCloseReport and stored
            ' with the incident row.
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do While RawListIndex < RawListCount

                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                ' Lines are trimmed and joined with CRLF, the final list entry included.
                IncidentCloseReport = IncidentCloseReport & Trim(ItemText) & vbCrLf

                RawListIndex = RawListIndex + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
        End Try


        '//////////////////////////////// ADD NEW INCIDENT  /////////////////////////////////////////////////////////////
        GetMaxIncidentNumber()
        ' The order matters: GetMaxIncidentNumber needs ReportYear, the lookups must finish before
        ' the values are shown, and CheckForDuplicates sets the flag that InsertNewIncident reads.
        ' Each called method catches its own errors, so a failed lookup does not stop the insert.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()
    End Sub


#End Region

#Region "SQL SERVER Insert Records"
    ''' <summary>
    ''' Builds the next internal id for the report year. It defaults to the year followed by
    ''' "00001", for example "2400001". If this customer already has an id starting with the year,
    ''' the largest plus one is used, so 2400057 gives 2400058. The query runs a second time to read
    ''' the value as an Integer, and an error leaves the default in place.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            Incident_Number = ReportYear & "00001"

            Dim IncidentIDConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            IncidentIDConnection.Open()
            Dim sqlmax As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim cmdmax As MySqlCommand = New MySqlCommand(sqlmax, IncidentIDConnection)
            cmdmax.Parameters.AddWithValue("@ReportYear", ReportYear)
            cmdmax.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim maximum As Object = cmdmax.ExecuteScalar
            If IsNumeric(maximum) = True Then
                Dim temp As Integer = cmdmax.ExecuteScalar
                temp = temp + 1
                Incident_Number = temp.ToString
            End If
            IncidentIDConnection.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' When ZipCode has five characters, fills State and Municipality from the customer's zip-code
    ''' table. Otherwise, or when that zip has no row, it falls back to LookupZipCode by city. With
    ''' several rows the last one read wins, and errors are dropped without a log entry.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try

            If ZipCode.Length = 5 Then
                Dim IncidentZipcodeConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                IncidentZipcodeConnection.Open()
                Dim selectString As String = "SELECT State, City FROM City_ZipCodeList " &
                                             "WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim IncidentZipcodeCommand As New MySqlCommand(selectString, IncidentZipcodeConnection)
                IncidentZipcodeCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                IncidentZipcodeCommand.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim IncidentZipcodeReader As MySqlDataReader = IncidentZipcodeCommand.ExecuteReader(CommandBehavior.CloseConnection)
                ' HasRows decides the fallback: a five-character zip with no row for this customer
                ' goes to the city lookup, which can then overwrite ZipCode.
                If IncidentZipcodeReader.HasRows Then
                    While IncidentZipcodeReader.Read()
                        State = IncidentZipcodeReader("State").ToString
                        Municipality = IncidentZipcodeReader("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If
                IncidentZipcodeReader.Close()
                IncidentZipcodeConnection.Close()
                IncidentZipcodeCommand.Dispose()
                IncidentZipcodeConnection.Dispose()
            Else
                LookupZipCode()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Finds State and ZipCode by city name for the current customer, comparing in lower case, and
    ''' needs at least two characters of Municipality. When a city has several zip codes, the last
    ''' row read is kept; when it has none, both fields stay as they were.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim IncidentMunicipalityConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                IncidentMunicipalityConnection.Open()
                Dim selectString As String = "SELECT State, ZipCode FROM City_ZipCodeList " &
                                             "WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim IncidentMunicipalityCommand As New MySqlCommand(selectString, IncidentMunicipalityConnection)
                IncidentMunicipalityCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                IncidentMunicipalityCommand.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim IncidentMunicipalityReader As MySqlDataReader = IncidentMunicipalityCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If IncidentMunicipalityReader.HasRows Then
                    While IncidentMunicipalityReader.Read()
                        State = IncidentMunicipalityReader("State").ToString
                        ZipCode = IncidentMunicipalityReader("ZipCode").ToString
                    End While
                End If
                IncidentMunicipalityReader.Close()
                IncidentMunicipalityConnection.Close()
                IncidentMunicipalityCommand.Dispose()
                IncidentMunicipalityConnection.Dispose()

            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Turns a short or long street type into its long form from StreetTypeList, matching either
    ''' column in upper case; if a row pairs ST with STREET, both ST and STREET map to that row's
    ''' long form. A type with no row is cleared, and a type shorter than two characters is not
    ''' looked up. This query is not filtered by customer.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim IncidentMunicipalityConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                IncidentMunicipalityConnection.Open()
                Dim selectString As String = "SELECT LongStreetType FROM StreetTypeList " &
                                             "WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"

                Dim IncidentMunicipalityCommand As New MySqlCommand(selectString, IncidentMunicipalityConnection)
                IncidentMunicipalityCommand.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim IncidentMunicipalityReader As MySqlDataReader = IncidentMunicipalityCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If IncidentMunicipalityReader.HasRows Then
                    While IncidentMunicipalityReader.Read()
                        StreetType = IncidentMunicipalityReader("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                IncidentMunicipalityReader.Close()
                IncidentMunicipalityConnection.Close()
                IncidentMunicipalityCommand.Dispose()
                IncidentMunicipalityConnection.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Marks the message as a duplicate when this customer already has an incident with the same
    ''' local number; an empty number matches earlier rows stored with an empty number. If the query
    ''' fails, both flags are set, so nothing is inserted and the mail loop keeps the message for a
    ''' later pass.
    ''' </summary>
    Private Sub CheckForDuplicates()
        '   This subroutine will check for dbRecords with the same local incident there not create duplicates
        Try
            Dim DuplicateIncidentConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            DuplicateIncidentConnection.Open()
            Dim DupeSQL As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"

            Dim DupeIncidentCommand As New MySqlCommand(DupeSQL, DuplicateIncidentConnection)
            DupeIncidentCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            DupeIncidentCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim DupeReader As MySqlDataReader = DupeIncidentCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If DupeReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            DuplicateIncidentConnection.Close()
            DupeIncidentCommand.Dispose()
            DuplicateIncidentConnection.Dispose()

        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Shows the parsed values before the insert runs, so StreetNumber appears here as the empty
    ''' string rather than the Nothing that InsertIncidentLocation sets later. Display errors are
    ''' ignored.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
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
    ''' Writes the incident row with its dispatch and close times, nature, full report text and
    ''' ImportedFromDispatch set. A duplicate is skipped without setting IncidentStoreFailed, so the
    ''' mail loop deletes it. Only a failure in opening the connection or running this insert sets
    ''' the flag; the child rows are written through GetIncidentID, whose errors are logged there
    ''' and leave the flag clear.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try
            '************************************************************
            'Insert new incident into database
            '************************************************************


            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Return
            End If


            Dim Insert As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim cmdinsert As String = "INSERT INTO NERIS_core_mod_incident " &
                                                               "(Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) " &
                                                         "VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"

            Dim MyInsertCommand As New MySqlCommand(cmdinsert, Insert)
            MyInsertCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            ' incident_internal_id takes the number from GetMaxIncidentNumber. The dispatch number
            ' goes to LocalIncidentNumber, which is the key for both the duplicate check and the
            ' ID read-back.
            MyInsertCommand.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            MyInsertCommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' incident_create is bound as it stands, so when no Date/Time line parsed it is
            ' DateTime.MinValue.
            MyInsertCommand.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            MyInsertCommand.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            MyInsertCommand.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            MyInsertCommand.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            MyInsertCommand.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            MyInsertCommand.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            Insert.Open()
            ' The inner Finally closes the connection even when the insert throws, and the outer
            ' catch then records the failure.
            Try
                MyInsertCommand.ExecuteNonQuery()
            Finally
                Insert.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

            GetIncidentID()


        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the IncidentID of the new row by customer and local number, the same key
    ''' CheckForDuplicates uses. It then writes the location row and the unit rows that reference
    ''' that ID. If no row is found, myIncidentID stays empty and the child rows are written with an
    ''' empty incident key.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty

            'Get the incidentID of the new incident
            Dim GetIncidentNumberConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            GetIncidentNumberConnection.Open()
            Dim selectString As String = "Select IncidentID FROM NERIS_core_mod_incident " &
                                         "WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim newIncidentIDCommand As New MySqlCommand(selectString, GetIncidentNumberConnection)
            newIncidentIDCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            newIncidentIDCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim newIncidentNumberReader As MySqlDataReader = newIncidentIDCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' The loop keeps the last row read. Since the duplicate check runs before the insert,
            ' normally only the new row matches.
            If newIncidentNumberReader.HasRows Then
                While newIncidentNumberReader.Read()
                    myIncidentID = newIncidentNumberReader("IncidentID").ToString
                End While
            End If
            newIncidentNumberReader.Close()
            GetIncidentNumberConnection.Close()
            newIncidentIDCommand.Dispose()
            GetIncidentNumberConnection.Dispose()


            'Create Incident Location Record
            InsertIncidentLocation()

            ' ReadUnitTimes runs only after myIncidentID is set, because each unit row is keyed by
            ' it.
            ReadUnitTimes()

            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one civic location row for the incident. An empty StreetNumber, as for an
    ''' intersection, is turned into Nothing before binding, so an_number does not receive an empty
    ''' string. The change stays in the field until the next parse resets it.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try
            If StreetNumber = "" Then StreetNumber = Nothing
            Dim InsertLocationConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim LocationCommand As String = "INSERT INTO NERIS_mod_civic_location " &
                                                               "(Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) " &
                                                         "VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim MyLocationCommand As New MySqlCommand(LocationCommand, InsertLocationConnection)
            MyLocationCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            MyLocationCommand.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            MyLocationCommand.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            MyLocationCommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            MyLocationCommand.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            MyLocationCommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            MyLocationCommand.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            MyLocationCommand.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            MyLocationCommand.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            MyLocationCommand.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            MyLocationCommand.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            MyLocationCommand.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            ' PlaceType, Subsite1, DirOfTravel, DistanceMarker and StructureName are emptied at
            ' the start of each parse and not filled by the parser, so they are stored as empty
            ' strings.
            MyLocationCommand.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            MyLocationCommand.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            MyLocationCommand.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            MyLocationCommand.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            MyLocationCommand.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            MyLocationCommand.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            MyLocationCommand.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' nl_additional_info receives ADDRESS or INTERSECTION, depending on whether the
            ' address had an ampersand.
            MyLocationCommand.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            MyLocationCommand.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            MyLocationCommand.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            InsertLocationConnection.Open()
            Try
                MyLocationCommand.ExecuteNonQuery()
            Finally
                InsertLocationConnection.Close()
            End Try
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

    '###########################################################################################################################################
    ' UNIT TIMES
    '###########################################################################################################################################
    Private Sub ReadUnitTimes()

        ' Builds one response row for each apparatus entry in ApparatusTextBox. For each entry it
        ' scans the lines after the Unit RunTimes header four times, taking the first line with
        ' DI, EN, AR and CL as the dispatch, enroute, on-scene and clear times.
        Try

            Dim ItemText As String = ""
            Dim start_position As Integer = 0
            Dim RawListCount As Integer = RawIncidentListBox.Items.Count
            Dim RawListIndex As Integer = 1

            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty
            ' Response and transport mode are EMERGENT for every unit row and are not changed
            ' inside the loop.
            ResponseMode = "EMERGENT"
            UnitTransportMode = "EMERGENT"
            UnitDispatch = System.DateTime.MinValue
            UnitEnroute = System.DateTime.MinValue
            UnitOnscene = System.DateTime.MinValue
            UnitClear = System.DateTime.MinValue
            UnitStaging = System.DateTime.MinValue
            UnitCanceled = System.DateTime.MinValue
            at_patient = System.DateTime.MinValue
            enroute_to_hospital = System.DateTime.MinValue
            arrived_at_hospital = System.DateTime.MinValue
            transfer_to_agency = System.DateTime.MinValue
            transfer_to_facility = System.DateTime.MinValue
            hospital_cleared = System.DateTime.MinValue

            hospital_destination = String.Empty

            '**************************************************
            ' FIND RECORDS LINE in text file
            '**************************************************

            RawListIndex = 0
            ItemText = ""
            start_position = 0

            ' Find Unit RunTimes line
            ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
            Do Until ItemText.Contains("Unit RunTimes") Or RawListIndex >= RawListCount - 1
                ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                RawListIndex = RawListIndex + 1
            Loop

            ' The line after the header. The same whole-name matching as the close-time scan applies.
            Dim start_index1 As Integer = RawListIndex

            ' The list is split and filtered the same way as in the close-time scan, so both scans
            ' see the same units.
            Dim ApparatusList() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            For Each ApparatusInList As String In ApparatusList
                ApparatusInList = ApparatusInList.Trim
                UnitID = ApparatusInList
                ' Fill in missing unit times

                UnitDispatch = StationDispatch
                ' The times are reset for each entry so that no unit's values carry over to the
                ' next. Dispatch starts from StationDispatch and is replaced when the unit's own
                ' DI line parses.
                UnitEnroute = System.DateTime.MinValue
                UnitOnscene = System.DateTime.MinValue
                UnitClear = System.DateTime.MinValue
                UnitStaging = System.DateTime.MinValue
                UnitCanceled = System.DateTime.MinValue
                at_patient = System.DateTime.MinValue
                enroute_to_hospital = System.DateTime.MinValue
                arrived_at_hospital = System.DateTime.MinValue
                transfer_to_agency = System.DateTime.MinValue
                transfer_to_facility = System.DateTime.MinValue
                hospital_cleared = System.DateTime.MinValue


                '**************************************************
                ' FIND DISPATCH TIME 
                '**************************************************
                RawListIndex = start_index1
                UnitEnroute = System.DateTime.MinValue
                Do While RawListIndex < RawListCount
                    ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                    Try
                        ' Each scan stops at the first matching line, so a unit with two DI lines
                        ' keeps the earlier one in list order, whereas the close-time scan in
                        ' ParseIncident keeps the latest CL. The codes are matched anywhere in the
                        ' line, and the date and time cuts use the same offsets as that scan.
                        If LineStartsWithUnit(ItemText, ApparatusInList) And ItemText.Contains("DI") AndAlso ItemText.Contains(":") Then
                            start_position = ItemText.IndexOf(":")
                            Dim myTime As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim

                            If ItemText.Contains("/") Then
                                start_position = ItemText.IndexOf("/")
                                Dim MyDate As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim & " " & myTime
                                UnitDispatch = System.Convert.ToDateTime(MyDate)
                                Exit Do
                            End If
                        End If
                    Catch
                    End Try
                    RawListIndex = RawListIndex + 1
                Loop

                '**************************************************
                ' FIND ENROUTE TIME 
                '**************************************************
                RawListIndex = start_index1
                UnitEnroute = System.DateTime.MinValue
                Do While RawListIndex < RawListCount
                    ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                    Try
                        ' The enroute time comes from the unit's first parsable line containing
                        ' EN; a line that fails to parse is skipped, and the scan moves on.
                        If LineStartsWithUnit(ItemText, ApparatusInList) And ItemText.Contains("EN") AndAlso ItemText.Contains(":") Then
                            start_position = ItemText.IndexOf(":")
                            Dim myTime As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim

                            If ItemText.Contains("/") Then
                                start_position = ItemText.IndexOf("/")
                                Dim MyDate As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim & " " & myTime

                                UnitEnroute = System.Convert.ToDateTime(MyDate)

                                Exit Do
                            End If
                        End If
                    Catch
                    End Try
                    RawListIndex = RawListIndex + 1
                Loop

                '**************************************************
                ' FIND ONSCENE TIME 
                '**************************************************
                RawListIndex = start_index1
                UnitOnscene = System.DateTime.MinValue
                Do While RawListIndex < RawListCount
                    ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                    Try
                        If LineStartsWithUnit(ItemText, ApparatusInList) And ItemText.Contains("AR") AndAlso ItemText.Contains(":") Then
                            start_position = ItemText.IndexOf(":")
                            Dim myTime As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim

                            If ItemText.Contains("/") Then
                                start_position = ItemText.IndexOf("/")
                                Dim MyDate As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim & " " & myTime
                                UnitOnscene = System.Convert.ToDateTime(MyDate)
                                Exit Do
                            End If
                        End If
                    Catch
                    End Try
                    RawListIndex = RawListIndex + 1
                Loop

                '**************************************************
                ' FIND CLEAR TIME from text file
                '**************************************************
                RawListIndex = start_index1
                UnitClear = System.DateTime.MinValue
                Do While RawListIndex < RawListCount
                    ItemText = CType(RawIncidentListBox.Items(RawListIndex), String)
                    Try
                        If LineStartsWithUnit(ItemText, ApparatusInList) And ItemText.Contains("CL") AndAlso ItemText.Contains(":") Then
                            start_position = ItemText.IndexOf(":")
                            Dim myTime As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim

                            If ItemText.Contains("/") Then
                                start_position = ItemText.IndexOf("/")
                                Dim MyDate As String = Trim(Mid(ItemText, start_position - 1, 8)).Trim & " " & myTime
                                UnitClear = System.Convert.ToDateTime(MyDate)
                                Exit Do
                            End If
                        End If
                    Catch
                    End Try
                    RawListIndex = RawListIndex + 1
                Loop

                '**************************************************
                ' INSERT RESPONCE TIMES RECORD
                '**************************************************
                If UnitDispatch <> System.DateTime.MinValue Or UnitEnroute <> System.DateTime.MinValue Or UnitOnscene <> System.DateTime.MinValue Or UnitClear <> System.DateTime.MinValue Then
                    ' A unit with no time at all gets no row, for example an entry that has no
                    ' lines in this report. Errors in the insert are caught inside it, so the loop
                    ' goes on to the next unit.
                    InsertUnitResponceTimes()
                End If

            Next

        Catch ex As Exception
            ' An error outside the per-line catches ends the loop, and rows already inserted for
            ' earlier units stay in place.
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes one NERIS_mod_unit_response row from the unit fields, keyed by myIncidentID, with
    ''' turnout and travel times computed from the time stamps. Errors are logged to IncidentListBox
    ''' and are not raised.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        '#####################################################################################
        ' INSERT UNIT RESPONCE TIME INTO DATA BASE
        '#####################################################################################

        Try
            ' nullDate is an Object holding Nothing. It is bound for every time that still holds
            ' DateTime.MinValue.
            Dim nullDate As Object = Nothing
            Dim InsertUnitTimesConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            If InsertUnitTimesConnection.State = ConnectionState.Open Then
                InsertUnitTimesConnection.Close()
            End If


            Dim cmdinsert As String = "INSERT INTO NERIS_mod_unit_response " &
                                                               "(Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) " &
                                                       "VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"


            Dim MyInsertCommand As New MySqlCommand(cmdinsert, InsertUnitTimesConnection)
            MyInsertCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            MyInsertCommand.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            ' unit_id_reported is the trimmed entry from ApparatusTextBox. UnitNerisID and
            ' hospital_destination are emptied before the loop and go in empty.
            MyInsertCommand.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            MyInsertCommand.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            MyInsertCommand.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            MyInsertCommand.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            MyInsertCommand.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination


            ' Comparing a Date with Nothing tests for its default value, DateTime.MinValue, so
            ' each time left unset binds nullDate instead of a date.
            If UnitDispatch = Nothing Then
                MyInsertCommand.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                MyInsertCommand.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                MyInsertCommand.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                MyInsertCommand.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                MyInsertCommand.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                MyInsertCommand.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                MyInsertCommand.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                MyInsertCommand.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                MyInsertCommand.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                MyInsertCommand.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                MyInsertCommand.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility

            End If
            If hospital_cleared = Nothing Then
                MyInsertCommand.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = nullDate
            Else
                MyInsertCommand.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            ' Turnout time is enroute minus dispatch: 13:45:30 to 13:47:10 gives 00:01:40. A
            ' missing time is stored as NULL.
            Dim EnrouteTimespan As Object
            Try
                ' Turnout needs both time stamps. Because full dates are parsed, a dispatch at
                ' 23:58:00 and an enroute at 00:01:00 the next day give 00:03:00.
                If UnitDispatch <> System.DateTime.MinValue And UnitEnroute <> System.DateTime.MinValue And IsDate(UnitDispatch) = True And IsDate(UnitEnroute) = True Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    EnrouteTimespan = Nothing
                End If
            Catch
                EnrouteTimespan = Nothing
            End Try

            ' The TimeSpan result, or Nothing, is bound as a MySQL TIME value.
            MyInsertCommand.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan

            ' Travel time is on-scene minus enroute, with the same NULL default.
            Dim ArrivedTimespan As Object
            Try
                If UnitEnroute <> System.DateTime.MinValue And UnitOnscene <> System.DateTime.MinValue And IsDate(UnitEnroute) = True And IsDate(UnitOnscene) = True Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If
            Catch
                ArrivedTimespan = Nothing
            End Try

            MyInsertCommand.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            ' The connection opens only after every parameter is built, and the inner Finally
            ' closes it even when the insert fails.
            InsertUnitTimesConnection.Open()
            Try
                MyInsertCommand.ExecuteNonQuery()
            Finally
                InsertUnitTimesConnection.Close()
            End Try

        Catch ex As Exception
            Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")

        End Try
    End Sub
#End Region


#Region "Data File Access"
    ''' <summary>
    ''' Saves edits from the setup tab. Validate and EndEdit commit the pending FireStation edit,
    ''' UpdateAll writes every changed table in the dataset, and the beep confirms success.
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
    ''' Applies the same Admin rule as form load, showing the parse button in place of the mail
    ''' button whenever the subject filter reads Admin.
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
#End Region

#Region "Parse Current"
    ''' <summary>
    ''' Reparses the last saved body file without connecting to mail, for Admin mode. The duplicate
    ''' check still applies, so parsing the same file twice stores it only once; IncidentStoreFailed
    ''' is set as usual, but no message is deleted.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ReadIncident()
            ' Refresh Incident List 
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Command Buttons"

    ''' <summary>
    ''' Handles FormClosing and reloads the NERIS incident list only if that form's window already
    ''' exists, so newly imported incidents appear there.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        Try

            ' Refresh NERIS Incident List
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub
    'Close Form and dispose of resources
    Private Sub frm_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Disposes the form once it has closed, releasing its controls and data components.
        Me.Dispose()
    End Sub


#End Region


End Class
