' Downloads incident report emails from a POP3 or IMAP mailbox, parses each plain-text body into a
' closed incident with its address and per-unit status times, and stores the result in MySQL.
' GetMailButton_Click saves each accepted body to a text file, and ReadIncident loads that file
' into RawIncidentListBox, which then serves as the line buffer for ParseIncident and
' ReadUnitTimes. ParseIncident fills the form's fields, normalizes the street type, checks for a
' duplicate and calls InsertNewIncident. That chains to GetIncidentID, InsertIncidentLocation and
' ReadUnitTimes, which calls InsertUnitResponceTimes once per apparatus. The fields are shared
' scratch state for one message at a time, and IncidentStoreFailed tells the mail loop whether to
' delete the message.
Imports System.Data.SqlClient
Imports System.IO
Imports MailBee.ImapMail
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports MailBee.Mime
Imports MailBee.Pop3Mail
Imports MailBee.SmtpMail


Public Class frmIxsatra_Importer

    ''' <summary>
    ''' These fields copy their values from frmLogin when this form is constructed, so a later
    ''' change on the login form is not seen here. CustomerID scopes the FireStation fill and every
    ''' query and insert below except the street-type lookup.
    ''' </summary>
    Private CustomerID As String = frmLogin.GlobalCustomerID
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Private ApplicationPath As String = Application.StartupPath
    Private CurrentUser As String = frmLogin.UserNameComboBox.Text
    Private FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Each accepted message body is written here, replacing the previous one, and ReadIncident
    ''' reads it back. The file therefore holds only the last body saved, and ParseIncidentButton
    ''' re-parses that body.
    ''' </summary>
    Private MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Private AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Private NERISFilePath As String = ApplicationPath & "\NERIS"
    ''' <summary>
    ''' The fields from here down carry one incident through parsing and storing. ParseIncident
    ''' resets the incident and address fields before each parse and ReadUnitTimes resets the unit
    ''' fields, so each message starts from the same defaults. A method called outside that chain
    ''' sees whatever the last message left in them.
    ''' </summary>
    Private neris_incident_id As String = String.Empty
    Private incident_internal_id As String = String.Empty
    Private Incident_Number As String = String.Empty
    Private LocalIncidentNumber As String = String.Empty
    Private incident_code As String = String.Empty
    ''' <summary>
    ''' Nothing for a DateTime is the type's default value, not a null reference, so later tests
    ''' such as UnitDispatch &lt;&gt; Nothing mean "has been set".
    ''' </summary>
    Private incident_create As DateTime = Nothing
    Private incident_close As DateTime = Nothing
    Private myIncidentID As String = String.Empty
    ''' <summary>
    ''' CheckForDuplicates sets this flag, and True makes InsertNewIncident skip the insert.
    ''' </summary>
    Private DuplicateIncident As Boolean = False
    ''' <summary>
    ''' ReadIncident resets this flag for each message, and only a throwing duplicate check or a
    ''' throwing incident insert sets it. While it is True, GetMailButton_Click leaves the message
    ''' on the server so a later run retries it.
    ''' </summary>
    Private IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' ReadUnitTimes uses this as each unit's starting dispatch time, and it is kept when no DISP
    ''' line is found for that unit.
    ''' </summary>
    Private StationDispatch As DateTime = Nothing
    Private ReportYear As String = String.Empty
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
    Private GpsPoint As String = String.Empty
    Private CommandEstablished As DateTime = Nothing
    Private CompletedSizeup As DateTime = Nothing
    Private ExtricationComplete As DateTime = Nothing
    Private SuppressionComplete As DateTime = Nothing
    Private WaterOnFire As DateTime = Nothing
    Private PriSearchBegin As DateTime = Nothing
    Private PriSearchCompleted As DateTime = Nothing
    Private FireUnderControl As DateTime = Nothing
    Private FireKnockedDown As DateTime = Nothing
    Private UnitID As String = String.Empty
    Private UnitNerisID As String = String.Empty
    Private UnitType As String = String.Empty
    Private ResponseMode As String = String.Empty
    Private UnitTransportMode As String = String.Empty
    Private UnitDispatch As DateTime = Nothing
    Private UnitEnroute As DateTime = Nothing
    Private UnitOnscene As DateTime = Nothing
    Private UnitClear As DateTime = Nothing
    Private UnitStaging As DateTime = Nothing
    Private UnitCanceled As DateTime = Nothing
    Private at_patient As DateTime = Nothing
    Private enroute_to_hospital As DateTime = Nothing
    Private arrived_at_hospital As DateTime = Nothing
    Private transfer_to_agency As DateTime = Nothing
    Private transfer_to_facility As DateTime = Nothing
    Private hospital_cleared As DateTime = Nothing
    Private hospital_destination As String = String.Empty

    ''' <summary>
    ''' Fills the FireStation table for the logged-in customer and shows either the mail button or
    ''' the parse button, depending on the subject filter. It then tests the database, and that test
    ''' decides whether the mail button is enabled. Any error here is shown in a message box, and
    ''' the form stays open.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            MailBee.Global.LicenseKey = "YOUR_MAILBEE_LICENSE_KEY"
            FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)
            ' The subject filter text "Admin" switches the form to parse-only mode. GetMailButton
            ' is hidden and ParseIncidentButton, which re-parses the saved message file without
            ' touching the mailbox, is shown. SubjectFilterTextBox2_TextChanged applies the same
            ' rule.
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
    ''' Opens and closes one connection only to prove that the connection string works. The mail
    ''' button is disabled first and re-enabled only after a successful open, so a failure leaves it
    ''' disabled until this test runs again.
    ''' </summary>
    Private Sub TestDatabaseConnection()

        Try
            Me.GetMailButton.Enabled = False
            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConnection.Open()
            mySqlConnection.Close()
            mySqlConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            Me.GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Handles at most 25 messages per click, working up from message index 1. Every message
    ''' examined is deleted from the server: imported ones, wrong-sender ones and wrong-subject ones
    ''' alike, unless its body could not be saved or its duplicate check or insert failed.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        ' The clients are declared outside the Try so the Finally block can disconnect whichever
        ' one was connected when an exception ended the import.
        Dim Pop3 As MailBee.Pop3Mail.Pop3 = Nothing
        Dim Imap As MailBee.ImapMail.Imap = Nothing

        Try

            ' Stops before anything is cleared or connected when Windows reports no network. The
            ' Finally block still runs and re-enables the button.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The counters shown on the form restart at zero for each run. Assigning the Integer 0
            ' to Text stores the text "0".
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            Pop3 = New MailBee.Pop3Mail.Pop3
            Imap = New MailBee.ImapMail.Imap
            Dim maxCount As Integer = 1
            Dim popHost As String = PopHostTextBox.Text
            Dim popUser As String = UserNameTextBox.Text
            Dim popPass As String = PasswordTextBox.Text
            ' An empty sender filter or an empty subject filter accepts every message for that
            ' test.
            Dim acceptFrom As String = AcceptEmailFromTextBox.Text
            Dim incidentNumber As String
            Dim subjectFilter As String = SubjectFilterTextBox.Text
            Dim port As Integer = popPortNumber.Value
            Dim fromAddress As String = String.Empty
            Dim subject As String = String.Empty
            Dim eMessage As String = String.Empty
            Dim processedCount As Integer = 0
            Dim unknownCount As Integer = 0

            ' At most 25 messages are examined per click, and a larger inbox needs further clicks.
            ' For an inbox of 40, messages 1 to 25 are handled and at least 15 remain.
            Dim WorkingCount As Integer = 25
            Dim givenPath As String = ApplicationPath & "\Data\POP_log.txt"
            Dim ProtocolType As String = "POP"

            ' The protocol is chosen only from the host name. Any host containing IMAP, in any
            ' letter case, uses the IMAP branch, and every other host uses POP3. Both branches
            ' take the same port box, user name, password and log file.
            If popHost.ToUpper.Contains("IMAP") Then
                ProtocolType = "IMAP"
            End If

            If ProtocolType = "POP" Then
                ' The protocol log is cleared at each run, so it holds only this session.
                Pop3.Log.Enabled = True
                Pop3.Log.Filename = givenPath
                Pop3.Log.DisableOnException = True
                Pop3.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                Pop3.Connect(popHost, port, False)
                Pop3.Login(popUser, popPass, MailBee.AuthenticationMethods.Any)
                ' maxCount is the inbox size at login. WorkingCount becomes that size when it is
                ' 25 or less and otherwise stays at 25.
                maxCount = Pop3.InboxMessageCount
                InboxCountTextBox.Text = maxCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()
                If maxCount > 0 Then
                    If maxCount <= 25 Then
                        WorkingCount = maxCount
                    End If
                    ' Messages are addressed by their number in the mailbox. POP3 only marks a
                    ' deleted message and removes it when the session ends, so the numbers stay
                    ' the same through the loop even as messages are deleted.
                    For i As Integer = 1 To WorkingCount
                        ' Each of the three header fields fetches the header separately, and the
                        ' fields are trimmed before they are compared.
                        fromAddress = Pop3.DownloadMessageHeader(i).From.Email.Trim
                        Dim toAddress As String = Pop3.DownloadMessageHeader(i).To.AsString.Trim
                        subject = Pop3.DownloadMessageHeader(i).Subject.Trim
                        LogListBox.Items.Add("From: " & fromAddress)
                        LogListBox.Items.Add("Subject: " & subject)
                        ' The sender must equal the accepted address, compared with =, and the
                        ' subject only has to contain the filter text. VB's Or evaluates both
                        ' sides of each test.
                        If fromAddress = acceptFrom Or acceptFrom = "" Then
                            If subject.Contains(subjectFilter) Or subjectFilter = "" Then
                                ' m is late-bound, so members such as bodyPlainText and
                                ' attachments are resolved at run time. MakePlainBodyFromHtmlBody
                                ' builds the plain body from the HTML body, so a mail with only an
                                ' HTML body still yields text lines for the parser.
                                Dim m As Object = Pop3.DownloadEntireMessage(i)
                                m.MakePlainBodyFromHtmlBody()
                                Dim plainBodyText As String = m.bodyPlainText.ToString

                                'save message to txt file
                                Try
                                    ' OpenMode.Output truncates the file, so it holds only this
                                    ' message's body. File number 3 is the legacy handle shared by
                                    ' FileOpen, PrintLine and FileClose, and it must be closed
                                    ' before ReadIncident opens the same path.
                                    If Not File.Exists(MessageFilePath) Then File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
                                    PrintLine(3, plainBodyText)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' When the body cannot be saved, the message is skipped
                                    ' entirely: it is not parsed, counted or deleted, and it is
                                    ' tried again on the next run. The remaining-count update
                                    ' after the If block is also skipped for it.
                                    Continue For
                                End Try

                                'save attachments to txt file
                                Try
                                    ' Every attachment of the message is saved to the same
                                    ' attachment path. A failure here is only logged, and the
                                    ' message is still parsed and deleted.
                                    If Not File.Exists(AttachmentFilePath) Then File.Create(AttachmentFilePath).Dispose()
                                    If m.HasAttachments Then
                                        For Each att As Attachment In m.attachments
                                            att.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                ' ReadIncident returns normally even when the parser rejects the
                                ' mail, so the message is still deleted and counted as processed
                                ' on the next lines; only a failed duplicate check or insert
                                ' keeps it on the server.
                                ReadIncident()
                                If Not IncidentStoreFailed Then Pop3.DeleteMessage(i)
                                processedCount += 1
                                NumberOfProcessedTextBox.Text = processedCount.ToString
                                Me.Refresh()
                            Else
                                ' A message from the accepted sender whose subject does not match
                                ' is deleted and counted together with the unknown senders.
                                Pop3.DeleteMessage(i)
                                unknownCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = unknownCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            ' Mail from any other sender is deleted without its body being
                            ' downloaded.
                            Pop3.DeleteMessage(i)
                            unknownCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = unknownCount.ToString
                            Me.Refresh()
                        End If
                        ' Shows how many of the messages counted at login are left. With 30 in the
                        ' inbox, 3 deleted as unknown and 5 processed, it shows 22. A processed
                        ' message kept on the server because its store failed is still subtracted.
                        InboxCountTextBox.Text = (maxCount - unknownCount - processedCount).ToString
                        ' DoEvents lets the form repaint and respond between messages, because the
                        ' whole import runs on the UI thread.
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    ' A failing disconnect is ignored here. The Finally block below tries again if
                    ' the client still reports a connection.
                    Try
                        Pop3.Disconnect()
                    Catch
                    End Try
                    ' The incident list on frmIncidents is reloaded only when that form's window
                    ' already exists, so the reload never opens the form.
                    If frmIncidents.IsHandleCreated = True Then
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
            Else
                ' The IMAP branch follows the POP3 branch step for step. Only connecting, folder
                ' selection, header download and deletion differ.
                Imap.Log.Enabled = True
                Imap.Log.Filename = givenPath
                Imap.Log.DisableOnException = True
                Imap.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                Imap.Connect(popHost, port)
                Imap.Login(popUser, popPass, MailBee.AuthenticationMethods.Any)
                ' Only the Inbox folder is read.
                Imap.SelectFolder("Inbox")
                maxCount = Imap.MessageCount
                InboxCountTextBox.Text = maxCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()
                If maxCount > 0 Then
                    If maxCount <= 25 Then
                        WorkingCount = maxCount
                    End If
                    ' All headers for messages 1 to WorkingCount arrive in one request as a
                    ' zero-based collection, so message i is msgs(i - 1). For a WorkingCount of 25
                    ' the range sent is 1:25.
                    Dim msgs As MailMessageCollection = Imap.DownloadMessageHeaders("1:" & WorkingCount.ToString, False)
                    For i As Integer = 1 To WorkingCount
                        fromAddress = msgs(i - 1).From.Email.Trim
                        Dim toAddress As String = msgs(i - 1).To.ToString.Trim
                        subject = msgs(i - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & fromAddress)
                        LogListBox.Items.Add("Subject: " & subject)
                        If fromAddress = acceptFrom Or acceptFrom = "" Then
                            If subject.Contains(subjectFilter) Or subjectFilter = "" Then
                                ' The full message is downloaded by the same number i that was
                                ' used for the header range.
                                Dim m As Object = Imap.DownloadEntireMessage(i, False)
                                m.MakePlainBodyFromHtmlBody()
                                Dim plainBodyText As String = m.bodyPlainText.ToString

                                'save message to txt file
                                Try
                                    If Not File.Exists(MessageFilePath) Then File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
                                    PrintLine(3, plainBodyText)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                'save attachments to txt file
                                Try
                                    If Not File.Exists(AttachmentFilePath) Then File.Create(AttachmentFilePath).Dispose()
                                    If m.HasAttachments Then
                                        For Each att As Attachment In m.attachments
                                            att.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                ReadIncident()
                                ' Deletion uses the same message number i as the download, and it
                                ' is skipped when the store failed, as in the POP3 branch.
                                If Not IncidentStoreFailed Then Imap.DeleteMessages(CStr(i), False)
                                processedCount += 1
                                NumberOfProcessedTextBox.Text = processedCount.ToString
                                Me.Refresh()
                            Else
                                Imap.DeleteMessages(CStr(i), False)
                                unknownCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = unknownCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            Imap.DeleteMessages(CStr(i), False)
                            unknownCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = unknownCount.ToString
                            Me.Refresh()
                        End If
                        InboxCountTextBox.Text = (maxCount - unknownCount - processedCount).ToString
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    Try
                        ' Errors from Close and Disconnect are ignored, as in the POP3 branch.
                        Imap.Close()
                        Imap.Disconnect()
                    Catch
                    End Try
                    If frmIncidents.IsHandleCreated = True Then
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
            ' Any error not caught inside the loop, such as a failed connect or login, ends the
            ' run and is only logged, with no message box.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' The Finally block runs on every exit path, including the early Exit Sub inside the
            ' Try. The button is therefore always re-enabled, and any client that still reports a
            ' connection is disconnected.
            GetMailButton.Enabled = True
            Try
                If Pop3 IsNot Nothing AndAlso Pop3.IsConnected Then Pop3.Disconnect()
                If Imap IsNot Nothing AndAlso Imap.IsConnected Then Imap.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved message body into RawIncidentListBox with one item per line, then parses it.
    ''' The list box is the line buffer that ParseIncident and ReadUnitTimes index into, so it must
    ''' be filled before either of them runs.
    ''' </summary>
    Private Sub ReadIncident()
        ' The flag is cleared for each message, so a failure on the previous message cannot keep
        ' this one on the server.
        IncidentStoreFailed = False

        Try

            RawIncidentListBox.Items.Clear()

            ' A missing or unreadable message file lands in the Catch below with a message box.
            ' Nothing is parsed or stored, and IncidentStoreFailed stays False.
            Dim reader As StreamReader = New StreamReader(MessageFilePath)

            Do While reader.EndOfStream = False
                ' ReadLine drops the line breaks, so item indexes count the body's lines from
                ' zero.
                RawIncidentListBox.Items.Add(reader.ReadLine)
            Loop

            reader.Close()
            reader.Dispose()

            ParseIncident()


        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Every section searches the raw lines from the top for its own label, so the order of the
    ''' sections in the mail does not change the result. The runtime check, creation time and
    ''' incident number sections end the whole parse on failure, while the later sections only log
    ''' their errors and go on. After parsing, the method normalizes the street type, shows the
    ''' result, checks for a duplicate and inserts.
    ''' </summary>
    Private Sub ParseIncident()

        Dim textLine As String = ""
        Dim LineLength As Integer = 0
        Dim pos As Integer = 0
        Dim lineCount As Integer = RawIncidentListBox.Items.Count
        Dim pointer As Integer = 1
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
        ' County and Country are fixed values for every imported incident. ParseIncident itself
        ' sets none of State, ZipCode or Municipality, so they go to the display and insert empty
        ' unless other code fills them.
        County = "IXSATRA"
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

        'READ INCIDENT UNIT RUNTIMES
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            ' Every section uses this search pattern: read the line at pointer, advance, and stop
            ' at the label or at lineCount - 1. When the label is found at index k, pointer ends
            ' at k + 1. If the first line already holds the label, the loop body never runs and
            ' pointer stays 0.
            Do Until textLine.Contains("Unit RunTimes") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            LineLength = textLine.Length
            ' Only a mail with a Unit RunTimes section is treated as a closed incident. Any other
            ' mail is counted in the unknown box and leaves without storing anything, so the
            ' caller still deletes it. The += turns the numeric text into a number before adding,
            ' so "2" becomes "3".
            If textLine.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text += 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'READ INCIDENT CREATION TIME
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            textLine = RawIncidentListBox.Items(pointer)
            ' The date and time are read from the label line itself, where they sit at the end.
            Do Until textLine.Contains("Date/Time Reported:") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            LineLength = textLine.Length
            If LineLength > 10 Then
                If textLine.Contains(":") Then
                    ' The last colon on the line is the one between minutes and seconds, so Mid
                    ' from pos - 4 for 8 characters takes hh:mm:ss. For a line ending 03/14/24
                    ' 14:30:25, the time is 14:30:25 and, by the same cut from the last slash, the
                    ' date is 03/14/24.
                    pos = textLine.LastIndexOf(":")
                    Dim timePart As String = Trim(Mid(textLine, pos - 4, 8)).Trim
                    If textLine.Contains("/") Then
                        pos = textLine.LastIndexOf("/")
                        Dim datePart As String = Trim(Mid(textLine, pos - 4, 8)).Trim
                        Dim datetimestring As String = datePart & " " & timePart
                        ' Convert.ToDateTime uses the current culture, so the date order in the
                        ' mail must match the machine's culture. A failed conversion ends the
                        ' parse through the Catch below.
                        incident_create = Convert.ToDateTime(datetimestring)
                        ' The close time starts equal to the creation time and can only move
                        ' later, in the close-time section below.
                        incident_close = incident_create
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub

        End Try

        'READ INCIDENT NUMBER
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            ' Either label form is accepted, and the first line holding either one stops the
            ' search.
            Do Until textLine.Contains("Incident #:") Or textLine.Contains("Incident:") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            ' An agency code shorter than 2 characters stops the parse, and a message box appears
            ' for each message.
            If AgencyCodeTextBox.Text.Length < 2 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your Agency Code can not be blank", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim AgencyCode As String = AgencyCodeTextBox.Text.ToUpper.Trim
            ' Drops the label, 11 characters for "Incident #:" or 9 for "Incident:", and keeps up
            ' to 75 more.
            textLine = Mid(textLine, If(textLine.Contains("Incident #:"), 12, 10), 75).Trim
            ' The local number is the comma-separated part that contains the agency code, and when
            ' several parts contain it the last one wins. For Incident #: 24AB-00123, MEDIC with
            ' code AB, the number is 24AB-00123.
            If textLine.Contains(AgencyCode) Then
                If textLine.Contains(",") Then
                    For Each part As String In Split(textLine, ",")
                        If part.Contains(AgencyCode) Then
                            LocalIncidentNumber = part.Trim
                        End If
                    Next
                Else
                    If textLine.Contains(AgencyCode) Then
                        LocalIncidentNumber = textLine.Trim
                    End If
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

        'Convert local incident number to Neris Incident number
        Try
            ' The local number must carry a two-digit year in characters 1 and 2 and the sequence
            ' in characters 6 to 10. Characters 3 to 5 are skipped. The sequence is left-padded to
            ' five digits and prefixed with the year, so 24AB-00123 gives 2400123 and 24AB-7 gives
            ' 2400007.
            ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            Dim JustTheNumber As String = Trim(Mid(LocalIncidentNumber, 6, 5)).Trim
            If JustTheNumber.Length = 5 Then
                JustTheNumber = JustTheNumber & ""
            End If
            If JustTheNumber.Length = 4 Then
                JustTheNumber = "0" & JustTheNumber
            End If
            If JustTheNumber.Length = 3 Then
                JustTheNumber = "00" & JustTheNumber
            End If
            If JustTheNumber.Length = 2 Then
                JustTheNumber = "000" & JustTheNumber
            End If
            If JustTheNumber.Length = 1 Then
                JustTheNumber = "0000" & JustTheNumber
            End If
            Dim OutgoingIncidentNumber As String = ReportYear & JustTheNumber
            ' CInt drops any leading zero and throws on non-digits, and a throw ends the parse
            ' through the Catch. The offset box is then added numerically and the sum is stored
            ' back as text. With an offset of 1000, 2400123 becomes 2401123.
            Incident_Number = CInt(OutgoingIncidentNumber)
            Incident_Number = Incident_Number + NfirsIncidentNumberOffset.Value
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'READ INCIDENT ADDRESS
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            Do Until textLine.Contains("Address:") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            LineLength = textLine.Length
            ' The line must be longer than 10 characters and still contain the label. Up to 75
            ' characters after the label form the address.
            If LineLength > 10 AndAlso textLine.Contains("Address:") Then

                pos = textLine.IndexOf("Address:")
                ' pos is zero-based, so the one-based position pos + 9 is the first character
                ' after the 8-character label.
                textLine = Trim(Mid(textLine, pos + 9, 75)).Trim

                LineLength = textLine.Length
                If LineLength > 4 Then
                    ' Takes up to 8 characters after "APT" as the unit value, and cuts the APT text
                    ' off the line, as a LOT match below is.
                    Dim AptMatch = FindUnitWord(textLine, "APT")
                    If AptMatch.Success Then
                        ' When Index counts from zero, as IndexOf does, the one-based start pos +
                        ' 4 lands just after the three letters, and Mid(textLine, 1, pos) keeps
                        ' only the text before APT. For 123 MAIN ST APT 4B, UnitValue becomes 4B
                        ' and the line becomes 123 MAIN ST.
                        pos = AptMatch.Index
                        UnitValue = Trim(Mid(textLine, pos + 4, 8)).Trim
                        UnitPrefix = "APARTMENT"
                        textLine = Trim(Mid(textLine, 1, pos)).Trim
                    End If

                    LineLength = textLine.Length
                    ' LOT is looked for only while the remaining line is over 10 characters. A LOT
                    ' match replaces any APT value and prefix found above.
                    If LineLength > 10 Then
                        Dim LotMatch = FindUnitWord(textLine, "LOT")
                        If LotMatch.Success Then
                            pos = LotMatch.Index
                            UnitValue = Trim(Mid(textLine, pos + 4, 8)).Trim
                            UnitPrefix = "LOT"
                            textLine = Trim(Mid(textLine, 1, pos)).Trim
                        End If
                    End If

                    ' Text after a semicolon becomes the site name, up to 30 characters, and is
                    ' cut from the line. For 123 MAIN ST; CITY PARK, Site1 is CITY PARK and the
                    ' line becomes 123 MAIN ST.
                    If textLine.Contains(";") Then
                        If LineLength > 10 Then
                            pos = textLine.IndexOf(";")
                            Site1 = Trim(Mid(textLine, pos + 2, 30)).Trim.ToUpper
                            textLine = Trim(Mid(textLine, 1, pos)).Trim
                        End If
                    End If

                    ' An ampersand marks an intersection. The text before it is the street, up to
                    ' 25 characters after it form the cross street, and there is no street number.
                    ' For MAIN ST & OAK AVE, StreetName is MAIN ST before the type is split off
                    ' below, and CrossStreet is OAK AVE.
                    If textLine.Contains("&") Then
                        pos = textLine.IndexOf("&")
                        StreetName = Trim(Mid(textLine, 1, pos)).Trim.ToUpper
                        CrossStreet = Trim(Mid(textLine, pos + 2, 25)).Trim.ToUpper
                        StreetNumber = ""
                        incident_location = "INTERSECTION"
                    Else
                        ' Splits at the first space: "123 N MAIN ST" gives "123" and "N MAIN ST".
                        ' With no space, pos is -1 and the whole text is the street name.
                        pos = textLine.IndexOf(" ")
                        StreetNumber = Trim(Mid(textLine, 1, Math.Max(pos, 0))).Trim
                        StreetName = Trim(Mid(textLine, Math.Max(pos, 0) + 1, 50)).Trim.ToUpper
                        CrossStreet = ""
                        incident_location = "ADDRESS"
                        ' A first word that is not a number is not treated as a house number. With
                        ' no digit at all, as OLD in OLD MILL RD, it goes back into the street
                        ' name, and with a digit, as 12A, it is dropped. Either way StreetNumber
                        ' ends empty.
                        If IsNumeric(StreetNumber) = False Then
                            If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(textLine, 1, 50)).Trim.ToUpper
                            StreetNumber = ""
                        End If
                    End If

                    ' Leading direction. A single-letter test like "N " cannot match "NE ", so the
                    ' order of the tests is safe. "N MAIN ST" gives prefix "N" and "MAIN ST".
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

                    ' The length is taken once here for all suffix tests, and the end of the
                    ' name decides the suffix. A two-letter suffix strips three characters, a
                    ' one-letter suffix strips two. "MAIN ST NE" gives "NE" and "MAIN ST". Names
                    ' under 4 characters skip the suffix and type parsing.
                    Dim length As Integer = StreetName.Length

                    If length >= 4 Then
                        If Mid(StreetName, length - 2, 3).Contains(" NE") Then
                            StreetSuffix = "NE"
                            StreetName = Mid(StreetName, 1, length - 3).Trim
                        End If

                        If Mid(StreetName, length - 2, 3).Contains(" NW") Then
                            StreetSuffix = "NW"
                            StreetName = Mid(StreetName, 1, length - 3).Trim
                        End If

                        If Mid(StreetName, length - 2, 3).Contains(" SE") Then
                            StreetSuffix = "SE"
                            StreetName = Mid(StreetName, 1, length - 3).Trim
                        End If

                        If Mid(StreetName, length - 2, 3).Contains(" SW") Then
                            StreetSuffix = "SW"
                            StreetName = Mid(StreetName, 1, length - 3).Trim
                        End If

                        If Mid(StreetName, length - 1, 2).Contains(" N") Then
                            StreetSuffix = "N"
                            StreetName = Mid(StreetName, 1, length - 2).Trim
                        End If

                        If Mid(StreetName, length - 1, 2).Contains(" S") Then
                            StreetSuffix = "S"
                            StreetName = Mid(StreetName, 1, length - 2).Trim
                        End If

                        If Mid(StreetName, length - 1, 2).Contains(" E") Then
                            StreetSuffix = "E"
                            StreetName = Mid(StreetName, 1, length - 2).Trim
                        End If

                        If Mid(StreetName, length - 1, 2).Contains(" W") Then
                            StreetSuffix = "W"
                            StreetName = Mid(StreetName, 1, length - 2).Trim
                        End If


                        ' The length is taken again so the street type is read from the end of the
                        ' name after the suffix is gone. The position of the last space decides
                        ' whether the type has two, three or four characters. MAIN ST gives ST and
                        ' MAIN, OAK AVE gives AVE and OAK, and ELM BLVD gives BLVD and ELM.
                        length = StreetName.Length
                        If length >= 4 Then
                            If Mid(StreetName, length - 2, 1).Contains(" ") Then
                                StreetType = Mid(StreetName, length - 1, 2).Trim
                                ' A numeric ending, such as the 12 in HWY 12, stays in the street
                                ' name, and the StreetType test after this block clears it.
                                If IsNumeric(StreetType) = False Then
                                    StreetName = Mid(StreetName, 1, length - 3).Trim.ToUpper
                                End If
                            ElseIf Mid(StreetName, length - 3, 1).Contains(" ") Then
                                StreetType = Mid(StreetName, length - 2, 3).Trim
                                If IsNumeric(StreetType) = False Then
                                    StreetName = Mid(StreetName, 1, length - 4).Trim.ToUpper
                                End If
                            ElseIf length >= 5 AndAlso Mid(StreetName, length - 4, 1).Contains(" ") Then
                                StreetType = Mid(StreetName, length - 3, 4).Trim
                                If IsNumeric(StreetType) = False Then
                                    StreetName = Mid(StreetName, 1, length - 5).Trim.ToUpper
                                End If
                            End If
                        End If
                    End If

                    If IsNumeric(StreetType) Then
                        StreetType = ""
                    End If

                End If


            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'READ INCIDENT DESCRIPTION
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            Do Until textLine.Contains("Nature Description:") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            LineLength = textLine.Length
            ' Description is the text after the first colon on the label line, up to 50
            ' characters, in upper case. A line of 10 characters or fewer leaves it empty.
            If LineLength > 10 Then
                pos = textLine.IndexOf(":")
                Description = Trim(Mid(textLine, pos + 2, 50)).ToUpper.Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'READ RESPONSE and INCIDENT CLOSE TIMES
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            Do Until textLine.Contains("Unit RunTimes") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            ' zeroPoint is the line after the Unit RunTimes header, so unit lines are searched
            ' only from there on. With the header at index 7, zeroPoint is 8.
            Dim zeroPoint As Integer = pointer

            ' Apparatus names come from a comma-separated box, with blank entries dropped and each
            ' name trimmed. For E1, ,M2 the units searched are E1 and M2, and an empty box leaves
            ' the close time equal to the creation time.
            For Each str As String In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                str = str.Trim
                pointer = zeroPoint
                textLine = ""
                LineLength = 0
                pos = 0

                ' Every COMP line for the unit is checked, not just the first, and the latest time
                ' found becomes the incident close. For a creation time of 14:30 and COMP lines at
                ' 15:10 and 15:45, the close ends at 15:45.
                Do Until pointer >= lineCount

                    textLine = RawIncidentListBox.Items(pointer)
                    Try
                        If LineHasUnit(textLine, str) And textLine.Contains("COMP") Then
                            LineLength = textLine.Length
                            If LineLength > 10 Then

                                If textLine.Contains(":") Then
                                    pos = textLine.IndexOf(":")
                                    ' pos is the first colon, two characters into hh:mm:ss. Mid
                                    ' from the one-based pos - 2 for 9 characters takes the
                                    ' character before the time plus the time, and Trim removes
                                    ' the extra character when it is a space. The date is cut the
                                    ' same way from the first slash, so the first colon and the
                                    ' first slash on the line must belong to the time and the
                                    ' date.
                                    Dim timePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                    If textLine.Contains("/") Then
                                        pos = textLine.IndexOf("/")
                                        Dim datePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                        Dim datetimestring As String = datePart & " " & timePart
                                        Dim testDateTime As DateTime = Convert.ToDateTime(datetimestring)
                                        If incident_close < testDateTime Then
                                            incident_close = testDateTime
                                        End If
                                    End If
                                End If

                            End If
                        End If
                    Catch
                    End Try
                    pointer += 1
                Loop
                pointer += 1
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'READ INCIDENT CLOSE REPORT
        Try
            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            Do Until pointer >= lineCount
                textLine = RawIncidentListBox.Items(pointer)
                ' Stores the whole body as the close report, each line trimmed and joined with
                ' CRLF.
                IncidentCloseReport += Trim(textLine) & vbCrLf
                pointer += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order matters. The street type is normalized before display and insert, and the
        ' duplicate check must set DuplicateIncident before InsertNewIncident reads it. These
        ' calls run only when no earlier section exited the parse.
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' Picks the next internal incident number for ReportYear: one more than this customer's
    ''' highest stored number whose first two characters equal the year, or the year followed by
    ''' 00001 when no such number exists. For year 24 and a stored maximum of 2400041 it gives
    ''' 2400042, and with no rows it gives 2400001. ReportYear must be set first.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()

        Try

            Incident_Number = ReportYear & "00001"
            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConnection.Open()
            Dim sqlCmd As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)
            cmd.Parameters.Add("@ReportYear", MySqlDbType.VarChar).Value = ReportYear
            cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID

            ' ExecuteScalar runs the query twice, once for the test and once for the value. MAX
            ' over no rows returns a null, which fails the IsNumeric test and keeps the default.
            If IsNumeric(cmd.ExecuteScalar) Then
                Dim i As Integer = cmd.ExecuteScalar
                i = i + 1
                Incident_Number = i.ToString
            End If

            mySqlConnection.Close()


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' With a five-character ZipCode, reads State and City for that zip from this customer's zip
    ''' list, and the last row read wins. With no row, or with any other zip length, it falls back
    ''' to LookupZipCode, which works the other way, from Municipality. Errors are swallowed and
    ''' leave the fields unchanged.
    ''' </summary>
    Private Sub LookupMunicipality()


        Try
            If ZipCode.Length = 5 Then
                Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mySqlConnection.Open()

                Dim sqlCmd As String = "SELECT State, City" _
                    & " FROM City_ZipCodeList" _
                    & " WHERE Customers_CustomerID = @CustomerID" _
                    & " AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)
                cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
                Dim myReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If myReader.HasRows Then
                    While myReader.Read()
                        State = myReader.Item("State").ToString
                        Municipality = myReader.Item("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If
                myReader.Close()
                mySqlConnection.Close()
                cmd.Dispose()
                mySqlConnection.Dispose()


            Else
                LookupZipCode()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Works in reverse of LookupMunicipality: for a Municipality of at least 2 characters, it
    ''' finds State and ZipCode by a case-insensitive match on the city name, with both sides
    ''' lowered. With several rows the last one read wins, and with none, State and ZipCode keep
    ''' their values.
    ''' </summary>
    Private Sub LookupZipCode()


        Try
            If Municipality.Length >= 2 Then
                Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mySqlConnection.Open()

                Dim sqlCmd As String = "SELECT State, ZipCode" _
                & " FROM City_ZipCodeList" _
                & " WHERE Customers_CustomerID = @CustomerID" _
                & " AND LCASE(City_ZipCodeList.City) = @City"
                Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)
                cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                cmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality.ToLower
                Dim myReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If myReader.HasRows Then
                    While myReader.Read()
                        State = myReader.Item("State").ToString
                        ZipCode = myReader.Item("ZipCode").ToString

                    End While
                End If
                myReader.Close()
                mySqlConnection.Close()
                cmd.Dispose()
                mySqlConnection.Dispose()


            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' Replaces StreetType with the long form from StreetTypeList, matching either the short or the
    ''' long column in upper case, so both forms find the same row. A type of 2 or more characters
    ''' with no match is cleared, and a shorter type is left as it is. With several matches the last
    ''' one read wins.
    ''' </summary>
    Private Sub LookupStreetType()

        Try
            If StreetType.Length >= 2 Then
                Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mySqlConnection.Open()

                Dim sqlCmd As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @ShortStreetType OR UCASE(StreetTypeList.LongStreetType) = @LongStreetType"
                Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)
                cmd.Parameters.Add("@ShortStreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                cmd.Parameters.Add("@LongStreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                Dim myReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If myReader.HasRows Then
                    While myReader.Read()
                        StreetType = myReader.Item("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                myReader.Close()
                mySqlConnection.Close()
                cmd.Dispose()
                mySqlConnection.Dispose()

            End If
        Catch ex As Exception
            ' An error shows a message box for that message and leaves StreetType as parsed.
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' A stored incident with the same local number for this customer marks the mail as a
    ''' duplicate. A mail received again is therefore not stored and, because IncidentStoreFailed
    ''' stays False, it is deleted from the server.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConnection.Open()

            Dim sqlCmd As String = "SELECT incidentid " _
                & " FROM NERIS_core_mod_incident" _
                & " WHERE LocalIncidentNumber = @LocalIncidentNumber" _
                & " AND Customers_CustomerID = @CustomerID"

            Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Dim myReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If myReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            mySqlConnection.Close()
            cmd.Dispose()
            mySqlConnection.Dispose()

        Catch ex As Exception
            ' When the check cannot run, both flags are set. The insert is blocked and the message
            ' stays on the server, so a later run checks it again.
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Shows the parsed fields before the insert, so a duplicate is still displayed. Display errors
    ''' are ignored and do not affect storing.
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
    ''' Stores the base incident row, with Incident_Number as the internal id. This insert must come
    ''' before GetIncidentID, which reads the new row's IncidentID back by local number to link the
    ''' location and unit rows.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try

            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If


            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ' ImportedFromDispatch is set to True on every row this insert writes.
            Dim sqlCmd As String = "INSERT INTO NERIS_core_mod_incident" _
                & " (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time," _
                       & " Nature, ImportedFromDispatch, IncidentCloseReport, incident_point)" _
                & " VALUES " _
                & " (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"

            Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)

            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            cmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            cmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            cmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            cmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            ' The connection is opened only after all parameters are set, and it is closed in
            ' Finally when the insert throws. The outer Catch then flags the store as failed,
            ' which keeps the mail on the server.
            mySqlConnection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                mySqlConnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

            ' Runs only after a successful insert. Failures after this point are only logged and
            ' do not set IncidentStoreFailed, so the message is still deleted.
            GetIncidentID()


        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reads IncidentID for this customer and local number, and if several rows match, the last one
    ''' read wins. The location row and the unit time rows are stored only after this lookup,
    ''' because both use myIncidentID as their link.
    ''' </summary>
    Private Sub GetIncidentID()

        Try
            myIncidentID = String.Empty
            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConnection.Open()
            Dim sqlCmd As String = "Select IncidentID FROM NERIS_core_mod_incident" _
            & " WHERE Customers_CustomerID = @CustomerID" _
            & " AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)
            cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            Dim myReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If myReader.HasRows Then
                While myReader.Read()
                    myIncidentID = myReader.Item("IncidentID").ToString
                End While
            End If
            myReader.Close()
            mySqlConnection.Close()
            cmd.Dispose()
            mySqlConnection.Dispose()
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
    ''' Writes one civic location row linked by myIncidentID. incident_location, which is
    ''' INTERSECTION or ADDRESS, goes into nl_additional_info, and UnitPrefix goes into
    ''' nl_unit_pre_type.
    ''' </summary>
    Private Sub InsertIncidentLocation()

        Try

            ' An empty street number is passed as Nothing instead of an empty string. This changes
            ' the field itself, not only the parameter.
            If StreetNumber = "" Then StreetNumber = Nothing
            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            Dim sqlCmd As String = "INSERT INTO NERIS_mod_civic_location" _
                & " (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name," _
                  & " an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county," _
                & " csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel," _
                & " an_distance_marker, nl_additional_info, nl_structure, cross_street)" _
                & " VALUES " _
                & " (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName," _
                & " @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County," _
                & " @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel," _
                & " @DistanceMarker, @Location, @StructureName, @CrossStreet)"

            Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)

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
            mySqlConnection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                mySqlConnection.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' For each apparatus name, scans the unit section for the four status words DISP, ENRT, ARRVD
    ''' and COMP, and stores one response row for each unit that has at least one time. Each scan
    ''' starts again at zeroPoint and keeps the first matching line in the mail. The close time in
    ''' ParseIncident, by contrast, takes the latest COMP.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Try
            Dim textLine As String = ""
            Dim LineLength As Integer = 0
            Dim pos As Integer = 0
            Dim lineCount As Integer = RawIncidentListBox.Items.Count
            Dim pointer As Integer = 1
            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty
            ' Response mode and transport mode are fixed to EMERGENT for every unit, and
            ' UnitNerisID and UnitType stay empty.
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

            pointer = 0
            textLine = ""
            LineLength = 0
            pos = 0
            textLine = RawIncidentListBox.Items(pointer)
            Do Until textLine.Contains("Unit RunTimes") Or pointer >= lineCount - 1
                textLine = RawIncidentListBox.Items(pointer)
                pointer += 1
            Loop
            Dim zeroPoint As Integer = pointer

            For Each str As String In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                str = str.Trim
                UnitID = str
                ' Dispatch starts from StationDispatch and is replaced only when a DISP line is
                ' found. The other times start unset for each unit.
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

                'READ DISPATCH TIME
                pointer = zeroPoint
                textLine = ""
                LineLength = 0
                pos = 0
                UnitEnroute = Nothing
                Do Until pointer >= lineCount

                    textLine = RawIncidentListBox.Items(pointer)
                    Try
                        ' LineHasUnit matches the unit and a plain substring test matches the
                        ' status, so any line holding both the unit and DISP counts. The time and
                        ' date are cut out as in the close-time section of ParseIncident.
                        If LineHasUnit(textLine, str) And textLine.Contains("DISP") Then
                            If textLine.Contains(":") Then
                                pos = textLine.IndexOf(":")
                                Dim timePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                If textLine.Contains("/") Then
                                    pos = textLine.IndexOf("/")
                                    Dim datePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                    Dim datetimestring As String = datePart & " " & timePart
                                    UnitDispatch = Convert.ToDateTime(datetimestring)
                                    ' Exit Do keeps the first DISP line. A line that fails to
                                    ' convert is skipped by the empty Catch, and the scan
                                    ' continues.
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    pointer += 1
                Loop

                'READ ENROUTE TIME
                pointer = zeroPoint
                textLine = ""
                LineLength = 0
                pos = 0
                UnitEnroute = Nothing
                Do Until pointer >= lineCount

                    textLine = RawIncidentListBox.Items(pointer)
                    Try
                        If LineHasUnit(textLine, str) And textLine.Contains("ENRT") Then
                            If textLine.Contains(":") Then
                                pos = textLine.IndexOf(":")
                                Dim timePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                If textLine.Contains("/") Then
                                    pos = textLine.IndexOf("/")
                                    Dim datePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                    Dim datetimestring As String = datePart & " " & timePart
                                    UnitEnroute = Convert.ToDateTime(datetimestring)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    pointer += 1
                Loop

                'READ ARRIVED TIME
                pointer = zeroPoint
                textLine = ""
                LineLength = 0
                pos = 0
                UnitOnscene = Nothing
                Do Until pointer >= lineCount

                    textLine = RawIncidentListBox.Items(pointer)
                    Try
                        If LineHasUnit(textLine, str) And textLine.Contains("ARRVD") Then
                            If textLine.Contains(":") Then
                                pos = textLine.IndexOf(":")
                                Dim timePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                If textLine.Contains("/") Then
                                    pos = textLine.IndexOf("/")
                                    Dim datePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                    Dim datetimestring As String = datePart & " " & timePart
                                    UnitOnscene = Convert.ToDateTime(datetimestring)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    pointer += 1
                Loop

                'READ AVAIL TIME
                pointer = zeroPoint
                textLine = ""
                LineLength = 0
                pos = 0
                UnitClear = Nothing
                Do Until pointer >= lineCount

                    textLine = RawIncidentListBox.Items(pointer)
                    Try
                        If LineHasUnit(textLine, str) And textLine.Contains("COMP") Then
                            If textLine.Contains(":") Then
                                pos = textLine.IndexOf(":")
                                Dim timePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                If textLine.Contains("/") Then
                                    pos = textLine.IndexOf("/")
                                    Dim datePart As String = Trim(Mid(textLine, pos - 2, 9)).Trim
                                    Dim datetimestring As String = datePart & " " & timePart
                                    UnitClear = Convert.ToDateTime(datetimestring)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    pointer += 1
                Loop

                ' A unit with none of the four times gets no row. A set StationDispatch alone
                ' passes this test, because UnitDispatch starts from it.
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
    ''' Any unset time is replaced by NoTime, which holds Nothing. Turnout = enroute - dispatch
    ''' and travel = onscene - enroute. For dispatch 14:30:00, enroute 14:32:15 and onscene
    ''' 14:40:15, turnout is 00:02:15 and travel is 00:08:00.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()

        Try
            Dim NoTime As Object = Nothing
            Dim mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            If mySqlConnection.State = ConnectionState.Open Then mySqlConnection.Close()
            Dim sqlCmd As String = "INSERT INTO NERIS_mod_unit_response" _
                    & " (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode," _
                    & " transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear," _
                    & " time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital," _
                    & " time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel)" _
                    & " VALUES " _
                    & " (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode," _
                    & " @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear," _
                    & " @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency," _
                    & " @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"

            Dim cmd As New MySqlCommand(sqlCmd, mySqlConnection)

            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination
            ' Each optional time is tested against the DateTime default, and only a set time is
            ' sent as a value.
            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NoTime
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Dim EnrouteTimespan As Object
            Try
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) = True And IsDate(UnitEnroute) = True Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    ' A missing interval is stored as NULL.
                    EnrouteTimespan = NoTime
                End If
            Catch
                EnrouteTimespan = NoTime
            End Try
            ' The turnout span goes in as a TimeSpan with the Time parameter type. The travel span
            ' below is built the same way from enroute and onscene.
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan

            Dim ArrivedTimespan As Object
            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) = True And IsDate(UnitOnscene) = True Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = NoTime
                End If
            Catch
                ArrivedTimespan = NoTime
            End Try
            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan
            ' The connection is opened only after every parameter is set and is closed in Finally.
            ' An insert error is logged for that unit, and the loop in ReadUnitTimes goes on to
            ' the next unit.
            mySqlConnection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                mySqlConnection.Close()
            End Try

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Commits pending edits in bound controls, ends the FireStation edit and writes every changed
    ''' table of the dataset back through TableAdapterManager. A beep signals success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            FireStationBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same Admin rule as MainForm_Load when the subject filter text changes.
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
    ''' Re-parses the body already saved in the message file without connecting to the mailbox,
    ''' running the full parse and store chain once. It deletes no mail and ignores
    ''' IncidentStoreFailed.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ReadIncident()
            If frmIncidents.IsHandleCreated = True Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on FormClosing despite its name, and refreshes frmNERIS_Incidents when that form's
    ''' window exists, so newly imported incidents show there.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated = True Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposes the form once it has closed, which releases its controls.
        MyBase.Dispose()
    End Sub

End Class
