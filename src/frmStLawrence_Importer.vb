Imports MailBee
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail
Imports MailBee.Mime

Imports MySql.Data.MySqlClient

''' <summary>
''' Pulls dispatch emails from a POP3 or IMAP mailbox and keeps only those from the accepted sender
''' whose subject matches. It turns each kept message into incident, civic location and per-unit
''' response rows in MySQL. Each message body is written to a text file, read back line by line into
''' RawIncidentListBox, and every parse stage scans that list box for its marker text. Each stage
''' stores what it finds in the class-level fields below. The mail loop deletes a processed message
''' only when IncidentStoreFailed is still False after ReadIncident returns.
''' </summary>
Public Class frmStLawrence_Importer

    ''' <summary>
    ''' These values are copied from what frmLogin holds when this form is constructed, so later
    ''' changes on the login form are not seen here. CustomerID scopes every query and insert in
    ''' this class.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' The mail loop overwrites this file with each accepted message body and ReadIncident reads it
    ''' back. The Admin reparse button reads whatever body was saved last.
    ''' </summary>
    Dim MessageFilePath As String = (ApplicationPath & "\Data\Incident_Message.txt")
    ''' <summary>
    ''' Every attachment of every accepted message is saved to this single path.
    ''' </summary>
    Dim AttachmentFilePath As String = (ApplicationPath & "\Data\Incident_Attachment.txt")
    Dim NERISFilePath As String = (ApplicationPath & "\NERIS")

    ''' <summary>
    ''' Incident-level results of ParseIncident. They are reset at the start of each parse and read
    ''' by the lookup, duplicate-check and insert methods that ParseIncident calls at its end.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A DateTime assigned Nothing holds DateTime.MinValue, and the later "= Nothing" comparisons
    ''' test against that value.
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_close As DateTime = Nothing
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' DuplicateIncident makes InsertNewIncident skip the insert. If IncidentStoreFailed is True
    ''' once ReadIncident returns, the mail loop leaves the message on the server so a later run
    ''' sees it again.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    Dim IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' ReadUnitTimes copies StationDispatch into each unit's dispatch time before it looks for that
    ''' unit's DISP line.
    ''' </summary>
    Dim StationDispatch As DateTime = Nothing
    ''' <summary>
    ''' Holds the first two characters of LocalIncidentNumber and becomes the prefix
    ''' GetMaxIncidentNumber searches and numbers by.
    ''' </summary>
    Dim ReportYear As String = String.Empty
    ''' <summary>
    ''' Filled by the address stage of ParseIncident. County and Country get fixed defaults at every
    ''' parse, while State, ZipCode and Municipality are set only by the database lookups.
    ''' </summary>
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
    ''' <summary>
    ''' Collects every raw line of the message and is stored with the incident row.
    ''' </summary>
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
    ''' Per-unit values. ReadUnitTimes fills them for one apparatus at a time, and
    ''' InsertUnitResponceTimes reads them straight from these fields, so they must be set before
    ''' each insert call.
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


    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The three list boxes start empty, so the log, the parsed preview and the raw message
            ' lines show only this session's work.
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            ' The mail library's global license key is assigned before GetMailButton_Click creates
            ' any POP3 or IMAP client.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' Loads the FireStation rows for the current customer; PicSave_Click later writes
            ' edits back through TableAdapterManager.
            FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' Entering Admin as the subject filter switches the form to reparse mode. The mail
            ' button is hidden and ParseIncidentButton, which reprocesses the saved message file,
            ' is shown instead. SubjectFilterTextBox2_TextChanged applies the same toggle.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' Runs last, so GetMailButton stays disabled if the database cannot be opened.
            TestDatabaseConnection()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Opens and closes one connection only to prove the connection string works. The mail button
    ''' is re-enabled after a successful Open, so on failure it stays disabled and the error is
    ''' shown.
    ''' </summary>
    Private Sub TestDatabaseConnection()

        Try
            GetMailButton.Enabled = False
            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mainDBConnection.Open()
            mainDBConnection.Close()
            mainDBConnection.Dispose()

            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            ' Repaints immediately so the log line is visible before later work on the UI thread
            ' blocks painting.
            Me.Refresh()
        Catch ex As Exception

            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default

        End Try


    End Sub

    ''' <summary>
    ''' Examines up to 25 messages per click over POP3 or IMAP. Accepted messages go through the
    ''' save, parse and store chain. Messages from other senders or with other subjects are deleted
    ''' from the server.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim Pop3Client As MailBee.Pop3Mail.Pop3 = Nothing
        Dim ImapClient As MailBee.ImapMail.Imap = Nothing
        Try

            ' Leaves without touching the lists or counters when Windows reports no network.
            If Not My.Computer.Network.IsAvailable Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' An Integer assigned to Text is converted to the string "0".
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            LogListBox.Items.Add("Import Started")
            Me.Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            Pop3Client = New MailBee.Pop3Mail.Pop3
            ImapClient = New MailBee.ImapMail.Imap
            ' HighCount caps how many messages one click examines, and messages past the cap wait
            ' for the next click. With 40 in the inbox 25 are examined; with 7, all 7 are.
            Dim InboxMessageCount As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim UserName As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptMailFrom As String = AcceptEmailFromTextBox.Text
            Dim Subject As String = SubjectFilterTextBox.Text
            Dim Port As Integer = popPortNumber.Value
            Dim MessageBody As String
            Dim msgFromStr As String = String.Empty
            Dim msgSubjectStr As String = String.Empty
            Dim msgDateStr As String = String.Empty
            Dim ProcessMessageCount As Integer = 0
            Dim DeleteMessageCount As Integer = 0
            Dim HighCount As Integer = 25

            Dim PopLogPath As String = (ApplicationPath & "\Data\POP_log.txt")
            Dim ConnectionType As String = "POP"

            ' The protocol is chosen from the host text alone: a host containing "imap" in any
            ' letter case uses IMAP, and anything else uses POP3. The port comes from the same
            ' numeric control for both.
            If PopHost.ToUpper.Contains("IMAP") Then
                ConnectionType = "IMAP"
            End If

            If ConnectionType = "POP" Then


                ' Both protocols log to the same POP_log.txt, and Clear empties it at the start of
                ' each run, so it holds only the latest session.
                With Pop3Client.Log
                    .Enabled = True
                    .Filename = PopLogPath
                    .DisableOnException = True
                    .Clear()
                End With

                Me.Cursor = Cursors.WaitCursor
                Pop3Client.Connect(PopHost, Port, False)
                Pop3Client.Login(UserName, Password)

                ' POP3 messages are addressed by index 1 through this count, which the loop below
                ' relies on.
                InboxMessageCount = Pop3Client.InboxMessageCount

                InboxCountTextBox.Text = InboxMessageCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If InboxMessageCount > 0 Then

                    If InboxMessageCount <= 25 Then
                        HighCount = InboxMessageCount
                    End If

                    For i = 1 To HighCount

                        ' Each header field is fetched with its own DownloadMessageHeader call for
                        ' message i; only From and Subject drive the filters below.
                        msgFromStr = Pop3Client.DownloadMessageHeader(i).From.Email.Trim
                        msgDateStr = Pop3Client.DownloadMessageHeader(i).To.AsString.Trim
                        msgSubjectStr = Pop3Client.DownloadMessageHeader(i).Subject.Trim

                        LogListBox.Items.Add("From: " & msgFromStr)
                        LogListBox.Items.Add("Subject: " & msgSubjectStr)

                        ' The sender must equal AcceptMailFrom exactly, as an ordinary
                        ' case-sensitive comparison, unless the filter is blank. The subject must
                        ' contain the filter text, also case-sensitively, unless blank. A message
                        ' failing either test is deleted, not skipped.
                        If msgFromStr = AcceptMailFrom Or AcceptMailFrom = "" Then
                            If msgSubjectStr.Contains(Subject) Or Subject = "" Then

                                ' msgTemp is typed Object, so MakePlainBodyFromHtmlBody and
                                ' bodyPlainText are resolved at run time. The plain body is built
                                ' from the HTML part before it is read.
                                Dim msgTemp As Object = Pop3Client.DownloadEntireMessage(i)
                                msgTemp.MakePlainBodyFromHtmlBody()
                                MessageBody = msgTemp.bodyPlainText.ToString

                                Try

                                    ' OpenMode.Output truncates the file, so each body replaces
                                    ' the previous one. File number 3 is fixed, and the whole body
                                    ' goes out in one PrintLine.
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)          'open the file
                                    PrintLine(3, MessageBody) 'write line of text
                                    FileClose(3)
                                Catch ex As Exception

                                    ' A failed save ends work on this message with Continue For.
                                    ' It is neither parsed nor deleted, and neither the counters
                                    ' nor the inbox count are updated for it.
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For

                                End Try

                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If

                                    ' All attachments go to the same AttachmentFilePath. A failure
                                    ' here is only logged, and parsing still goes ahead.
                                    If msgTemp.HasAttachments Then
                                        For Each attach As MailBee.Mime.Attachment In msgTemp.attachments
                                            'Save attachments to disk
                                            attach.Save(AttachmentFilePath)
                                        Next
                                    End If

                                Catch ex As Exception

                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)

                                End Try

                                ' ReadIncident runs the whole parse-and-store chain and sets
                                ' IncidentStoreFailed inside it. Only a False result lets the
                                ' message be deleted, but ProcessMessageCount rises either way.
                                ReadIncident()
                                If Not IncidentStoreFailed Then Pop3Client.DeleteMessage(i)
                                ProcessMessageCount = ProcessMessageCount + 1
                                NumberOfProcessedTextBox.Text = ProcessMessageCount.ToString

                                Me.Refresh()
                            Else

                                ' Subject filter failed for an accepted sender, so the message is
                                ' removed and counted in the same box as unknown senders.
                                Pop3Client.DeleteMessage(i)
                                DeleteMessageCount = DeleteMessageCount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeleteMessageCount.ToString
                                Me.Refresh()

                            End If
                        Else

                            ' Sender did not match a non-blank AcceptMailFrom, so the message is
                            ' removed unread.
                            Pop3Client.DeleteMessage(i)
                            DeleteMessageCount = DeleteMessageCount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeleteMessageCount.ToString
                            Me.Refresh()

                        End If

                        ' Shows what is left after this run's handling. For example, 30 in the
                        ' inbox with 4 deleted and 6 processed shows 20.
                        InboxCountTextBox.Text = (InboxMessageCount - DeleteMessageCount - ProcessMessageCount).ToString
                        ' Lets the form repaint between messages; GetMailButton stays disabled
                        ' until the Finally block, so a second click cannot start a parallel run.
                        Application.DoEvents()

                    Next

                    ' A disconnect error at the end of a run is ignored; the Finally block
                    ' disconnects any client that is still connected.
                    Try
                        Pop3Client.Disconnect()
                    Catch

                    End Try

                    ' The incidents list is reloaded only when that form's window handle exists,
                    ' that is, when it has been shown.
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

            Else

                With ImapClient.Log
                    .Enabled = True
                    .Filename = PopLogPath
                    .DisableOnException = True
                    .Clear()
                End With

                Me.Cursor = Cursors.WaitCursor
                ImapClient.Connect(PopHost, Port)
                ImapClient.Login(UserName, Password)
                ' IMAP work happens in the Inbox folder, where messages are addressed by sequence
                ' numbers 1 through MessageCount.
                ImapClient.SelectFolder("Inbox")

                InboxMessageCount = ImapClient.MessageCount

                InboxCountTextBox.Text = InboxMessageCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If InboxMessageCount > 0 Then

                    If InboxMessageCount <= 25 Then
                        HighCount = InboxMessageCount
                    End If

                    ' Headers for 1 through HighCount come in one call; for HighCount 25 the set
                    ' is "1:25". False marks the set as sequence numbers, not UIDs. The returned
                    ' collection is zero-based, hence the i - 1 below.
                    Dim myHeaderCollection As MailBee.Mime.MailMessageCollection = ImapClient.DownloadMessageHeaders("1:" & HighCount.ToString, False)

                    For i = 1 To HighCount

                        msgFromStr = myHeaderCollection(i - 1).From.Email.Trim
                        msgDateStr = myHeaderCollection(i - 1).To.ToString().Trim()
                        msgSubjectStr = myHeaderCollection(i - 1).Subject.ToString().Trim()

                        LogListBox.Items.Add("From: " & msgFromStr)
                        LogListBox.Items.Add("Subject: " & msgSubjectStr)


                        If msgFromStr = AcceptMailFrom Or AcceptMailFrom = "" Then
                            If msgSubjectStr.Contains(Subject) Or Subject = "" Then

                                ' Downloads message i by sequence number, matching the header set
                                ' above.
                                Dim msgTemp As Object = ImapClient.DownloadEntireMessage(CLng(i), False)
                                msgTemp.MakePlainBodyFromHtmlBody()
                                MessageBody = msgTemp.bodyPlainText.ToString

                                Try

                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)          'open the file
                                    PrintLine(3, MessageBody) 'write line of text
                                    FileClose(3)
                                Catch ex As Exception

                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For

                                End Try

                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If

                                    If msgTemp.HasAttachments Then
                                        For Each attach As MailBee.Mime.Attachment In msgTemp.attachments
                                            'Save attachments to disk
                                            attach.Save(AttachmentFilePath)
                                        Next
                                    End If
                                Catch ex As Exception

                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)

                                End Try

                                ReadIncident()
                                ' DeleteMessages takes a message-set string, so CStr(i) marks only
                                ' message i.
                                If Not IncidentStoreFailed Then ImapClient.DeleteMessages(CStr(i))
                                ProcessMessageCount = ProcessMessageCount + 1
                                NumberOfProcessedTextBox.Text = ProcessMessageCount.ToString
                                Me.Refresh()
                            Else

                                ImapClient.DeleteMessages(CStr(i))
                                DeleteMessageCount = DeleteMessageCount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeleteMessageCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            ImapClient.DeleteMessages(CStr(i))
                            DeleteMessageCount = DeleteMessageCount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeleteMessageCount.ToString
                            Me.Refresh()
                        End If

                        InboxCountTextBox.Text = (InboxMessageCount - DeleteMessageCount - ProcessMessageCount).ToString
                        Application.DoEvents()

                    Next

                    Try
                        ' The selected folder is closed before the session is disconnected; errors
                        ' from either call are ignored.
                        ImapClient.Close()
                        ImapClient.Disconnect()
                    Catch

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

            ' Failures from connect, login or the loop land here. Messages handled before the
            ' failure keep their deletions and database rows.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default

        Finally
            ' Runs on every path: the button comes back and any client still connected is
            ' disconnected, with errors from that ignored.
            GetMailButton.Enabled = True
            Try
                If Pop3Client IsNot Nothing AndAlso Pop3Client.IsConnected Then Pop3Client.Disconnect()
                If ImapClient IsNot Nothing AndAlso ImapClient.IsConnected Then ImapClient.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Entry point of the parse chain for one saved message. The flag is cleared first so that a
    ''' failure from the previous message does not keep this one on the server.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False

        Try

            Dim s As String
            RawIncidentListBox.Items.Clear()

            ' Each line of the saved body becomes one list item. ParseIncident and ReadUnitTimes
            ' index RawIncidentListBox from here on, not the file.
            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(MessageFilePath)
            'While there are lines left in the file
            Do While Not reader.EndOfStream()
                'Read a line into a variable
                s = reader.ReadLine()
                'Add the line to my list box
                RawIncidentListBox.Items.Add(s)
            Loop
            reader.Close()
            reader.Dispose()

            ' Parsing starts only after the file has been fully read and the reader closed.
            ParseIncident()

        Catch ex As Exception

            ' A read or parse exception that reaches here shows a box and leaves
            ' IncidentStoreFailed False, so the mail loop still deletes the message.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Each stage resets listCount and scans RawIncidentListBox from the top for its own marker.
    ''' Failures in the close check, creation time or incident number stages exit the method before
    ''' any database step. Failures in the address, description, close or remarks stages are only
    ''' logged, and processing continues.
    ''' </summary>
    Private Sub ParseIncident()

        Dim tempString As String = ""
        Dim location As Integer = 0
        Dim length As Integer = 0

        Dim Max As Integer = RawIncidentListBox.Items.Count
        Dim listCount As Integer = 1

        ' Every incident field is reset so that no value from the previous message reaches this
        ' one's rows.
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
        County = "SAINT LAWRENCE"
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

        'Make sure this is the close

        Try
            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            Do Until tempString.Contains("Unit RunTimes") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            length = tempString.Length

            ' Only a message with a "Unit RunTimes" section is treated as a close report. Others
            ' are counted in the unknown-sender box, with String + 1 adding numerically.
            ' IncidentStoreFailed stays False, so the mail loop deletes them.
            If Not tempString.Contains("Unit RunTimes") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            ' Also reached for an empty message, because Items(0) throws when the list has no
            ' items.
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub

        End Try

        'Incident Create
        Try
            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            tempString = RawIncidentListBox.Items(listCount)

            ' The first line containing "Date/Time:" supplies both the date and the time.
            Do Until tempString.Contains("Date/Time:") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            length = tempString.Length

            If length > 10 Then

                ' LastIndexOf finds the colon before the seconds, and Mid is 1-based, so start
                ' location - 4 is zero-based location - 5. Example: time at indexes 20 to 27 puts
                ' the last colon at 25, so Mid(s, 21, 8) gives HH:MM:SS. The last slash gives
                ' MM/DD/YY the same way.
                If tempString.Contains(":") Then
                    location = tempString.LastIndexOf(":")
                    Dim timeString = Trim(Mid(tempString, location - 4, 8)).Trim
                    If tempString.Contains("/") Then
                        location = tempString.LastIndexOf("/")
                        Dim ReportIncidentDate = Trim(Mid(tempString, location - 4, 8)).Trim & " " & timeString
                        incident_create = Convert.ToDateTime(ReportIncidentDate)
                        ' The close time starts equal to creation; the close stage only ever moves
                        ' it later.
                        incident_close = incident_create

                    End If

                End If


            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub

        End Try

        'Incident Number
        Try

            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            Do Until tempString.Contains("Incident #:") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            length = tempString.Length

            If length > 10 Then
                location = tempString.IndexOf(":")
                ' Example "Incident #: AB1234": the colon is at index 10, so Mid(s, 12, 10) starts
                ' at index 11 and trims to "AB1234", which makes ReportYear "AB". Text past 10
                ' characters after the colon is cut off.
                LocalIncidentNumber = Trim(Mid(tempString, location + 2, 10)).Trim()
                ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim()

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub

        End Try


        'Address

        Try

            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            Do Until tempString.Contains("Address:") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            length = tempString.Length

            ' "Address:" is 8 characters, so Mid from location + 9 (1-based) starts right after
            ' the colon and takes at most 75 characters.
            If length > 10 AndAlso tempString.Contains("Address:") Then
                location = tempString.IndexOf("Address:")
                tempString = Trim(Mid(tempString, location + 9, 75)).Trim

                ' Apartment and lot extraction run only when a semicolon is present.
                ' FindUnitWord's Index is a zero-based position, so UnitValue takes up to 8
                ' characters after the three-letter word. The address is then cut to the text
                ' before the word, so everything after it, including any semicolon part, is
                ' dropped.
                If tempString.Contains(";") Then
                    location = tempString.IndexOf(";")
                    length = tempString.Length

                    If length > 10 Then
                        Dim AptMatch = FindUnitWord(tempString, "APT")
                        If AptMatch.Success Then
                            location = AptMatch.Index
                            UnitValue = Trim(Mid(tempString, location + 4, 8)).Trim
                            UnitPrefix = "APARTMENT"
                            tempString = Trim(Mid(tempString, 1, location)).Trim  'Pull the apartment out of the address line
                        End If

                    End If

                End If

                If tempString.Contains(";") Then
                    location = tempString.IndexOf(";")
                    length = tempString.Length

                    If length > 10 Then
                        Dim LotMatch = FindUnitWord(tempString, "LOT")
                        If LotMatch.Success Then
                            location = LotMatch.Index
                            UnitValue = Trim(Mid(tempString, location + 4, 8)).Trim
                            UnitPrefix = "LOT"
                            tempString = Trim(Mid(tempString, 1, location)).Trim  'Pull the lot out of the address line
                        End If

                    End If

                End If


                ' Site1 gets up to 50 characters after the first semicolon, and the address keeps
                ' the text before it. length here still holds the value from the earlier checks,
                ' not the current text.
                If tempString.Contains(";") Then
                    If length > 10 Then
                        location = tempString.IndexOf(";")
                        Site1 = Trim(Mid(tempString, location + 2, 50)).Trim.ToUpper  'Pull the site name out
                        tempString = Trim(Mid(tempString, 1, location)).Trim  'Pull the site name off of the address line

                    End If
                End If

                ' Strips the dispatch phrase "VICINITY OF" from the site name.
                Site1 = Site1.Replace("VICINITY OF", "")

                ' Example "A ST & B AVE" gives StreetName "A ST" and CrossStreet "B AVE", up to 25
                ' characters, with no number, and marks the location as an intersection.
                If tempString.Contains("&") Then
                    location = tempString.IndexOf("&")
                    StreetName = Trim(Mid(tempString, 1, location)).Trim.ToUpper  'Pull the street name out
                    CrossStreet = Trim(Mid(tempString, location + 2, 25)).Trim.ToUpper  'Pull the cross street out
                    StreetNumber = ""
                    incident_location = "INTERSECTION"

                Else
                    ' Example "123 MAIN ST" gives number "123" and name "MAIN ST". With no space,
                    ' IndexOf returns -1 and Math.Max turns it into 0, so the number is empty and
                    ' the whole text becomes the name.
                    location = tempString.IndexOf(" ")
                    StreetNumber = Trim(Mid(tempString, 1, Math.Max(location, 0))).Trim   'Pull the street number out
                    StreetName = Trim(Mid(tempString, Math.Max(location, 0) + 1, 50)).Trim.ToUpper 'Pull the street out

                    CrossStreet = ""
                    incident_location = "ADDRESS"


                    ' "*#*" matches any digit. A first word with no digit at all puts the whole
                    ' text back as the name; one containing a digit, such as "12A", leaves the
                    ' remainder as the name. The number is cleared either way.
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(tempString, 1, 50)).Trim.ToUpper
                        StreetNumber = ""
                    End If

                End If


                'Fix Prefix and Suffix

                If Mid(StreetName, 1, 2).Contains("N ") Then
                    ' A two-character Contains on a two-character slice is an exact match of the
                    ' first two characters, so "N MAIN ST" gives prefix N and name "MAIN ST". The
                    ' checks run in order, each on the previous result.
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


                ' "NE MAIN" passes the single-letter tests because its first two characters are
                ' "NE", not "N ", so it is caught here.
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

                ' Example "MAIN ST NE": with length 10, characters 8 to 10 are " NE", so the
                ' suffix is NE and the name becomes "MAIN ST". Every test reuses the length taken
                ' before trimming, so after one strip the later tests read past the shorter name
                ' and match nothing.
                length = StreetName.Length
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

                    ' Single-letter suffixes are tested on the last two characters, after the
                    ' two-letter ones.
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

                    'Fix street type

                    length = StreetName.Length   '"3 AVE"
                    ' Finds a space 3, 4 or 5 places from the end. "MAIN ST" gives type ST and
                    ' name MAIN, "OAK AVE" gives AVE and OAK, and "ELM BLVD" gives BLVD and ELM. A
                    ' numeric tail such as "ROUTE 11" is taken as the type but left in the name.
                    If length >= 4 Then
                        If Mid(StreetName, length - 2, 1).Contains(" ") Then    '" "
                            StreetType = Mid(StreetName, length - 1, 2).Trim

                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, length - 3).Trim.ToUpper  'Pull the street out
                            End If

                        ElseIf Mid(StreetName, length - 3, 1).Contains(" ") Then  'DR
                            StreetType = Mid(StreetName, length - 2, 3).Trim

                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, length - 4).Trim.ToUpper  'Pull the street out
                            End If

                        ElseIf length >= 5 AndAlso Mid(StreetName, length - 4, 1).Contains(" ") Then    'AVE
                            StreetType = Mid(StreetName, length - 3, 4).Trim

                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, length - 5).Trim.ToUpper  'Pull the street out
                            End If

                        End If

                    End If

                End If

                ' Clears a numeric type so route numbers are not sent to LookupStreetType.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If


            End If

        Catch ex As Exception
            ' Address errors are only logged; fields set before the failure are kept and
            ' processing continues.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try

        'Description
        Try

            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            ' Description is up to 50 characters after the first colon of the "Nature:" line,
            ' uppercased.
            Do Until tempString.Contains("Nature:") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            length = tempString.Length

            If length > 10 Then
                location = tempString.IndexOf(":")
                Description = Trim(Mid(tempString, location + 2, 50)).ToUpper.Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try

        'Incident Close
        Try

            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            Do Until tempString.Contains("Unit RunTimes") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            ' minCount is the line after the "Unit RunTimes" header; each unit's search starts
            ' there.
            Dim minCount As Integer = listCount
            ' Only units listed in ApparatusTextBox are searched. Entries are split on commas and
            ' blanks dropped, so "E1, E2,,R5" yields E1, E2 and R5 after the Trim below.
            Dim ApparatusArray() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            ' This loop variable shadows the UnitID field, so the field is not changed here.
            For Each UnitID As String In ApparatusArray
                UnitID = UnitID.Trim
                listCount = minCount
                tempString = ""
                length = 0
                location = 0

                Do Until listCount >= Max

                    tempString = RawIncidentListBox.Items(listCount)
                    Try
                        ' Every CMPLT line for the unit after the header is examined, and the
                        ' latest time across all listed units becomes incident_close. A create at
                        ' 13:00 with completions at 13:40 and 14:05 closes at 14:05. A bad line is
                        ' skipped by the inner Catch.
                        If LineStartsWithUnit(tempString, UnitID) And tempString.Contains("CMPLT") Then
                            length = tempString.Length

                            If length > 10 Then

                                If tempString.Contains(":") Then
                                    location = tempString.IndexOf(":")
                                    ' IndexOf finds the first colon, and Mid start location - 1 is
                                    ' zero-based location - 2, the first hour digit of HH:MM:SS.
                                    ' The slash gives MM/DD/YY the same way, so this assumes no
                                    ' earlier colon or slash on the line.
                                    Dim timeString = Trim(Mid(tempString, location - 1, 8)).Trim
                                    If tempString.Contains("/") Then
                                        location = tempString.IndexOf("/")
                                        Dim FieldDate As DateTime = Convert.ToDateTime(Trim(Mid(tempString, location - 1, 8)).Trim & " " & timeString)

                                        If incident_close < FieldDate Then
                                            incident_close = FieldDate
                                        End If

                                    End If

                                End If

                            End If

                        End If
                    Catch

                    End Try

                    listCount = listCount + 1

                Loop
                listCount = listCount + 1

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try


        'Close Remarks 
        Try
            listCount = 0
            tempString = ""
            length = 0
            location = 0

            tempString = RawIncidentListBox.Items(listCount)

            ' Concatenates every raw line, trimmed, each followed by CRLF, into the close report.
            Do Until listCount >= Max

                tempString = RawIncidentListBox.Items(listCount)
                IncidentCloseReport = IncidentCloseReport + Trim(tempString) & vbCrLf
                listCount = listCount + 1

            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try


        ' Order matters: numbering needs ReportYear, the preview shows values after the lookups,
        ' and CheckForDuplicates must set DuplicateIncident before InsertNewIncident reads it.
        GetMaxIncidentNumber()
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' Builds the next incident_internal_id from the customer's existing ids that share ReportYear
    ''' as their first two characters.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()

        Try
            ' Default when no matching row exists: MAX returns NULL, which is not numeric, so the
            ' year prefix plus "00001" is kept.
            Incident_Number = ReportYear & "00001"
            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mainDBConnection.Open()

            Dim mainDB_SQLquery As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @Customers_CustomerID"

            Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
            mainDB_SQLcommand.Parameters.AddWithValue("@ReportYear", ReportYear)
            mainDB_SQLcommand.Parameters.AddWithValue("@Customers_CustomerID", CustomerID)

            If IsNumeric(mainDB_SQLcommand.ExecuteScalar) Then
                ' The MAX value plus one; for example "1200041" becomes "1200042". A value too
                ' large for Integer throws, and the Catch leaves the default in place.
                Dim tempNumber As Integer = mainDB_SQLcommand.ExecuteScalar
                tempNumber = tempNumber + 1
                Incident_Number = tempNumber.ToString
            End If

            mainDBConnection.Close()

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub

    Private Sub LookupMunicipality()

        Try

            ' Only a five-character zip is looked up; otherwise the city lookup is tried. When
            ' several rows match, the last one read wins. Exceptions here are dropped without any
            ' log entry.
            If ZipCode.Length = 5 Then

                Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                mainDBConnection.Open()
                Dim mainDB_SQLquery As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @Customers_CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
                mainDB_SQLcommand.Parameters.AddWithValue("@Customers_CustomerID", CustomerID)
                mainDB_SQLcommand.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim mainDB_SQLReader As MySql.Data.MySqlClient.MySqlDataReader = mainDB_SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)
                If mainDB_SQLReader.HasRows Then
                    'Loop through all of the items
                    While mainDB_SQLReader.Read()
                        State = mainDB_SQLReader("State").ToString
                        Municipality = mainDB_SQLReader("City").ToString.ToUpper
                    End While
                Else

                    ' No row for this zip, so fall back to matching by city name.
                    LookupZipCode()

                End If

                mainDB_SQLReader.Close()
                mainDBConnection.Close()
                mainDB_SQLcommand.Dispose()
                mainDBConnection.Dispose()

            Else

                LookupZipCode()

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub LookupZipCode()

        Try

            ' Needs a city of at least two characters. Lowercasing both sides makes the match
            ' case-insensitive, and the last matching row supplies State and ZipCode.
            If Municipality.Length >= 2 Then

                Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                mainDBConnection.Open()
                Dim mainDB_SQLquery As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @Customers_CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
                mainDB_SQLcommand.Parameters.AddWithValue("@Customers_CustomerID", CustomerID)
                mainDB_SQLcommand.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim mainDB_SQLReader As MySql.Data.MySqlClient.MySqlDataReader = mainDB_SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)

                If mainDB_SQLReader.HasRows Then
                    'Loop through all of the items
                    While mainDB_SQLReader.Read()
                        State = mainDB_SQLReader("State").ToString
                        ZipCode = mainDB_SQLReader("ZipCode").ToString
                    End While
                End If
                mainDB_SQLReader.Close()
                mainDBConnection.Close()
                mainDB_SQLcommand.Dispose()
                mainDBConnection.Dispose()

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub

    Private Sub LookupStreetType()

        Try

            ' Matches either the abbreviation or the full name, both uppercased, and replaces
            ' StreetType with the long form from StreetTypeList. No match clears it, and types
            ' shorter than two characters are left as they are.
            If StreetType.Length >= 2 Then

                Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                mainDBConnection.Open()
                Dim mainDB_SQLquery As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
                mainDB_SQLcommand.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim mainDB_SQLReader As MySql.Data.MySqlClient.MySqlDataReader = mainDB_SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)

                If mainDB_SQLReader.HasRows Then
                    'Loop through all of the items
                    While mainDB_SQLReader.Read()
                        StreetType = mainDB_SQLReader("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                mainDB_SQLReader.Close()
                mainDBConnection.Close()
                mainDB_SQLcommand.Dispose()
                mainDBConnection.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Any existing row for this customer with the same LocalIncidentNumber counts as a duplicate.
    ''' </summary>
    Private Sub CheckForDuplicates()

        Try

            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mainDBConnection.Open()

            Dim mainDB_SQLquery As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @Customers_CustomerID"

            Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
            mainDB_SQLcommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            mainDB_SQLcommand.Parameters.AddWithValue("@Customers_CustomerID", CustomerID)
            Dim mainDB_SQLreader As MySql.Data.MySqlClient.MySqlDataReader = mainDB_SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mainDB_SQLreader.HasRows Then

                DuplicateIncident = True

            Else

                DuplicateIncident = False

            End If

            mainDBConnection.Close()
            mainDB_SQLcommand.Dispose()
            mainDBConnection.Dispose()

        Catch ex As Exception
            ' On a database error both flags are set, so nothing is inserted and the message stays
            ' on the server for another attempt.
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the on-screen preview of the parsed values; errors here are ignored.
    ''' </summary>
    Private Sub PopulateIncidentListBox()

        Try

            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            ' Concatenating a DateTime uses the current culture's format.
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

    Private Sub InsertNewIncident()

        Try

            ' Exits without setting IncidentStoreFailed, so the mail loop deletes a message whose
            ' incident is already stored.
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If


            'Insert Incident data into the database
            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            Dim mainDB_SQLquery As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
            mainDB_SQLcommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarString).Value = CustomerID
            mainDB_SQLcommand.Parameters.Add("@incident_internal_id", MySqlDbType.VarString).Value = Incident_Number
            mainDB_SQLcommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarString).Value = LocalIncidentNumber
            mainDB_SQLcommand.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            mainDB_SQLcommand.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            mainDB_SQLcommand.Parameters.Add("@Nature", MySqlDbType.VarString).Value = Description
            ' Marks the row as coming from the dispatch import.
            mainDB_SQLcommand.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            mainDB_SQLcommand.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarString).Value = IncidentCloseReport
            mainDB_SQLcommand.Parameters.Add("@incident_point", MySqlDbType.VarString).Value = GpsPoint

            'Open the database and write the data
            mainDBConnection.Open()
            ' The inner Finally closes the connection even if the insert throws; the exception
            ' still reaches the outer Catch, which keeps the message on the server.
            Try
                mainDB_SQLcommand.ExecuteNonQuery()
            Finally
                mainDBConnection.Close()
            End Try

            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' Runs only after a successful insert; it fetches the new row's id and drives the
            ' location and unit inserts.
            GetIncidentID()

        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Reads back IncidentID by customer and local number; with several matches the last one read
    ''' wins, and with none myIncidentID stays empty.
    ''' </summary>
    Private Sub GetIncidentID()

        Try
            myIncidentID = String.Empty
            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mainDBConnection.Open()
            Dim mainDB_SQLquery As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @Customers_CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)
            mainDB_SQLcommand.Parameters.AddWithValue("@Customers_CustomerID", CustomerID)
            mainDB_SQLcommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim mainDB_SQLReader As MySql.Data.MySqlClient.MySqlDataReader = mainDB_SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)
            If mainDB_SQLReader.HasRows Then
                'Loop through all of the items
                While mainDB_SQLReader.Read()
                    myIncidentID = mainDB_SQLReader("IncidentID").ToString
                End While
            End If
            mainDB_SQLReader.Close()
            mainDBConnection.Close()
            mainDB_SQLcommand.Dispose()
            mainDBConnection.Dispose()

            ' Failures inside these two calls are logged there and do not set IncidentStoreFailed,
            ' so the message is still deleted.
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

            ' A blank street number is bound as Nothing rather than an empty string.
            If StreetNumber = "" Then
                StreetNumber = Nothing
            End If

            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim mainDB_SQLquery As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)

            mainDB_SQLcommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarString).Value = CustomerID
            mainDB_SQLcommand.Parameters.Add("@Incident_incidentID", MySqlDbType.VarString).Value = myIncidentID
            mainDB_SQLcommand.Parameters.Add("@StreetNumber", MySqlDbType.VarString).Value = StreetNumber
            mainDB_SQLcommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarString).Value = StreetPrefix
            mainDB_SQLcommand.Parameters.Add("@StreetName", MySqlDbType.VarString).Value = StreetName
            mainDB_SQLcommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarString).Value = StreetSuffix
            mainDB_SQLcommand.Parameters.Add("@StreetType", MySqlDbType.VarString).Value = StreetType
            mainDB_SQLcommand.Parameters.Add("@Municipality", MySqlDbType.VarString).Value = Municipality
            mainDB_SQLcommand.Parameters.Add("@State", MySqlDbType.VarString).Value = State
            mainDB_SQLcommand.Parameters.Add("@ZipCode", MySqlDbType.VarString).Value = ZipCode
            mainDB_SQLcommand.Parameters.Add("@County", MySqlDbType.VarString).Value = County
            mainDB_SQLcommand.Parameters.Add("@Country", MySqlDbType.VarString).Value = Country
            mainDB_SQLcommand.Parameters.Add("@place", MySqlDbType.VarString).Value = PlaceType
            mainDB_SQLcommand.Parameters.Add("@Site", MySqlDbType.VarString).Value = Site1
            mainDB_SQLcommand.Parameters.Add("@Subsite", MySqlDbType.VarString).Value = Subsite1
            mainDB_SQLcommand.Parameters.Add("@UnitType", MySqlDbType.VarString).Value = UnitPrefix
            mainDB_SQLcommand.Parameters.Add("@UnitValue", MySqlDbType.VarString).Value = UnitValue
            mainDB_SQLcommand.Parameters.Add("@DirOfTravel", MySqlDbType.VarString).Value = DirOfTravel
            mainDB_SQLcommand.Parameters.Add("@DistanceMarker", MySqlDbType.VarString).Value = DistanceMarker
            ' incident_location, either "ADDRESS" or "INTERSECTION", is stored in
            ' nl_additional_info.
            mainDB_SQLcommand.Parameters.Add("@Location", MySqlDbType.VarString).Value = incident_location
            mainDB_SQLcommand.Parameters.Add("@StructureName", MySqlDbType.VarString).Value = StructureName
            mainDB_SQLcommand.Parameters.Add("@CrossStreet", MySqlDbType.VarString).Value = CrossStreet

            'Open the database and write the data
            mainDBConnection.Open()
            Try
                mainDB_SQLcommand.ExecuteNonQuery()
            Finally
                mainDBConnection.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Writes one response row per listed apparatus, taking the first matching line for each
    ''' status. These values come from RawIncidentListBox, which still holds the current message.
    ''' </summary>
    Private Sub ReadUnitTimes()

        Try

            Dim tempString As String = ""
            Dim location As Integer = 0

            Dim Max As Integer = RawIncidentListBox.Items.Count
            Dim listCount As Integer = 1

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

            listCount = 0
            tempString = ""
            location = 0

            tempString = RawIncidentListBox.Items(listCount)
            Do Until tempString.Contains("Unit RunTimes") Or listCount >= Max - 1
                tempString = RawIncidentListBox.Items(listCount)
                listCount = listCount + 1
            Loop

            ' Each status scan for each unit restarts at the line after the "Unit RunTimes"
            ' header.
            Dim minCount As Integer = listCount
            Dim ApparatusArray() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each UnitID As String In ApparatusArray
                UnitID = UnitID.Trim

                ' Copies the loop value into the field because InsertUnitResponceTimes reads
                ' Me.UnitID.
                Me.UnitID = UnitID
                ' Dispatch starts from StationDispatch, and a DISP line for the unit replaces it.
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

                '-----------------------------------------

                'Unit Dispatch

                listCount = minCount
                UnitEnroute = Nothing

                ' The first line for this unit containing DISP wins, because Exit Do stops the
                ' scan. The time and date are cut out as in the close stage.
                Do Until listCount >= Max

                    tempString = RawIncidentListBox.Items(listCount)
                    Try
                        If LineStartsWithUnit(tempString, UnitID) And tempString.Contains("DISP") Then

                            If tempString.Contains(":") Then
                                location = tempString.IndexOf(":")
                                Dim timeString = Trim(Mid(tempString, location - 1, 8)).Trim()
                                If tempString.Contains("/") Then
                                    location = tempString.IndexOf("/")
                                    Dim FieldDate As DateTime = Convert.ToDateTime(Trim(Mid(tempString, location - 1, 8)).Trim & " " & timeString)
                                    UnitDispatch = FieldDate
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try

                    listCount = listCount + 1

                Loop

                'Enroute
                listCount = minCount
                UnitEnroute = Nothing

                Do Until listCount >= Max

                    tempString = RawIncidentListBox.Items(listCount)
                    Try
                        If LineStartsWithUnit(tempString, UnitID) And tempString.Contains("ENRT") Then

                            If tempString.Contains(":") Then
                                location = tempString.IndexOf(":")
                                Dim timeString = Trim(Mid(tempString, location - 1, 8)).Trim()
                                If tempString.Contains("/") Then
                                    location = tempString.IndexOf("/")
                                    Dim FieldDate As DateTime = Convert.ToDateTime(Trim(Mid(tempString, location - 1, 8)).Trim & " " & timeString)
                                    UnitEnroute = FieldDate
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try

                    listCount = listCount + 1

                Loop


                'Onscene
                listCount = minCount
                UnitOnscene = Nothing

                Do Until listCount >= Max

                    tempString = RawIncidentListBox.Items(listCount)
                    Try
                        ' Either ARRVD or ONSCN counts as the on-scene time.
                        If LineStartsWithUnit(tempString, UnitID) And (tempString.Contains("ARRVD") Or tempString.Contains("ONSCN")) Then

                            If tempString.Contains(":") Then
                                location = tempString.IndexOf(":")
                                Dim timeString = Trim(Mid(tempString, location - 1, 8)).Trim
                                If tempString.Contains("/") Then
                                    location = tempString.IndexOf("/")
                                    Dim FieldDate As DateTime = Convert.ToDateTime(Trim(Mid(tempString, location - 1, 8)).Trim & " " & timeString)
                                    UnitOnscene = FieldDate
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try

                    listCount = listCount + 1

                Loop


                'Clear scene
                listCount = minCount
                UnitClear = Nothing

                Do Until listCount >= Max

                    tempString = RawIncidentListBox.Items(listCount)
                    Try
                        ' Takes the unit's first CMPLT line as its clear time, while the incident
                        ' close stage keeps the latest.
                        If LineStartsWithUnit(tempString, UnitID) And tempString.Contains("CMPLT") Then

                            If tempString.Contains(":") Then
                                location = tempString.IndexOf(":")
                                Dim timeString = Trim(Mid(tempString, location - 1, 8)).Trim
                                If tempString.Contains("/") Then
                                    location = tempString.IndexOf("/")
                                    Dim FieldDate As DateTime = Convert.ToDateTime(Trim(Mid(tempString, location - 1, 8)).Trim & " " & timeString)
                                    UnitClear = FieldDate
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch

                    End Try

                    listCount = listCount + 1

                Loop

                ' A row is written only if at least one of the four times differs from
                ' DateTime.MinValue; a unit with none found gets no row.
                If Not UnitDispatch = Nothing Or Not UnitEnroute = Nothing Or Not UnitOnscene = Nothing Or Not UnitClear = Nothing Then
                    InsertUnitResponceTimes()
                End If

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub InsertUnitResponceTimes()

        Try
            ' Unset times are bound from this Object Nothing instead of the DateTime, so
            ' DateTime.MinValue is not sent.
            Dim TempDate As Object = Nothing

            Dim mainDBConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            If mainDBConnection.State = ConnectionState.Open Then mainDBConnection.Close()

            Dim mainDB_SQLquery As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim mainDB_SQLcommand As New MySql.Data.MySqlClient.MySqlCommand(mainDB_SQLquery, mainDBConnection)

            mainDB_SQLcommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarString).Value = CustomerID
            mainDB_SQLcommand.Parameters.Add("@Incident_incidentID", MySqlDbType.VarString).Value = myIncidentID
            mainDB_SQLcommand.Parameters.Add("@UnitID", MySqlDbType.VarString).Value = UnitID
            mainDB_SQLcommand.Parameters.Add("@UnitNerisID", MySqlDbType.VarString).Value = UnitNerisID
            mainDB_SQLcommand.Parameters.Add("@ResponseMode", MySqlDbType.VarString).Value = ResponseMode
            mainDB_SQLcommand.Parameters.Add("@UnitTransportMode", MySqlDbType.VarString).Value = UnitTransportMode
            mainDB_SQLcommand.Parameters.Add("@hospital_destination", MySqlDbType.VarString).Value = hospital_destination

            If UnitDispatch = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                mainDB_SQLcommand.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = TempDate
            Else
                mainDB_SQLcommand.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            ' Turnout is enroute minus dispatch; for example, 13:00:00 to 13:02:30 gives 00:02:30.
            ' IsDate on a DateTime returns True, so the Nothing checks decide, and a missing time
            ' leaves the value Nothing.
            Dim EnrouteTimespan As Object
            Try
                If Not UnitDispatch = Nothing And Not UnitEnroute = Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    EnrouteTimespan = Nothing
                End If
            Catch
                EnrouteTimespan = Nothing
            End Try
            mainDB_SQLcommand.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan

            ' Travel is on-scene minus enroute; for example, 13:02:30 to 13:11:00 gives 00:08:30.
            Dim ArrivedTimespan As Object
            Try
                If Not UnitEnroute = Nothing And Not UnitOnscene = Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If
            Catch
                ArrivedTimespan = Nothing
            End Try
            mainDB_SQLcommand.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            'Open the database and write the data
            mainDBConnection.Open()
            Try
                mainDB_SQLcommand.ExecuteNonQuery()
            Finally
                mainDBConnection.Close()
            End Try

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try


    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit any pending edit before UpdateAll writes the FireStation
    ''' changes; Beep signals success.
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
    ''' Applies the same Admin toggle as MainForm_Load.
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
    ''' Reprocesses the saved MessageFilePath without any mail access, so nothing is deleted from a
    ''' mailbox; errors are ignored.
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
    ''' Handles FormClosing and reloads frmNERIS_Incidents if its window exists.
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
    ''' Disposes the form once it has closed, so a new instance captures the frmLogin values again.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed

        Me.Dispose()

    End Sub

End Class
