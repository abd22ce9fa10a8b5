Imports MySql.Data.MySqlClient
Imports System.IO
Imports MailBee.Pop3Mail
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.ComponentModel

''' <summary>
''' Windows form that pulls dispatch e-mails from a POP3 or IMAP mailbox, saves each accepted body
''' to a text file and parses it line by line from RawIncidentListBox. It then stores one incident
''' row, one location row and one row per listed apparatus in MySQL. Parsed values live in the
''' private fields below and pass along the chain ParseIncident, CheckForDuplicates,
''' InsertNewIncident, GetIncidentID, InsertIncidentLocation, ReadUnitTimes and
''' InsertUnitResponceTimes. That chain must finish for one message before the next message is
''' parsed.
''' </summary>
Public Class frmSolnolor_Importer

    ''' <summary>
    ''' These values are copied from frmLogin when this form is constructed. Strings are immutable,
    ''' so a later change on the login form does not reach an importer that is already open.
    ''' </summary>
    Private CustomerID As String = frmLogin.GlobalCustomerID
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Private ApplicationPath As String = Application.StartupPath
    Private CurrentUser As String = frmLogin.UserNameComboBox.Text
    Private FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Scratch file that holds only the latest message body. Each accepted message overwrites it
    ''' before ReadIncident reads it back, and ParseIncidentButton_Click reparses whatever it last
    ''' held.
    ''' </summary>
    Private MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every message is saved to this one path with overwrite on, so after a
    ''' run it holds only the last attachment written.
    ''' </summary>
    Private AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Private NERISFilePath As String = ApplicationPath & "\NERIS"

    'basefields
    Private neris_incident_id As String = String.Empty
    ''' <summary>
    ''' Per-incident state filled by ParseIncident and read by the insert methods. Most of these
    ''' fields are reset at the top of ParseIncident, so values from one message do not carry into
    ''' the next.
    ''' </summary>
    Private incident_internal_id As String = String.Empty
    Private Incident_Number As String = String.Empty
    Private LocalIncidentNumber As String = String.Empty
    Private incident_code As String = String.Empty
    ''' <summary>
    ''' Nothing for a Date is Date's default value, not a null. The unit insert treats that default
    ''' as "no time" and sends null for it.
    ''' </summary>
    Private incident_create As Date = Nothing
    Private incident_close As Date = Nothing
    Private myIncidentID As String = String.Empty
    ''' <summary>
    ''' Set by CheckForDuplicates. When it is True, InsertNewIncident returns without marking a
    ''' failure, so the mail loop still deletes the message.
    ''' </summary>
    Private DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Reset to False by ReadIncident and set True only when the duplicate check or the base
    ''' incident insert throws. GetMailButton_Click reads it right after ReadIncident returns and
    ''' keeps the message on the server while it is True, so that message is retried on the next
    ''' run.
    ''' </summary>
    Private IncidentStoreFailed As Boolean = False

    'New Fields
    Private StationDispatch As Date = Nothing
    ''' <summary>
    ''' Holds the first two characters of the local incident number. Unlike its neighbours it is not
    ''' cleared at the start of ParseIncident, so it keeps its last value until a new number is
    ''' parsed.
    ''' </summary>
    Private ReportYear As String = String.Empty

    'neris_mod_civic_location
    Private incident_location As String = String.Empty
    ''' <summary>
    ''' Municipality can be set up to three times per message: from the text after the last comma of
    ''' the Address line, then from the City line, then from the City_ZipCodeList lookup. Each later
    ''' source overwrites the earlier one.
    ''' </summary>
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
    'NERIS_CloseReport
    Private IncidentCloseReport As String = String.Empty
    ''' <summary>
    ''' Latitude and longitude text with its labels stripped, stored as one string in
    ''' incident_point. It stays empty when no line carries both labels or when the latitude reads
    ''' Lat: 0.
    ''' </summary>
    Private GpsPoint As String = String.Empty

    'neris_mod_tactic_timestamps
    Private CommandEstablished As Date = Nothing
    Private CompletedSizeup As Date = Nothing
    Private ExtricationComplete As Date = Nothing
    Private SuppressionComplete As Date = Nothing
    Private WaterOnFire As Date = Nothing
    Private PriSearchBegin As Date = Nothing
    Private PriSearchCompleted As Date = Nothing
    Private FireUnderControl As Date = Nothing
    Private FireKnockedDown As Date = Nothing

    'neris_mod_responder_resource
    Private UnitID As String = String.Empty
    Private UnitNerisID As String = String.Empty
    Private UnitType As String = String.Empty
    Private ResponseMode As String = String.Empty
    Private UnitTransportMode As String = String.Empty
    Private UnitDispatch As Date = Nothing
    Private UnitEnroute As Date = Nothing
    Private UnitOnscene As Date = Nothing
    Private UnitClear As Date = Nothing
    Private UnitStaging As Date = Nothing
    Private UnitCanceled As Date = Nothing

    'neris_mod_medical
    Private at_patient As Date = Nothing
    Private enroute_to_hospital As Date = Nothing
    Private arrived_at_hospital As Date = Nothing
    Private transfer_to_agency As Date = Nothing
    Private transfer_to_facility As Date = Nothing
    Private hospital_cleared As Date = Nothing
    Private hospital_destination As String = String.Empty

    ''' <summary>
    ''' Runs once when the form opens. It clears the three list boxes, loads the FireStation rows
    ''' for this customer and picks which action button to show. It then probes the database, so
    ''' GetMailButton is only enabled after a successful connection.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            Me.LogListBox.Items.Clear()
            Me.IncidentListBox.Items.Clear()
            Me.RawIncidentListBox.Items.Clear()
            ' The MailBee license key is assigned here, before GetMailButton_Click constructs any
            ' Pop3 or Imap object.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' A subject filter of exactly Admin, compared case-sensitively, swaps the mail button
            ' for ParseIncidentButton. That button reparses the last saved body without touching
            ' the mail server.
            If SubjectFilterTextBox.Text = "Admin" Then
                Me.GetMailButton.Visible = False
                Me.ParseIncidentButton.Visible = True
            Else
                Me.GetMailButton.Visible = True
                Me.ParseIncidentButton.Visible = False
            End If

            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Opens and closes one connection only to prove that the connection string works. If Open
    ''' throws, the line that re-enables GetMailButton is skipped, so the button stays disabled.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            Me.GetMailButton.Enabled = False
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            conn.Close()
            conn.Dispose()
            Me.LogListBox.Items.Add("Database Connection Successful")
            Me.GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            Me.LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles at most 25 messages per click and filters them by sender and subject. Each accepted
    ''' body goes through MessageFilePath to ReadIncident. Every rejected message is deleted. An
    ''' accepted message is deleted only when IncidentStoreFailed is still False after parsing, so a
    ''' message whose store failed is tried again on the next click.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GetMailButton.Click
        Dim pop As Pop3 = Nothing
        Dim imap As MailBee.ImapMail.Imap = Nothing
        Try
            ' Checked before the button, counters or lists are touched, so an offline click
            ' changes nothing on the form.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            ' Kept disabled for the whole run because DoEvents in the loop lets the form process
            ' clicks. The Finally block turns it back on for every exit path.
            GetMailButton.Enabled = False
            Me.LogListBox.Items.Clear()
            Me.IncidentListBox.Items.Clear()
            Me.RawIncidentListBox.Items.Clear()
            Me.NumberOfProcessedTextBox.Text = 0
            Me.UnknowSenderCountTextBox.Text = 0
            Me.LogListBox.Items.Add("Import Started")
            Me.Refresh()
            Me.LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()
            pop = New Pop3
            imap = New MailBee.ImapMail.Imap
            Dim i As Integer = 1
            Dim Hostname As String = PopHostTextBox.Text
            Dim Hostuser As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectFilterTextBox.Text
            Dim PortNumber As Integer = Convert.ToInt32(popPortNumber.Value)

            Dim SenderEmail As String = String.Empty
            Dim RecipientEmail As String = String.Empty
            Dim SubjectLine As String = String.Empty
            Dim ProcessedEmailCount As Integer = 0
            Dim UnknownMailCounter As Integer = 0
            ' Cap on messages handled per click. With 40 in the inbox, 25 are handled and 15 wait
            ' for the next click. An inbox of 7 lowers maxImports to 7.
            Dim maxImports As Integer = 25

            Dim LogPath As String = ApplicationPath & "\Data\POP_log.txt"
            Dim serverType As String = "POP"
            ' The protocol is chosen from the host name alone. A host containing IMAP in any
            ' letter case uses the IMAP branch, every other host uses POP3, and both branches use
            ' the same port field.
            If Hostname.ToUpper.Contains("IMAP") Then serverType = "IMAP"

            If serverType = "POP" Then

                pop.Log.Enabled = True
                pop.Log.Filename = LogPath
                pop.Log.DisableOnException = True
                pop.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                pop.Connect(Hostname, PortNumber, False)
                pop.Login(Hostuser, Password, MailBee.AuthenticationMethods.Auto)

                ' POP3 numbers messages from 1 up to this count, which is why the loop below
                ' starts at 1.
                i = pop.InboxMessageCount
                InboxCountTextBox.Text = i.ToString
                Me.LogListBox.Items.Add("Connection Successful")
                Me.LogListBox.Items.Add("")
                Me.Refresh()
                ' An empty mailbox skips the loop entirely and only reports that it is empty.
                If i > 0 Then
                    If i <= 25 Then
                        maxImports = i
                    End If
                    ' Under POP3 a deleted message is only marked until the session ends. The
                    ' numbers j therefore keep pointing at the same messages for the whole loop,
                    ' even after deletions.
                    For j = 1 To maxImports
                        SenderEmail = pop.DownloadMessageHeader(j).From.Email.Trim
                        RecipientEmail = pop.DownloadMessageHeader(j).To.AsString.Trim
                        SubjectLine = pop.DownloadMessageHeader(j).Subject.Trim
                        Me.LogListBox.Items.Add("From: " & SenderEmail)
                        Me.LogListBox.Items.Add("Subject: " & SubjectLine)
                        ' The sender must equal AcceptFrom exactly, letter case included; an empty
                        ' AcceptFrom accepts every sender. The subject test below is a
                        ' case-sensitive substring match, and an empty filter accepts every
                        ' subject.
                        If SenderEmail = AcceptFrom Or AcceptFrom = "" Then
                            If SubjectLine.Contains(SubjectFilter) Or SubjectFilter = "" Then
                                ' Declared as Object, so bodyPlainText, attachments and the other
                                ' members are resolved late, at run time.
                                Dim message As Object = pop.DownloadEntireMessage(j)
                                ' A message with only an HTML part gets a plain-text body
                                ' generated from it, because the parser works on plain text lines.
                                If String.IsNullOrEmpty(message.bodyPlainText) Then message.MakePlainBodyFromHtmlBody()
                                Dim body As String = message.bodyPlainText.ToString
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    ' Opening file number 3 for Output truncates the file, so the
                                    ' previous body is replaced. PrintLine adds a line break after
                                    ' the body.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, body)
                                    FileClose(3)
                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" + Chr(13) + ex.Message)
                                    ' A body that cannot be saved skips the message entirely. It
                                    ' is neither parsed, counted nor deleted, so it stays in the
                                    ' mailbox.
                                    Continue For
                                End Try
                                ' Attachment errors are only logged. ReadIncident reads just the
                                ' body file, so parsing goes ahead regardless.
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    If message.HasAttachments Then
                                        Dim attachment As MailBee.Mime.Attachment
                                        For Each attachment In message.attachments
                                            ' The True argument turns overwrite on, so each
                                            ' attachment replaces the one saved before it at the
                                            ' same path.
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" + Chr(13) + ex.Message)
                                End Try

                                ' ReadIncident parses and stores synchronously and resets
                                ' IncidentStoreFailed first, so the flag read on the next line
                                ' reflects this message only.
                                ReadIncident()
                                If Not IncidentStoreFailed Then pop.DeleteMessage(j)
                                ' Counted as processed even when the store failed or the body was
                                ' not a close report.
                                ProcessedEmailCount = ProcessedEmailCount + 1
                                NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                                Me.Refresh()
                            Else
                                ' A message that fails either filter is deleted, not just skipped,
                                ' so it never shows up in later runs.
                                pop.DeleteMessage(j)
                                UnknownMailCounter = UnknownMailCounter + 1
                                Me.LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                Me.LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnknownMailCounter.ToString
                                Me.Refresh()
                            End If
                        Else
                            pop.DeleteMessage(j)
                            UnknownMailCounter = UnknownMailCounter + 1
                            Me.LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            Me.LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnknownMailCounter.ToString
                            Me.Refresh()
                        End If
                        ' Remaining count shown to the user: the inbox total minus everything
                        ' deleted or processed so far. Messages skipped because their body could
                        ' not be saved still count as remaining.
                        InboxCountTextBox.Text = (i - UnknownMailCounter - ProcessedEmailCount).ToString
                        ' DoEvents lets the form repaint and show the log between messages,
                        ' because this loop runs on the UI thread.
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    Try
                        ' Ending the POP3 session is what carries out the deletions marked in the
                        ' loop. Errors here are ignored so that the completion message still
                        ' appears.
                        pop.Disconnect()
                    Catch

                    End Try
                    ' frmIncidents is used through its default instance. Its list is reloaded only
                    ' if its window already exists, so this never opens that form.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If
                    Me.LogListBox.Items.Add("")
                    Me.LogListBox.Items.Add("Import Complete")
                    Me.Refresh()

                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Me.LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else
                imap.Log.Enabled = True
                imap.Log.Filename = LogPath
                imap.Log.DisableOnException = True
                imap.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                imap.Connect(Hostname, PortNumber)
                imap.Login(Hostuser, Password, MailBee.AuthenticationMethods.Auto)
                ' Sequence numbers below refer to messages in the Inbox folder selected here.
                imap.SelectFolder("Inbox")

                i = imap.MessageCount
                InboxCountTextBox.Text = i.ToString
                Me.LogListBox.Items.Add("Connection Successful")
                Me.LogListBox.Items.Add("")
                Me.Refresh()
                If i > 0 Then
                    If i <= 25 Then
                        maxImports = i
                    End If
                    ' Fetches headers for sequence numbers 1 to maxImports in one request. The
                    ' returned collection is zero-based, so sequence number j is read as message(j
                    ' - 1).
                    Dim message As MailBee.Mime.MailMessageCollection = imap.DownloadMessageHeaders("1:" & maxImports.ToString, False)
                    For j = 1 To maxImports
                        SenderEmail = message(j - 1).From.Email.Trim
                        RecipientEmail = message(j - 1).To.ToString.Trim
                        SubjectLine = message(j - 1).Subject.Trim
                        Me.LogListBox.Items.Add("From: " & SenderEmail)
                        Me.LogListBox.Items.Add("Subject: " & SubjectLine)
                        If SenderEmail = AcceptFrom Or AcceptFrom = "" Then
                            If SubjectLine.Contains(SubjectFilter) Or SubjectFilter = "" Then
                                ' False tells MailBee that j is a sequence number, not a UID. The
                                ' same flag is passed to DeleteMessages below.
                                Dim m As Object = imap.DownloadEntireMessage(j, False)
                                If String.IsNullOrEmpty(m.bodyPlainText) Then m.MakePlainBodyFromHtmlBody()
                                Dim body As String = m.bodyPlainText.ToString
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, body)
                                    FileClose(3)
                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & Chr(13) & ex.Message)
                                    Continue For
                                End Try
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    If m.HasAttachments Then
                                        Dim Attachment As MailBee.Mime.Attachment
                                        For Each Attachment In m.attachments
                                            Attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" + Chr(13) + ex.Message)
                                End Try

                                ReadIncident()
                                ' Deleting here only flags the message, so sequence numbers stay
                                ' valid for the rest of the loop. Flagged messages are expunged
                                ' when the folder is closed after the loop.
                                If Not IncidentStoreFailed Then imap.DeleteMessages(j, False)
                                ProcessedEmailCount = ProcessedEmailCount + 1
                                NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                                Me.Refresh()
                            Else
                                imap.DeleteMessages(j, False)
                                UnknownMailCounter = UnknownMailCounter + 1
                                Me.LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                Me.LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnknownMailCounter.ToString
                                Me.Refresh()
                            End If
                        Else
                            imap.DeleteMessages(j, False)
                            UnknownMailCounter = UnknownMailCounter + 1
                            Me.LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            Me.LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnknownMailCounter.ToString
                            Me.Refresh()
                        End If
                        InboxCountTextBox.Text = (i - UnknownMailCounter - ProcessedEmailCount).ToString
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    Try
                        ' Closing the selected folder expunges the messages flagged for deletion,
                        ' and Disconnect then ends the session.
                        imap.Close()
                        imap.Disconnect()
                    Catch

                    End Try
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If
                    Me.LogListBox.Items.Add("")
                    Me.LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Me.LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        Catch ex As Exception
            ' This Catch exits the method, but the Finally block below still runs. The button is
            ' therefore re-enabled and any open session is dropped.
            Me.LogListBox.Items.Add("ERROR" + Chr(13) + ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            GetMailButton.Enabled = True
            Try
                ' Reached after errors as well as after normal runs. Sessions already ended inside
                ' the loop are skipped by the IsConnected test.
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved body into RawIncidentListBox, one line per item; that list box is the buffer
    ''' ParseIncident reads. IncidentStoreFailed is reset before anything else, so a failure from
    ''' the previous message cannot keep this one on the server.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            Me.RawIncidentListBox.Items.Clear()
            ' If the body file is missing or unreadable, the exception lands in the catch below, a
            ' message box appears and ParseIncident is never called.
            Dim sr As New StreamReader(MessageFilePath)
            Do While sr.EndOfStream <> True
                RawIncidentListBox.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            sr.Dispose()
            ParseIncident()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" + Chr(13) + ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub ParseIncident()

        Dim rawText As String = ""
        Dim iList As Integer = 0
        Dim iLen As Integer = 0
        Dim iLst As Integer = Me.RawIncidentListBox.Items.Count
        Dim n As Integer = 1
        '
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
        '
        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country are fixed for every message rather than parsed. The later lookups
        ' only change State, Municipality and ZipCode.
        County = "SOLNOLOR"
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

        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("Unit RunTimes") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            iLen = rawText.Length
            ' Only messages that carry the Unit RunTimes section are imported. Any other message
            ' is counted on the unknown counter and not stored. Because IncidentStoreFailed stays
            ' False, the mail loop still deletes it.
            If rawText.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Text plus an Integer is added numerically here, so the box shows one more than
                ' before.
                Me.UnknowSenderCountTextBox.Text = Me.UnknowSenderCountTextBox.Text + 1
                Return
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        'Get Incident_Create
        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("Date/Time:") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            iLen = rawText.Length
            ' Worked example for the line "Date/Time: 03/14/24 13:45:07". The last colon is at
            ' index 25, and Mid from position 21 for 8 characters gives 13:45:07. The last slash
            ' is at index 16, and Mid from position 12 gives 03/14/24. The combined text is
            ' converted using the current culture.
            If iLen > 10 AndAlso rawText.Contains(":") Then
                iList = rawText.LastIndexOf(":")
                Dim tstTime As String = Trim(Mid(rawText, iList - 4, 8)).Trim
                If rawText.Contains("/") Then
                    iList = rawText.LastIndexOf("/")
                    Dim tstDate As String = Trim(Mid(rawText, iList - 4, 8)).Trim + " " + tstTime
                    incident_create = Convert.ToDateTime(tstDate)
                    ' The creation time seeds both the station dispatch time and the close time.
                    ' The dispatch and close blocks below overwrite them only when they find
                    ' matching unit lines.
                    StationDispatch = incident_create
                    incident_close = incident_create
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try
        'Get Incident_Number from the NFIRS number
        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            ' Either Incident #: or Incident: ends the search. If neither appears, the search
            ' stops at the second-to-last line, and that line is the one tested for the agency
            ' code.
            Do Until rawText.Contains("Incident #:") Or rawText.Contains("Incident:") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop

            ' The agency code must be exactly three characters. The check stops every message
            ' before anything is stored while the setting is wrong.
            If AgencyCodeTextBox.Text.Length <> 3 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your 3 letter Agency Code can not be blank" & vbCrLf, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            iLen = rawText.Length

            ' The line is searched for the upper-cased code, so the code must appear in upper case
            ' in the message. The local number is 9 characters starting two before the code, e.g.
            ' 24ABC1234 for agency ABC. A code within the first two characters pushes Mid's start
            ' below 1, which throws and ends the parse in the catch.
            If iLen >= 7 And rawText.Contains(AgencyCodeTextBox.Text.ToUpper) Then
                iList = rawText.IndexOf(AgencyCodeTextBox.Text.ToUpper)
                LocalIncidentNumber = Trim(Mid(rawText, iList - 1, 9)).Trim
                ' ReportYear is the two-character prefix, 24 in the example.
                ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            Else
                LogListBox.Items.Add("INCIDENT DOES NOT CONTAIN AGENCY CODE")
                LogListBox.Items.Add("")
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try
        Try
            ' Builds the numeric number from the local one. It takes the first two characters,
            ' then the text from position 6 (after the prefix and the three-letter code) padded
            ' with zeros to five digits. For 24ABC1234 the tail 1234 becomes 01234, giving
            ' 2401234. A non-numeric result makes CInt throw, which ends the parse.
            Dim sNumber As String = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            Dim eNumber As String = Trim(Mid(LocalIncidentNumber, 6, 6)).Trim
            If eNumber.Length = 5 Then
                eNumber = eNumber & ""
            End If
            If eNumber.Length = 4 Then
                eNumber = "0" & eNumber
            End If
            If eNumber.Length = 3 Then
                eNumber = "00" & eNumber
            End If
            If eNumber.Length = 2 Then
                eNumber = "000" & eNumber
            End If
            If eNumber.Length = 1 Then
                eNumber = "0000" & eNumber
            End If
            Dim localNumber As String = sNumber & eNumber
            Incident_Number = CInt(localNumber)
            ' Incident_Number is a String and the offset is numeric, so + adds them as numbers and
            ' the sum is stored back as text. An offset of 100 turns 2401234 into 2401334.
            Incident_Number = Incident_Number + Me.NfirsIncidentNumberOffset.Value
        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" + Chr(13) + ex.Message)
            Me.LogListBox.Items.Add("")
            Return
        End Try

        Try
            'Get StreetName & Suffix & stType & StNumber
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("Address:") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            iLen = rawText.Length
            If iLen > 10 AndAlso rawText.Contains("Address:") Then
                iList = rawText.IndexOf("Address:")
                ' Mid from iList + 9 starts just after the 8-character label Address:, because Mid
                ' counts from 1 while IndexOf counts from 0. At most 75 characters are kept.
                rawText = Trim(Mid(rawText, iList + 9, 75)).Trim
                ' The text after the last comma becomes the municipality, up to 20 characters and
                ' upper-cased, and is cut off. For "12 N MAIN ST E; PARK APT 4, ANYTOWN" the rest
                ' is "12 N MAIN ST E; PARK APT 4".
                If rawText.Contains(",") Then
                    iList = rawText.LastIndexOf(",")
                    Municipality = Trim(Mid(rawText, iList + 2, 20)).Trim.ToUpper
                    rawText = Trim(Mid(rawText, 1, iList)).Trim
                End If
                ' Unit words are searched only when a semicolon is present and the text is longer
                ' than 10 characters. The checks run APT, then RM, then LOT, and a later match
                ' overwrites an earlier one. The value is up to 8 characters right after the word,
                ' so APT 4 gives unit value 4 with prefix APARTMENT.
                If rawText.Contains(";") Then
                    iList = rawText.IndexOf(";")
                    iLen = rawText.Length
                    If iLen > 10 Then
                        Dim UnitMatch = FindUnitWord(rawText, "APT")
                        If UnitMatch.Success Then
                            iList = UnitMatch.Index
                            UnitValue = Trim(Mid(rawText, iList + 4, 8)).Trim
                            UnitPrefix = "APARTMENT"
                        End If
                        UnitMatch = FindUnitWord(rawText, "RM")
                        If UnitMatch.Success Then
                            iList = UnitMatch.Index
                            UnitValue = Trim(Mid(rawText, iList + 3, 8)).Trim
                            UnitPrefix = "ROOM"
                        End If
                        UnitMatch = FindUnitWord(rawText, "LOT")
                        If UnitMatch.Success Then
                            iList = UnitMatch.Index
                            UnitValue = Trim(Mid(rawText, iList + 4, 8)).Trim
                            UnitPrefix = "LOT"
                        End If
                    End If
                End If
                ' Everything after the semicolon becomes the site name, so the unit text also
                ' stays in Site1 (PARK APT 4 in the example). Only the part before the semicolon
                ' is parsed as the street.
                If rawText.Contains(";") AndAlso iLen > 10 Then
                    iList = rawText.IndexOf(";")
                    Site1 = Trim(Mid(rawText, iList + 2, 50)).Trim
                    rawText = Trim(Mid(rawText, 1, iList)).Trim
                End If
                ' An @ marks an intersection: the two sides become street and cross street, and no
                ' house number is kept. Text after a second @ is not used, since only array(0) and
                ' array(1) are read.
                If rawText.Contains("@") Then
                    Dim array() As String = rawText.Split("@")
                    StreetName = Trim(array(0))
                    CrossStreet = Trim(array(1))
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' Otherwise the first word is taken as the house number, e.g. 12 from "12 N
                    ' MAIN ST E", and the rest as the street name.
                    If rawText.Contains(" ") Then
                        iList = rawText.IndexOf(" ")
                        StreetNumber = Trim(Mid(rawText, 1, iList)).Trim
                        StreetName = Trim(Mid(rawText, iList + 2, 90)).Trim
                        CrossStreet = ""
                        incident_location = "ADDRESS"
                    End If
                    ' A non-numeric first word is not kept as a number. With no digit at all, like
                    ' MAIN in "MAIN ST", the whole text becomes the street name. With a digit,
                    ' like 12A, the word is dropped and the name keeps only the rest. Text with no
                    ' space reaches this point with an empty number and becomes the whole street
                    ' name.
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = rawText
                        StreetNumber = ""
                    End If
                End If

                ' Directional prefixes are stripped from the front, and each test sees the result
                ' of the ones before it. The one-letter tests need a following space, so "NE MAIN"
                ' passes them untouched and is caught by the two-letter NE test below.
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
                ' iLen is measured once here and not updated between the suffix tests. After one
                ' suffix is removed, the later Mid calls start past the shortened end and return
                ' empty text, so at most one suffix is stripped. Example: "MAIN ST E" (length 9)
                ' ends in " E", giving suffix E and name "MAIN ST".
                iLen = StreetName.Length

                ' The length guard keeps each Mid start argument at 1 or more; Mid throws for a
                ' start below 1.
                If iLen >= 4 Then
                    If Mid(StreetName, iLen - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, iLen - 3).Trim
                    End If
                    If Mid(StreetName, iLen - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, iLen - 3).Trim
                    End If
                    If Mid(StreetName, iLen - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, iLen - 3).Trim
                    End If
                    If Mid(StreetName, iLen - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, iLen - 3).Trim
                    End If
                    If Mid(StreetName, iLen - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, iLen - 2).Trim
                    End If
                    If Mid(StreetName, iLen - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, iLen - 2).Trim
                    End If
                    If Mid(StreetName, iLen - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, iLen - 2).Trim
                    End If
                    If Mid(StreetName, iLen - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, iLen - 2).Trim
                    End If

                    iLen = StreetName.Length
                    ' The street type is the last word when it is 2 to 4 characters long. A space
                    ' third from the end takes the last two characters ("MAIN ST" gives ST and
                    ' MAIN). A space fourth from the end takes three ("MAIN AVE" gives AVE). The
                    ' third branch needs length 5 so that its Mid start stays at 1 or more.
                    If iLen >= 4 Then
                        If Mid(StreetName, iLen - 2, 1).Contains(" ") Then 'expect 1 letter street type
                            StreetType = Mid(StreetName, iLen - 1, 2).Trim
                            ' A numeric last word, such as the 12 in "ROUTE 12", stays in the
                            ' street name.
                            If Not (IsNumeric(StreetType)) Then
                                StreetName = Mid(StreetName, 1, iLen - 3).Trim
                            End If
                        ElseIf Mid(StreetName, iLen - 3, 1).Contains(" ") Then 'expect 2 letter street type
                            StreetType = Mid(StreetName, iLen - 2, 3).Trim
                            If Not (IsNumeric(StreetType)) Then
                                StreetName = Mid(StreetName, 1, iLen - 4).Trim
                            End If
                        ElseIf iLen >= 5 AndAlso Mid(StreetName, iLen - 4, 1).Contains(" ") Then 'expect 3 letter street type
                            StreetType = Mid(StreetName, iLen - 3, 4).Trim
                            If Not (IsNumeric(StreetType)) Then
                                StreetName = Mid(StreetName, 1, iLen - 5).Trim
                            End If
                        End If
                    End If
                End If

                ' A numeric last word never remains as a street type, so LookupStreetType only
                ' receives non-numeric text.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
        End Try
        Try
            'Get City (Municipality)
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("City:") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            ' When a City line exists, it overrides the municipality taken from the address. The
            ' text starts right after the 5-character label City: and is capped at 20 characters.
            If rawText.Contains("City:") Then
                iLen = rawText.Length
                If iLen > 8 Then
                    iList = rawText.IndexOf("City:")
                    Municipality = Trim(Mid(rawText, iList + 6, 20)).Trim.ToUpper
                End If
            End If
            ' TOWN and VILLAGE are each replaced by a space rather than removed. VILLAG catches
            ' the word when it appears without its final E.
            Municipality = Municipality.Replace("TOWN", " ")
            Municipality = Municipality.Replace("VILLAGE", " ")
            Municipality = Municipality.Replace("VILLAG", " ")
            ' Any municipality containing QUASAVEL is reduced to exactly that name, with a fixed
            ' state and ZIP. LookupMunicipality can then query by ZIP instead of by name.
            If Municipality.Contains("QUASAVEL") Then
                Municipality = "QUASAVEL"
                State = "NY"
                ZipCode = "13346"
            End If
        Catch ex As Exception
            ' The city catch only logs, leaving the municipality as the address block set it.
            LogListBox.Items.Add("ERROR READING MANICIPALITY" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'Get IncidencDescription
        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("Nature Description:") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            iLen = rawText.Length
            If iLen > 10 Then
                ' The text after the first colon on the line, up to 50 characters, becomes the
                ' nature description.
                iList = rawText.IndexOf(":")
                Description = Trim(Mid(rawText, iList + 2, 50)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Get GPS Point
        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until (rawText.Contains("Lat:") And rawText.Contains("Long:")) Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            iLen = rawText.Length
            ' Both labels must be on one line. A latitude written as Lat: 0 is treated as no
            ' position and leaves GpsPoint empty. Mid starting at iList takes one character before
            ' the label, and the trims drop it. A line that begins with Lat: gives a start of 0,
            ' so Mid throws and the catch only logs.
            If iLen > 10 AndAlso rawText.Contains("Lat: 0") = False AndAlso rawText.Contains("Lat:") Then
                iList = rawText.IndexOf("Lat:")
                GpsPoint = Trim(Mid(rawText, iList, 50)).Trim
                ' Removing both labels leaves the latitude, then the longitude, separated by
                ' spaces in one string.
                GpsPoint = GpsPoint.Replace("Lat:", "").Trim
                GpsPoint = GpsPoint.Replace("Long:", "").Trim
                GpsPoint = GpsPoint.Replace("  ", " ").Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING GPS POINT" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Station dispatch: for each apparatus, the scan starts on the line after Unit RunTimes
        ' and looks for the first line that LineHasUnit accepts for that unit and that contains
        ' DISP. Each time found overwrites StationDispatch and incident_close, so the last listed
        ' apparatus that has a DISP line decides both.
        Try
            Dim agencyCode As String = AgencyCodeTextBox.Text.ToUpper
            iLen = 0
            n = 0
            rawText = ""
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("Unit RunTimes") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            Dim runTimesStart As Integer = n
            ' The comma-separated ApparatusTextBox list drops blank entries. An empty list yields
            ' no units, so StationDispatch and incident_close keep the creation time.
            For Each item In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                item = item.Trim
                n = runTimesStart
                rawText = ""
                iLen = 0
                iList = 0
                'Get STATION DISPATCH
                Do While n < iLst
                    rawText = RawIncidentListBox.Items(n)
                    If LineHasUnit(rawText, item) And rawText.Contains("DISP") Then
                        iLen = rawText.Length
                        If iLen > 10 Then
                            If rawText.Contains(":") Then
                                ' Unit lines are parsed from the first colon and the first slash,
                                ' taking 9 characters that start three before each. For "E1 DISP
                                ' 03/14/24 13:45:07" that yields " 13:45:07" and " 03/14/24",
                                ' trimmed and joined as 03/14/24 13:45:07. An earlier colon or
                                ' slash on the line would be picked instead.
                                iList = rawText.IndexOf(":")
                                Dim tstTime As String = Trim(Mid(rawText, iList - 2, 9)).Trim
                                If rawText.Contains("/") Then
                                    iList = rawText.IndexOf("/")
                                    Dim tstDate As String = Trim(Mid(rawText, iList - 2, 9)).Trim + " " + tstTime
                                    StationDispatch = Convert.ToDateTime(tstDate)
                                    incident_close = StationDispatch
                                    Exit Do
                                End If
                            End If
                        End If
                    End If
                    n = n + 1
                Loop
            Next
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING STATION DISPATCH DATE & TIME" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        ' Close time: for every apparatus, all of its CLEAR or CMPLT lines are read, and
        ' incident_close is raised to the latest one. It starts from the dispatch or creation
        ' time, so an earlier clear time never lowers it. A line that fails to convert is skipped
        ' by the empty inner Catch.
        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until rawText.Contains("Unit RunTimes") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            Dim runTimesStart As Integer = n
            For Each item In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                item = item.Trim
                ' The UnitID set here is overwritten for each unit in ReadUnitTimes before any
                ' insert uses it.
                UnitID = item
                n = runTimesStart
                rawText = ""
                iLen = 0
                iList = 0
                'Get CLOSE
                Do While n < iLst
                    rawText = RawIncidentListBox.Items(n)
                    Try
                        If LineHasUnit(rawText, item) And (rawText.Contains("CLEAR") Or rawText.Contains("CMPLT")) Then
                            iLen = rawText.Length
                            If iLen > 10 Then
                                If rawText.Contains(":") Then
                                    iList = rawText.IndexOf(":")
                                    Dim tstTime As String = Trim(Mid(rawText, iList - 2, 9)).Trim
                                    If rawText.Contains("/") Then
                                        iList = rawText.IndexOf("/")
                                        Dim tstDate As String = Trim(Mid(rawText, iList - 2, 9)).Trim + " " + tstTime
                                        Dim myDate As Date = Convert.ToDateTime(tstDate)
                                        If incident_close < myDate Then
                                            incident_close = myDate
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Catch

                    End Try
                    n = n + 1
                Loop
                n = n + 1
            Next
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Builds the full close report: every line trimmed and joined with CR LF, stored as
        ' IncidentCloseReport.
        Try
            n = 0
            rawText = ""
            iLen = 0
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            Do Until n >= iLst
                rawText = RawIncidentListBox.Items(n)
                Me.IncidentCloseReport = Me.IncidentCloseReport & Trim(rawText) & Chr(13) + Chr(10)
                n = n + 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
        End Try
        ' The order matters. The lookups fill State, ZIP and the long street type before the
        ' summary is shown. The duplicate check must set DuplicateIncident before
        ' InsertNewIncident reads it.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()
    End Sub
    ''' <summary>
    ''' Proposes the next internal number for ReportYear. The default is ReportYear followed by
    ''' 00001, i.e. 2400001 for 24. When the customer's highest incident_internal_id with that
    ''' two-character prefix is numeric, the result is that maximum plus one. Errors only log and
    ''' leave the default.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            Incident_Number = ReportYear & "00001"
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim sqlstring = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(sqlstring, conn)
            cmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            If IsNumeric(cmd.ExecuteScalar) Then
                Dim maxNumber As Integer = cmd.ExecuteScalar
                maxNumber = maxNumber + 1
                Incident_Number = maxNumber.ToString
            End If
            conn.Close()
        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" + Chr(13) + ex.Message)
            Me.LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' When a 5-character ZIP is known, fills State and Municipality from City_ZipCodeList by that
    ''' ZIP. Otherwise, or when the ZIP has no row, it falls back to LookupZipCode by city name.
    ''' With several rows, the last one read wins. Any exception is ignored, leaving the parsed
    ''' values.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim Query As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
                command.Parameters.AddWithValue("@CustomerID", CustomerID)
                command.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim cmdReader As MySqlDataReader = command.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
                If cmdReader.HasRows = True Then
                    While cmdReader.Read = True
                        State = cmdReader("State").ToString
                        Municipality = cmdReader("City").ToString.ToUpper
                    End While
                Else
                    ' LookupZipCode opens its own connection, so the reader still open on this one
                    ' does not block it.
                    LookupZipCode()
                End If
                cmdReader.Close()
                MysqlConn.Close()
                command.Dispose()
                MysqlConn.Dispose()
            Else
                LookupZipCode()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Looks up State and ZIP by municipality name, lower-cased on both sides, for names of at
    ''' least two characters. With several matching rows, the last one read is kept. With none, both
    ''' fields stay as they were.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim Query As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
                command.Parameters.AddWithValue("@CustomerID", CustomerID)
                command.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim cmdReader As MySqlDataReader = command.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
                If cmdReader.HasRows = True Then
                    While cmdReader.Read = True
                        State = cmdReader("State").ToString
                        ZipCode = cmdReader("ZipCode").ToString
                    End While
                End If
                cmdReader.Close()
                MysqlConn.Close()
                command.Dispose()
                MysqlConn.Dispose()
            End If

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" + Chr(13) + ex.Message)
            Me.LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Normalizes StreetType through StreetTypeList. A case-insensitive match on either the short
    ''' or the long form replaces it with the long form, and no match clears it. Types shorter than
    ''' two characters are left alone. This query does not filter by customer. Errors show a message
    ''' box, which pauses the mail loop until it is dismissed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim Query As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
                command.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim cmdReader As MySqlDataReader = command.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
                If cmdReader.HasRows = True Then
                    While cmdReader.Read = True
                        StreetType = cmdReader("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                cmdReader.Close()
                MysqlConn.Close()
                command.Dispose()
                MysqlConn.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Marks the incident a duplicate when this customer already has a row with the same
    ''' LocalIncidentNumber. If the check itself fails, both flags are set, so nothing is inserted
    ''' and the message stays on the server for a later run.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim sqlstring = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(sqlstring, conn)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim SQLReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If SQLReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            conn.Close()
            cmd.Dispose()
            conn.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a readable summary of the parsed fields to IncidentListBox; a date that was never
    ''' parsed shows Date's default value. Errors are ignored here because the list only feeds the
    ''' display.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            Me.IncidentListBox.Items.Add("")
            Me.IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            Me.IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            Me.IncidentListBox.Items.Add("Incident Created: " & incident_create)
            Me.IncidentListBox.Items.Add("Incident Closed: " & incident_close)
            Me.IncidentListBox.Items.Add("Dispatch Description: " & Description)
            Me.IncidentListBox.Items.Add("Site Name: " & Site1)
            Me.IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            Me.IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            Me.IncidentListBox.Items.Add("Street Name: " & StreetName)
            Me.IncidentListBox.Items.Add("Street Type: " & StreetType)
            Me.IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)
            Me.IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            Me.IncidentListBox.Items.Add("Municipality: " & Municipality)
            Me.IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            Me.IncidentListBox.Items.Add("State: " & State)
            Me.IncidentListBox.Items.Add("County: " & County)
            Me.IncidentListBox.Items.Add("Country: " & Country)
            Me.IncidentListBox.Items.Add("GPS Point: " & GpsPoint)
            Me.IncidentListBox.Items.Add("")
            Me.LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")
            Me.IncidentListBox.Refresh()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Inserts the base incident row, with the computed Incident_Number as incident_internal_id and
    ''' the creation time as DispatchDate, then moves on to GetIncidentID for the child rows. Only
    ''' an exception here sets IncidentStoreFailed. A duplicate returns without setting it, so the
    ''' duplicate mail is deleted.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try

            If DuplicateIncident = True Then
                Me.LogListBox.Items.Add("Duplicate Incident NOT imported")
                Me.LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim MysqlConn As MySqlConnection 'Define My MySQLConnection (conn)
            Dim sql As String 'Sql statement
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            ' ImportedFromDispatch is always written as True, which marks every row inserted by
            ' this form as imported.
            sql = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) " & _
            "VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim cmd As MySqlCommand = New MySqlCommand(sql, MysqlConn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            cmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            cmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            cmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            cmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            ' The connection is opened only after all parameters are set. The inner Finally closes
            ' it even when the insert throws, before the outer catch records the failure.
            MysqlConn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                MysqlConn.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' Errors inside GetIncidentID and the methods it calls are caught there, so they never
            ' set IncidentStoreFailed.
            GetIncidentID()
        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Reads back the generated IncidentID by customer and LocalIncidentNumber; the duplicate check
    ''' keeps that pair unique for inserts made by this form. It then stores the location and unit
    ''' rows that reference it. If no row is found, myIncidentID stays empty and the child rows are
    ''' written with an empty incident id.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim Query As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", CustomerID)
            command.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim cmdReader As MySqlDataReader = command.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            If cmdReader.HasRows = True Then
                While cmdReader.Read = True
                    myIncidentID = cmdReader("IncidentID").ToString
                End While
            End If
            cmdReader.Close()
            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()
            InsertIncidentLocation()
            ReadUnitTimes()
            ' This success line is added even when a child insert logged an error, because those
            ' errors are caught inside the child methods.
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" + Chr(13) + ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one NERIS_mod_civic_location row for myIncidentID from the parsed address fields. An
    ''' empty StreetNumber is replaced by Nothing, so the column gets no value instead of an empty
    ''' string. This changes the shared field, which ParseIncident resets for the next message.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try
            If StreetNumber = "" Then
                StreetNumber = Nothing
            End If
            Dim MysqlConn As MySqlConnection 'Define My MySQLConnection (conn)
            Dim sql As String 'Sql statement
            Dim cmd As MySqlCommand
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            ' Two parameters feed differently named columns. @UnitType carries UnitPrefix
            ' (APARTMENT, ROOM or LOT) into nl_unit_pre_type, and @Location carries
            ' incident_location (ADDRESS or INTERSECTION) into nl_additional_info.
            sql = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            cmd = New MySqlCommand(sql, MysqlConn)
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
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " + Chr(13) + ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Writes one unit-response row per apparatus listed in ApparatusTextBox. Each unit's dispatch
    ''' time is the shared StationDispatch. The first enroute (RESP or ENRT), on-scene (ARRVD) and
    ''' clear (CLEAR or CMPLT) lines after Unit RunTimes supply the other times. A unit gets a row
    ''' only if at least one of those three was found and its name does not contain STA.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Try
            Dim rawText As String = ""
            Dim iList As Integer = 0
            Dim iLst As Integer = Me.RawIncidentListBox.Items.Count
            Dim n As Integer = 1

            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty
            ' Response and transport mode are fixed at EMERGENT for every unit.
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

            n = 0
            rawText = ""
            iList = 0
            rawText = RawIncidentListBox.Items(n)
            ' Same search as in ParseIncident: runTimesStart ends up on the first line after the
            ' Unit RunTimes header.
            Do Until rawText.Contains("Unit RunTimes") Or n >= iLst - 1
                rawText = RawIncidentListBox.Items(n)
                n = n + 1
            Loop
            Dim runTimesStart As Integer = n
            ' The same apparatus list and blank-entry filter as ParseIncident, so rows are
            ' inserted in the order the units are listed.
            For Each item In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                item = item.Trim

                UnitID = item
                ' Every unit gets the same dispatch time: the last DISP time found by
                ' ParseIncident, or the creation time when none was found.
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

                n = runTimesStart
                UnitEnroute = Nothing
                Do While n < iLst
                    rawText = RawIncidentListBox.Items(n)
                    Try
                        If LineHasUnit(rawText, item) And (rawText.Contains("RESP") Or rawText.Contains("ENRT")) Then
                            If rawText.Contains(":") Then
                                iList = rawText.IndexOf(":")
                                Dim tstTime As String = Trim(Mid(rawText, iList - 2, 9)).Trim
                                If rawText.Contains("/") Then
                                    iList = rawText.IndexOf("/")
                                    Dim tstDate As String = Trim(Mid(rawText, iList - 2, 9)).Trim + " " + tstTime
                                    ' Exit Do keeps the first matching line, so a unit logged
                                    ' enroute twice keeps its earlier time.
                                    UnitEnroute = Convert.ToDateTime(tstDate)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try
                    n = n + 1
                Loop

                n = runTimesStart
                UnitOnscene = Nothing
                Do While n < iLst
                    rawText = RawIncidentListBox.Items(n)
                    Try
                        If LineHasUnit(rawText, item) And rawText.Contains("ARRVD") Then
                            If rawText.Contains(":") Then
                                iList = rawText.IndexOf(":")
                                Dim tstTime As String = Trim(Mid(rawText, iList - 2, 9)).Trim
                                If rawText.Contains("/") Then
                                    iList = rawText.IndexOf("/")
                                    Dim tstDate As String = Trim(Mid(rawText, iList - 2, 9)).Trim + " " + tstTime
                                    UnitOnscene = Convert.ToDateTime(tstDate)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try
                    n = n + 1
                Loop

                n = runTimesStart
                UnitClear = Nothing
                Do While n < iLst
                    rawText = RawIncidentListBox.Items(n)
                    Try
                        ' Unlike incident_close, which takes the latest clear time, a unit's clear
                        ' time is its first CLEAR or CMPLT line.
                        If LineHasUnit(rawText, item) And (rawText.Contains("CLEAR") Or rawText.Contains("CMPLT")) Then
                            If rawText.Contains(":") Then
                                iList = rawText.IndexOf(":")
                                Dim tstTime As String = Trim(Mid(rawText, iList - 2, 9)).Trim
                                If rawText.Contains("/") Then
                                    iList = rawText.IndexOf("/")
                                    Dim tstDate As String = Trim(Mid(rawText, iList - 2, 9)).Trim + " " + tstTime
                                    UnitClear = Convert.ToDateTime(tstDate)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try
                    n = n + 1
                Loop

                ' Comparing with Nothing tests for Date's default value, meaning no matching line
                ' was found for that time.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Or UnitClear <> Nothing Then
                    If item.Contains("STA") = False Then
                        InsertUnitResponceTimes()
                    End If
                End If
            Next
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" + Chr(13) + ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one row into NERIS_mod_unit_response from the current unit fields, sending each time
    ''' still at Date's default as null. Turnout is enroute minus dispatch and travel is on-scene
    ''' minus enroute, each null unless both ends are set. For example, dispatch 13:45:07 and
    ''' enroute 13:47:10 give a turnout of 00:02:03.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            ' Nothing held in an Object; it is the value given to each time parameter that has no
            ' time.
            Dim MyNull As Object = Nothing
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            If MysqlConn.State = ConnectionState.Open Then
                MysqlConn.Close()
            End If
            Dim sql As String
            sql = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) " &
            "VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim cmd As MySqlCommand = New MySqlCommand(sql, MysqlConn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination
            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = MyNull
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If
            Dim EnrouteTimespan As Object
            Try
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    EnrouteTimespan = Nothing
                End If
            Catch
                EnrouteTimespan = Nothing
            End Try
            ' The TimeSpan is passed as a MySQL TIME value. When the span is Nothing, the
            ' parameter gets no value.
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan
            Dim ArrivedTimespan As Object
            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If
            Catch
                ArrivedTimespan = Nothing
            End Try
            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan
            MysqlConn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                MysqlConn.Close()
            End Try
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Validate and EndEdit push pending edits from the bound controls into DataDemonDataSet.
    ''' UpdateAll then writes every changed table, and a beep confirms success.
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
    ''' Repeats the Admin button toggle from MainForm_Load for the current subject filter text.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As EventArgs)
        Try

            If SubjectFilterTextBox.Text = "Admin" Then
                Me.GetMailButton.Visible = False
                Me.ParseIncidentButton.Visible = True
            Else
                Me.GetMailButton.Visible = True
                Me.ParseIncidentButton.Visible = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Admin path: clears the display and reparses the body that the last mail run saved in
    ''' Incident_Message.txt, storing it just like a downloaded message. The mail server is not
    ''' contacted.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ParseIncidentButton.Click
        Try
            Me.LogListBox.Items.Clear()
            Me.IncidentListBox.Items.Clear()
            Me.RawIncidentListBox.Items.Clear()
            Me.Refresh()
            Me.ReadIncident()
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' On closing, reloads the list on frmNERIS_Incidents if that form's window already exists, so
    ''' incidents imported here show up there.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub
End Class
