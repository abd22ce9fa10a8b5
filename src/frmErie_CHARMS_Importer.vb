' Imports dispatch e-mails into the MySQL incident tables. GetMailButton_Click pulls up to 25
' messages over POP3 or IMAP and filters them by sender and subject. It writes each accepted body
' to a text file and calls ReadIncident, which loads the file's lines into RawIncidentListBox and
' hands them to ParseIncident. ParseIncident scans those lines for marker text, fills the
' form-level fields, and then runs number allocation, lookups, display, the duplicate check and
' the incident insert in that order. A successful insert chains to GetIncidentID, which adds the
' location row and the per-unit time rows, while IncidentStoreFailed tells the mail loop whether
' to delete the message.
Imports MySql.Data.MySqlClient

Public Class frmErie_CHARMS_Importer
    ''' <summary>
    ''' These four values are copied from frmLogin when this form instance is created, so a later
    ''' change of customer, connection string, user or department on frmLogin is not seen until a
    ''' new instance is made. CustomerID scopes every insert in this class and every query except
    ''' the street-type lookup.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' The plain-text body of each accepted message is written to MessageFilePath and read back by
    ''' ReadIncident. Attachments go to AttachmentFilePath, so both files only ever describe the
    ''' most recent message.
    ''' </summary>
    Dim MessageFilePath As String = (ApplicationPath & "\Data\Incident_Message.txt")
    Dim AttachmentFilePath As String = (ApplicationPath & "\Data\Incident_Attachment.txt")
    Dim NERISFilePath As String = (ApplicationPath & "\NERIS")

    ''' <summary>
    ''' Per-incident state shared by the parse, lookup and insert methods, which read and write
    ''' these fields in place instead of passing arguments. ParseIncident resets them at the start
    ''' of each message, so the methods must run in the order it calls them.
    ''' </summary>
    Dim ReportYear As String = String.Empty
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' #12:00:00 AM# is the DateTime default and serves throughout as the not-found marker. The
    ''' unit insert passes Nothing in place of any unit time that still holds it.
    ''' </summary>
    Dim incident_create As DateTime = #12:00:00 AM#
    Dim incident_clear As DateTime = #12:00:00 AM#
    Dim myIncidentID As String = String.Empty
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' ReadIncident sets this to False, and it becomes True only when the duplicate check or the
    ''' incident insert throws. GetMailButton_Click reads it right after ReadIncident returns and
    ''' keeps the message in the mailbox when it is True, so the same mail is processed again on the
    ''' next import.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' Time parsed from the Dispatched: line. ReadUnitTimes gives it to every unit as its dispatch
    ''' time, and it also serves as the incident clear time when no BIS line is parsed.
    ''' </summary>
    Dim StationDispatch As DateTime = #12:00:00 AM#

    ''' <summary>
    ''' Address parts filled by the address section of ParseIncident. incident_location becomes
    ''' ADDRESS or INTERSECTION and is stored in the location row's nl_additional_info column.
    ''' Municipality, State and ZipCode may be replaced afterwards by the City_ZipCodeList lookups.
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
    Dim IncidentCloseReport As String = String.Empty
    Dim GpsPoint As String = String.Empty

    Dim CommandEstablished As DateTime = #12:00:00 AM#
    Dim CompletedSizeup As DateTime = #12:00:00 AM#
    Dim ExtricationComplete As DateTime = #12:00:00 AM#
    Dim SuppressionComplete As DateTime = #12:00:00 AM#
    Dim WaterOnFire As DateTime = #12:00:00 AM#
    Dim PriSearchBegin As DateTime = #12:00:00 AM#
    Dim PriSearchCompleted As DateTime = #12:00:00 AM#
    Dim FireUnderControl As DateTime = #12:00:00 AM#
    Dim FireKnockedDown As DateTime = #12:00:00 AM#

    ''' <summary>
    ''' Per-unit values. ReadUnitTimes resets them for each apparatus code and
    ''' InsertUnitResponceTimes reads them, so one set of fields is reused for each unit in turn.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty

    Dim UnitDispatch As DateTime = #12:00:00 AM#
    Dim UnitEnroute As DateTime = #12:00:00 AM#
    Dim UnitOnscene As DateTime = #12:00:00 AM#
    Dim UnitClear As DateTime = #12:00:00 AM#
    Dim UnitStaging As DateTime = #12:00:00 AM#
    Dim UnitCanceled As DateTime = #12:00:00 AM#
    Dim at_patient As DateTime = #12:00:00 AM#
    Dim enroute_to_hospital As DateTime = #12:00:00 AM#
    Dim arrived_at_hospital As DateTime = #12:00:00 AM#
    Dim transfer_to_agency As DateTime = #12:00:00 AM#
    Dim transfer_to_facility As DateTime = #12:00:00 AM#
    Dim hospital_cleared As DateTime = #12:00:00 AM#
    Dim hospital_destination As String = String.Empty

    ''' <summary>
    ''' The FireStation table is filled for the current customer before SubjectLineFilterTextBox is
    ''' read, so the Admin check sees the text the form holds after that fill. The mail library
    ''' license is set here, before any Pop3 or Imap object is built. TestDatabaseConnection runs
    ''' last and leaves GetMailButton disabled if the database cannot be opened.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.Global.LicenseKey = ("YOUR-MAILBEE-LICENSE-KEY")
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' The text Admin in the subject filter swaps the mail button for ParseIncidentButton,
            ' which reprocesses the saved message file without touching the mailbox.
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
    ''' Opens and closes one connection purely as a probe. GetMailButton is disabled first and
    ''' re-enabled only after the open succeeds, so when the database is unreachable importing stays
    ''' unavailable for this form instance.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConnection.Open()
            mySqlConnection.Close()
            mySqlConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            ' Refresh repaints at once so the connection result is visible while the form is still
            ' loading.
            Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Downloads up to 25 messages, then parses and stores the ones that pass the sender and
    ''' subject filters. Every message it looks at is deleted, unless its body could not be saved
    ''' or its duplicate check or insert failed.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        ' Both clients are declared outside the Try so the Finally block can disconnect whichever
        ' one is still connected after an exception.
        Dim Pop3 As MailBee.Pop3Mail.Pop3 = Nothing
        Dim Imap As MailBee.ImapMail.Imap = Nothing
        Try
            ' With no network the method returns before the cursor, the button or the lists are
            ' touched, and the Finally block still re-enables GetMailButton.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' NumberOfProcessedTextBox counts messages handed to ReadIncident, whether or not
            ' their incident was stored. UnknowSenderCountTextBox counts every message deleted for
            ' a wrong sender or a wrong subject.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            LogListBox.Items.Add("Import Started")
            Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()
            Pop3 = New MailBee.Pop3Mail.Pop3
            Imap = New MailBee.ImapMail.Imap
            Dim TotalMessageCount As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim Pop3Username As String = UserNameTextBox.Text
            Dim Pop3Password As String = PasswordTextBox.Text
            Dim AcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectLineFilterTextBox.Text
            Dim PortNumber As Integer = CInt(popPortNumber.Value)
            Dim From As String = String.Empty
            Dim [To] As String = String.Empty
            Dim Subject As String = String.Empty
            Dim NewMailCount As Integer = 0
            Dim DeleteMailCount As Integer = 0
            ' At most 25 messages are handled per click. The branches below lower this limit to
            ' the inbox count when that count is 25 or less: 40 messages give 25, and 7 give 7.
            ' The remaining messages wait for a later click.
            Dim MessageDownloadLimit As Integer = 25
            Dim POP3LogFilePath As String = ApplicationPath & "\Data\POP_log.txt"
            Dim ConnectionType As String = "POP"

            ' The protocol is chosen from the host text alone. A host name containing IMAP in any
            ' letter case uses the IMAP branch, and everything else uses POP3. Both branches share
            ' the port box and the credentials, and the IMAP branch also logs to POP_log.txt.
            If PopHost.ToUpper.Contains("IMAP") Then
                ConnectionType = "IMAP"
            End If
            If ConnectionType = "POP" Then
                ' Session traffic is logged to POP_log.txt, which is cleared at the start of each
                ' import.
                Pop3.Log.Enabled = True
                Pop3.Log.Filename = POP3LogFilePath
                Pop3.Log.DisableOnException = True
                Pop3.Log.Clear()
                Cursor = Cursors.WaitCursor

                Pop3.Connect(PopHost, PortNumber, False)
                Pop3.Login(Pop3Username, Pop3Password, MailBee.AuthenticationMethods.Auto)
                TotalMessageCount = Pop3.InboxMessageCount
                InboxCountTextBox.Text = TotalMessageCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()
                ' An empty mailbox skips both the loop and the explicit disconnect, and the
                ' Finally block then closes the connection.
                If TotalMessageCount > 0 Then
                    If TotalMessageCount <= 25 Then
                        MessageDownloadLimit = TotalMessageCount
                    End If
                    ' POP3 message numbers stay fixed for the whole session, because DELE only
                    ' marks a message and the server removes marked messages when the session is
                    ' closed normally. Deleting message M therefore does not shift the numbers of
                    ' later messages, and the loop can keep counting up.
                    For M As Integer = 1 To MessageDownloadLimit
                        From = Pop3.DownloadMessageHeader(M).From.Email.Trim
                        [To] = Pop3.DownloadMessageHeader(M).To.AsString.Trim
                        Subject = Pop3.DownloadMessageHeader(M).Subject.Trim
                        LogListBox.Items.Add("From: " & From)
                        LogListBox.Items.Add("Subject: " & Subject)
                        ' An empty AcceptEmailFrom accepts every sender; otherwise the trimmed
                        ' sender address must equal it exactly. The subject test is a substring
                        ' match, and an empty filter accepts every subject. A message that fails
                        ' either test is deleted at once.
                        If From = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If Subject.Contains(SubjectFilter) = True Or SubjectFilter = "" Then
                                ' The message is late-bound through Object, so its members are
                                ' resolved only at run time. The plain body is built from the HTML
                                ' part first, so that HTML-only mails still yield text lines for
                                ' the parser.
                                Dim objMail As Object = Pop3.DownloadEntireMessage(M)
                                objMail.MakePlainBodyFromHtmlBody()
                                Dim EmailBodyText As String = objMail.bodyPlainText.ToString
                                Try
                                    ' File number 3 opened in Output mode truncates the file, so
                                    ' the body file holds only the current message when
                                    ' ReadIncident opens it. If saving throws, Continue For skips
                                    ' the parse and the delete. The message then stays in the
                                    ' mailbox and is left out of both counters.
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, EmailBodyText)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    If objMail.HasAttachments Then
                                        ' Every attachment is saved to the same path with
                                        ' overwrite set, so after a message with several
                                        ' attachments the file holds only the last one. Attachment
                                        ' errors are only logged, and the incident is still read
                                        ' from the body.
                                        For Each attach As MailBee.Mime.Attachment In objMail.attachments
                                            attach.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ' The message is deleted after ReadIncident whether the incident
                                ' was stored, skipped as a duplicate or failed to parse, but not
                                ' when its duplicate check or insert failed.
                                ReadIncident()
                                If Not IncidentStoreFailed Then Pop3.DeleteMessage(M)
                                NewMailCount += 1
                                NumberOfProcessedTextBox.Text = NewMailCount.ToString
                                Refresh()
                            Else
                                'Incorrect Subject
                                Pop3.DeleteMessage(M)
                                DeleteMailCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeleteMailCount.ToString
                                Refresh()
                            End If
                        Else
                            ' Mail from any other sender is deleted after only its header has been
                            ' read.
                            Pop3.DeleteMessage(M)
                            DeleteMailCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeleteMailCount.ToString
                            Refresh()
                        End If
                        ' Shows the messages not yet accounted for. Example: 30 messages in the
                        ' inbox, 20 handed to ReadIncident and 5 deleted by the filters give 30 -
                        ' 5 - 20 = 5. A message kept because storing failed still counts in
                        ' NewMailCount, so it is not included in this figure.
                        InboxCountTextBox.Text = (TotalMessageCount - DeleteMailCount - NewMailCount).ToString
                        ' DoEvents lets the log and the counters repaint between messages.
                        ' GetMailButton stays disabled during the loop, so a second click cannot
                        ' start another import.
                        Application.DoEvents()
                    Next
                    Try
                        Pop3.Disconnect()
                    Catch
                    End Try
                    ' The incident list is reloaded only if its window handle already exists, so a
                    ' list form that was never opened is not created here.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If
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
                ' Mirrors the POP3 branch step for step. Only the connection, the folder selection
                ' and the header retrieval differ.
                Imap.Log.Enabled = True
                Imap.Log.Filename = POP3LogFilePath
                Imap.Log.DisableOnException = True
                Imap.Log.Clear()
                Cursor = Cursors.WaitCursor

                Imap.Connect(PopHost, PortNumber)
                Imap.Login(Pop3Username, Pop3Password, MailBee.AuthenticationMethods.Auto)
                Imap.SelectFolder("Inbox")
                TotalMessageCount = Imap.MessageCount
                InboxCountTextBox.Text = TotalMessageCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Refresh()
                If TotalMessageCount > 0 Then
                    If TotalMessageCount <= 25 Then
                        MessageDownloadLimit = TotalMessageCount
                    End If
                    ' All headers from message 1 up to the limit are fetched in one request. The
                    ' collection is zero-based, so item M - 1 belongs to message M. The False
                    ' argument, here and in DownloadEntireMessage and DeleteMessages, makes M a
                    ' sequence number rather than a UID.
                    Dim ImapHeaders As MailBee.Mime.MailMessageCollection = Imap.DownloadMessageHeaders("1:" & MessageDownloadLimit.ToString, False)
                    For M As Integer = 1 To MessageDownloadLimit
                        From = ImapHeaders.Item(M - 1).From.Email.Trim
                        [To] = ImapHeaders.Item(M - 1).To.ToString.Trim
                        Subject = ImapHeaders.Item(M - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & From)
                        LogListBox.Items.Add("Subject: " & Subject)
                        If From = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If Subject.Contains(SubjectFilter) = True Or SubjectFilter = "" Then
                                Dim objMail As Object = Imap.DownloadEntireMessage(M, False)
                                objMail.MakePlainBodyFromHtmlBody()
                                Dim EmailBodyText As String = objMail.bodyPlainText.ToString
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, EmailBodyText)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    If objMail.HasAttachments Then
                                        For Each attach As MailBee.Mime.Attachment In objMail.attachments
                                            attach.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ReadIncident()
                                If Not IncidentStoreFailed Then Imap.DeleteMessages(M, False)
                                NewMailCount += 1
                                NumberOfProcessedTextBox.Text = NewMailCount.ToString
                                Refresh()
                            Else
                                'Incorrect Subject
                                Imap.DeleteMessages(M, False)
                                DeleteMailCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeleteMailCount.ToString
                                Refresh()
                            End If
                        Else
                            Imap.DeleteMessages(M, False)
                            DeleteMailCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeleteMailCount.ToString
                            Refresh()
                        End If
                        InboxCountTextBox.Text = (TotalMessageCount - DeleteMailCount - NewMailCount).ToString
                        Application.DoEvents()
                    Next
                    Try
                        ' Closing the selected folder before disconnecting lets the server expunge
                        ' the messages marked deleted in the loop, as the IMAP CLOSE command does.
                        Imap.Close()
                        Imap.Disconnect()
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
                    LogListBox.Items.Add("Mailbox is empty")
                    Refresh()
                    Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            ' Any exception from connecting, logging in or the message loop ends the import at
            ' that point. The Finally block still re-enables the button and disconnects.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                If Pop3 IsNot Nothing AndAlso Pop3.IsConnected Then Pop3.Disconnect()
                If Imap IsNot Nothing AndAlso Imap.IsConnected Then Imap.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Clears IncidentStoreFailed before anything else, so the flag the caller checks reflects only
    ''' this message. If reading or parsing throws here, a message box blocks until it is dismissed,
    ''' and the flag stays False.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim myStreamReader2 As New System.IO.StreamReader(MessageFilePath)
            While myStreamReader2.EndOfStream = False
                Dim myTestLine As String = myStreamReader2.ReadLine()
                ' Lines of four characters or fewer are dropped, so every index used in
                ' ParseIncident and ReadUnitTimes refers to this filtered list. Example: a bare
                ' "Apt:" (four characters) is dropped, while "Apt: 5" (six) is kept.
                If myTestLine.Length > 4 Then
                    RawIncidentListBox.Items.Add(myTestLine)
                End If
            End While
            myStreamReader2.Close()
            myStreamReader2.Dispose()
            ParseIncident()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Each section below restarts from the first line and walks down until a line holds its marker
    ''' text, then cuts out fields by position. Positions come from IndexOf, which is 0-based, and
    ''' are passed to Mid, which is 1-based. A failure in most sections is only logged and leaves
    ''' that field at its reset value. The report-type and local-number sections exit instead, and
    ''' then nothing is stored.
    ''' </summary>
    Private Sub ParseIncident()
        Dim tmpString As String = ""
        Dim tmpIndex As Integer = 0
        Dim tmpIndex2 As Integer = 0
        Dim tmpLength As Integer = 0
        Dim RawListCount As Integer = RawIncidentListBox.Items.Count
        Dim tmpX As Integer = 1

        ' Every incident field is reset here rather than in ReadIncident. This keeps values from
        ' the previous message out of this one even when a section below cannot find its marker.
        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = #12:00:00 AM#
        incident_clear = #12:00:00 AM#
        myIncidentID = String.Empty
        DuplicateIncident = False
        StationDispatch = #12:00:00 AM#
        ReportYear = String.Empty

        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country start from fixed defaults for each message. Nothing in the parser
        ' overwrites them, so the location row gets these values every time.
        County = "ERIE"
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

        Try 'Get Report Type
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Complaint") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            ' A message without Complaint text is treated as not being a close report. It is
            ' logged, and the method returns before any database work. IncidentStoreFailed stays
            ' False, so the caller still deletes the message.
            If tmpString.Contains("Complaint") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                Cursor = Cursors.Default
                Exit Sub

            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            LogListBox.Items.Add("ERROR READING INCIDENT REPORT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try 'get Local Incident Number
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Complaint #") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            If tmpString.Contains("Complaint #") Then
                tmpLength = tmpString.Length
                If tmpLength > 10 Then
                    tmpIndex = tmpString.IndexOf("Complaint #")
                    ' "Complaint #" is 11 characters, so 1-based position tmpIndex + 12 is the
                    ' first character after the #. Up to 10 characters are taken and trimmed.
                    ' Example: "Complaint #2400012345 FIRE" gives LocalIncidentNumber 2400012345,
                    ' and its first two characters, 24, become ReportYear, which
                    ' GetMaxIncidentNumber uses as the prefix of the internal number.
                    LocalIncidentNumber = Trim(Mid(tmpString, tmpIndex + 12, 10)).Trim
                    ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try 'get CREATE DATE & Time
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Entered:") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            If tmpString.Contains("Entered:") Then
                ' The matching line is joined with the following line, because the timestamp can
                ' continue onto it. Dashes become spaces, and up to 35 characters after "Entered:"
                ' are kept.
                tmpString = RawIncidentListBox.Items.Item(tmpX - 1).trim & " " & RawIncidentListBox.Items.Item(tmpX).trim
                tmpString = tmpString.Replace("-", " ")
                tmpIndex = tmpString.IndexOf("Entered:")
                tmpString = Trim(Mid(tmpString, tmpIndex + 9, 35)).Trim
                If tmpString.Contains(":") Then
                    tmpIndex = tmpString.IndexOf(":")
                    ' Both cuts look back from a separator: the time starts two characters before
                    ' the first colon and runs nine characters, and the date starts two characters
                    ' before the first slash and runs twelve. For "hh:mm:ss mm/dd/yyyy" they give
                    ' "hh:mm:ss " and " mm/dd/yyyy", which are trimmed and rejoined as date then
                    ' time. Each separator needs at least two characters before it, or Mid throws
                    ' and the catch logs it.
                    Dim tmpTime As String = Trim(Mid(tmpString, tmpIndex - 1, 9)).Trim
                    If tmpString.Contains("/") Then
                        tmpIndex = tmpString.IndexOf("/")
                        Dim tmpDate As String = Trim(Mid(tmpString, tmpIndex - 2, 12)).Trim & " " & tmpTime
                        incident_create = Convert.ToDateTime(tmpDate)
                        ' The clear time starts out equal to the entered time. The Dispatched and
                        ' BIS sections below overwrite it when they parse, so the final value is
                        ' the BIS time, else the dispatch time, else the entered time.
                        incident_clear = incident_create
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try 'get DISPATCH DATE & Time
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Dispatched:") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            If tmpString.Contains("Dispatched:") Then
                tmpString = RawIncidentListBox.Items.Item(tmpX - 1).trim & " " & RawIncidentListBox.Items.Item(tmpX).trim
                tmpString = tmpString.Replace("-", " ")
                tmpIndex = tmpString.IndexOf("Dispatched:")
                ' "Dispatched:" is 11 characters, so tmpIndex + 12 starts right after the colon.
                ' From there the cutting matches the entered-time section.
                tmpString = Trim(Mid(tmpString, tmpIndex + 12, 35)).Trim
                If tmpString.Contains(":") Then
                    tmpIndex = tmpString.IndexOf(":")
                    Dim tmpTime As String = Trim(Mid(tmpString, tmpIndex - 1, 9)).Trim
                    If tmpString.Contains("/") Then
                        tmpIndex = tmpString.IndexOf("/")
                        Dim tmpDate As String = Trim(Mid(tmpString, tmpIndex - 2, 12)).Trim & " " & tmpTime
                        StationDispatch = Convert.ToDateTime(tmpDate)
                        incident_clear = StationDispatch
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try 'get CLEAR DATE & Time
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            ' The marker has a leading space, so BIS must follow a space. It is still found inside
            ' longer text that starts with those letters.
            Do Until tmpString.Contains(" BIS") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            If tmpString.Contains(" BIS") Then
                ' Unlike the sections above, no text is cut from after the marker. The first colon
                ' and the first slash anywhere in the joined BIS line and next line decide where
                ' the time and the date are read.
                tmpString = RawIncidentListBox.Items.Item(tmpX - 1).trim & " " & RawIncidentListBox.Items.Item(tmpX).trim
                tmpString = tmpString.Replace("-", " ")
                If tmpString.Contains(":") Then
                    tmpIndex = tmpString.IndexOf(":")
                    Dim tmpTime As String = Trim(Mid(tmpString, tmpIndex - 1, 9)).Trim
                    If tmpString.Contains("/") Then
                        tmpIndex = tmpString.IndexOf("/")
                        Dim tmpDate As String = Trim(Mid(tmpString, tmpIndex - 2, 12)).Trim & " " & tmpTime
                        incident_clear = Convert.ToDateTime(tmpDate)
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CLEAR DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try 'get Description
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Description") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            ' The scan looks for "Description" without the colon, then rereads the matching line.
            ' The colon form is checked below.
            tmpString = RawIncidentListBox.Items.Item(tmpX - 1)

            tmpLength = tmpString.Length
            If tmpLength > 10 Then
                If tmpString.Contains("Description:") Then
                    tmpIndex = tmpString.IndexOf("Description:")
                    ' "Description:" is 12 characters, and starting at tmpIndex + 14 skips it and
                    ' one following space. Without Resp, 25 characters are kept. With Resp, the
                    ' text stops just before it: for "Description: STRUCTURE FIRE Resp: X",
                    ' tmpIndex is 0 and Resp is at 28, so 28 - 0 - 14 = 14 characters give
                    ' STRUCTURE FIRE. Asterisks are removed in both cases.
                    Description = Trim(Mid(tmpString, tmpIndex + 14, 25)).Trim
                    Description = Description.Replace("*", "").Trim
                    If tmpString.Contains("Resp") Then
                        tmpIndex2 = tmpString.IndexOf("Resp")
                        Description = Trim(Mid(tmpString, tmpIndex + 14, tmpIndex2 - tmpIndex - 14)).Trim
                        Description = Description.Replace("*", "").Trim
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try 'get Apartment Number
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpIndex2 = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Apt:") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            tmpString = RawIncidentListBox.Items.Item(tmpX - 1)
            If tmpString.Contains("Apt:") Then
                tmpLength = tmpString.Length
                If tmpLength > 5 Then
                    tmpIndex = tmpString.IndexOf("Apt")
                    ' "Apt:" is four characters, so tmpIndex + 5 is the first character after the
                    ' colon. Up to 10 characters are kept unless Cross Street: follows on the same
                    ' line. For "Apt: 2B Cross Street: ELM", tmpIndex is 0 and Cross is at 8, so 8
                    ' - 0 - 5 = 3 characters, " 2B", are taken and trimmed to 2B.
                    UnitValue = Trim(Mid(tmpString, tmpIndex + 5, 10)).Trim
                    UnitPrefix = "APARTMENT"
                    If tmpString.Contains("Cross Street:") Then
                        If tmpLength > 5 Then
                            tmpIndex2 = tmpString.IndexOf("Cross Street:")
                            UnitValue = Trim(Mid(tmpString, tmpIndex + 5, tmpIndex2 - tmpIndex - 5)).Trim
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING APARTMENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try 'get Place Name
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Business:") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            tmpLength = tmpString.Length
            If tmpLength > 10 Then
                If tmpString.Contains("Business:") Then
                    ' The cut starts right after the first colon on the line, which need not be
                    ' the colon after Business, and keeps up to 25 characters.
                    tmpIndex = tmpString.IndexOf(":")
                    Site1 = Trim(Mid(tmpString, tmpIndex + 2, 25)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING SITE NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try 'get Address
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpIndex2 = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpString.Contains("Address:") Or tmpX >= RawListCount - 1
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                tmpX += 1
            Loop
            tmpString = RawIncidentListBox.Items.Item(tmpX - 1)
            If tmpString.Contains("Address:") = False Then
                tmpString = ""
            End If
            tmpLength = tmpString.Length
            If tmpLength > 10 Then
                If tmpString.Contains("Address:") Then
                    tmpIndex = tmpString.IndexOf("Address:")
                    ' "Address:" is eight characters, so tmpIndex + 9 starts just after it, and up
                    ' to 50 characters are taken. Any Apt: part is cut off together with the
                    ' character before it, and asterisks are removed. Example: "123 MAIN ST AMH
                    ' Apt: 2B" becomes "123 MAIN ST AMH".
                    tmpString = Trim(Mid(tmpString, tmpIndex + 9, 50)).Trim
                    If tmpString.Contains("Apt:") Then
                        tmpIndex2 = tmpString.IndexOf("Apt:")
                        tmpString = Trim(Mid(tmpString, 1, tmpIndex2 - 1)).Trim
                    End If
                    tmpString = tmpString.Replace("*", "").Trim
                    Try

                        ' The last word is taken as the municipality code and removed. "123 MAIN
                        ' ST AMH" gives Municipality AMH and leaves "123 MAIN ST" in tmpString for
                        ' the street section. A one-word address leaves Municipality empty.
                        If tmpString.Contains(" ") Then
                            tmpIndex = tmpString.LastIndexOf(" ")
                            Municipality = Trim(Mid(tmpString, tmpIndex + 1, 20)).Trim
                            tmpString = Trim(Mid(tmpString, 1, tmpIndex)).Trim
                        End If
                    Catch ex As Exception
                        LogListBox.Items.Add("ERROR READING MUNICIPALITY" & vbCr & ex.Message)
                        LogListBox.Items.Add("")
                    End Try
                    ' The code-to-name table is applied as plain substring replacements in
                    ' sequence. Each later pair therefore runs on the result of the earlier ones,
                    ' and a code that matches no pair is left unchanged for the zip lookup.
                    Municipality = Municipality.Replace("AKR", "AKRON")
                    Municipality = Municipality.Replace("AMH", "AMHERST")
                    Municipality = Municipality.Replace("ANG", "ANGOLA")
                    Municipality = Municipality.Replace("AKR", "AKRON")
                    Municipality = Municipality.Replace("TAL", "ALDEN")
                    Municipality = Municipality.Replace("VAL", "ALDEN")
                    Municipality = Municipality.Replace("TAU", "AURORA")
                    Municipality = Municipality.Replace("BLA", "BLASDELL")
                    Municipality = Municipality.Replace("BOS", "BOSTON")
                    Municipality = Municipality.Replace("BRT", "BRANT")
                    Municipality = Municipality.Replace("BUF", "BUFFALO")
                    Municipality = Municipality.Replace("CHE", "CHEEKTOWAGA")
                    Municipality = Municipality.Replace("CLA", "CLARENCE")
                    Municipality = Municipality.Replace("COL", "COLLINS")
                    Municipality = Municipality.Replace("CLD", "COLDEN")
                    Municipality = Municipality.Replace("CON", "CONCORD")
                    Municipality = Municipality.Replace("DEP", "DEPEW")
                    Municipality = Municipality.Replace("EDN", "EDEN")
                    Municipality = Municipality.Replace("VAU", "CALNOLIO")
                    Municipality = Municipality.Replace("EAU", "CALNOLIO")
                    Municipality = Municipality.Replace("ELM", "ELMA")
                    Municipality = Municipality.Replace("EVN", "EVANS")
                    Municipality = Municipality.Replace("FAR", "FARNHAM")
                    Municipality = Municipality.Replace("GIS", "GRAND ISLAND")
                    Municipality = Municipality.Replace("GOW", "GOWANDA")
                    Municipality = Municipality.Replace("VHM", "HAMBURG")
                    Municipality = Municipality.Replace("THM", "HAMBURG")
                    Municipality = Municipality.Replace("HOL", "HOLLAND")
                    Municipality = Municipality.Replace("KEN", "KENMORE")
                    Municipality = Municipality.Replace("LAK", "LACKAWANNA")
                    Municipality = Municipality.Replace("VLN", "LANCASTER")
                    Municipality = Municipality.Replace("TLN", "LANCASTER")
                    Municipality = Municipality.Replace("MAR", "MARILLA")
                    Municipality = Municipality.Replace("NEW", "NEWSTEAD")
                    Municipality = Municipality.Replace("TNC", "NORTH COLLINS")
                    Municipality = Municipality.Replace("VNC", "NORTH COLLINS")
                    Municipality = Municipality.Replace("TOP", "ORCHARD PARK")
                    Municipality = Municipality.Replace("VOP", "ORCHARD PARK")
                    Municipality = Municipality.Replace("TPB", "PERRYSBURG")
                    Municipality = Municipality.Replace("SAR", "SARDINIA")
                    Municipality = Municipality.Replace("SLO", "SLOAN")
                    Municipality = Municipality.Replace("SPR", "SPRINGVILLE")
                    Municipality = Municipality.Replace("CTO", "TONAWANDA")
                    Municipality = Municipality.Replace("TTO", "TONAWANDA")
                    Municipality = Municipality.Replace("WAL", "WALES")
                    Municipality = Municipality.Replace("WMV", "WILLIAMSVILLE")
                    Municipality = Municipality.Replace("WSE", "WEST SENECA")
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'Remove any prefix
        Try
            ' This section reuses tmpString exactly as the address section left it, so it must
            ' stay directly after that section. If no Address line was found, tmpString is empty
            ' and every street field keeps its reset value.
            If tmpString.Contains("@") Then
                ' Example: "MAIN ST @ ELM AVE" gives StreetName MAIN ST and CrossStreet ELM AVE.
                ' Any text after a second @ is not used.
                Dim streetNames As String() = tmpString.Split("@"c)
                StreetName = Trim(streetNames(0))
                CrossStreet = Trim(streetNames(1))
                StreetNumber = ""
                incident_location = "INTERSECTION"
            Else
                If tmpString.Contains(" ") Then
                    tmpIndex = tmpString.IndexOf(" ")
                    StreetNumber = Trim(Mid(tmpString, 1, tmpIndex)).Trim
                    StreetName = Trim(Mid(tmpString, tmpIndex + 2, 90)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                End If
                ' A first word that is not a number is not kept as the house number. If it has no
                ' digit at all (Like "*#*" tests for any digit), the whole text becomes the street
                ' name, as with "MAIN ST". If it mixes digits and letters, as in "12A MAIN ST",
                ' the name stays MAIN ST and the number is dropped.
                If IsNumeric(StreetNumber) = False Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(tmpString, 1, 90)).Trim
                    StreetNumber = ""
                End If
            End If

            ' Direction prefixes are tested on the first two or three characters, one-letter forms
            ' before two-letter forms. "NE MAIN" fails the "N " test because its second character
            ' is E, so only the two-letter test strips it.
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

            tmpLength = StreetName.Length
            ' The suffix tests read the end of the name using the length taken here, before
            ' any suffix is removed. Example: "MAIN ST NE" has length 10, Mid(s, 8, 3) is " NE",
            ' and the name becomes "MAIN ST". A strip shortens the name by at least two
            ' characters, so the later tests start past its end and find nothing.
            If tmpLength >= 4 Then
                If Mid(StreetName, tmpLength - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid(StreetName, 1, tmpLength - 3).Trim
                End If
                If Mid(StreetName, tmpLength - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid(StreetName, 1, tmpLength - 3).Trim
                End If
                If Mid(StreetName, tmpLength - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid(StreetName, 1, tmpLength - 3).Trim
                End If
                If Mid(StreetName, tmpLength - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid(StreetName, 1, tmpLength - 3).Trim
                End If

                If Mid(StreetName, tmpLength - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, tmpLength - 2).Trim
                End If
                If Mid(StreetName, tmpLength - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, tmpLength - 2).Trim
                End If
                If Mid(StreetName, tmpLength - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, tmpLength - 2).Trim
                End If
                If Mid(StreetName, tmpLength - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, tmpLength - 2).Trim
                End If

                ' The last word, if it is two to four characters long, is split off as the street
                ' type by finding the space before it. "MAIN ST" gives ST and MAIN, "OAK AVE"
                ' gives AVE and OAK, and "ELM BLVD" gives BLVD and ELM. A numeric last word, such
                ' as the 20 in "ROUTE 20", stays in the name and the type is then cleared.
                tmpLength = StreetName.Length
                If tmpLength >= 4 Then
                    If Mid(StreetName, tmpLength - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, tmpLength - 1, 2).Trim
                        If IsNumeric(StreetType) = False Then
                            StreetName = Mid(StreetName, 1, tmpLength - 3).Trim
                        End If
                    ElseIf Mid(StreetName, tmpLength - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, tmpLength - 2, 3).Trim
                        If IsNumeric(StreetType) = False Then
                            StreetName = Mid(StreetName, 1, tmpLength - 4).Trim
                        End If
                    ElseIf tmpLength >= 5 AndAlso Mid(StreetName, tmpLength - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, tmpLength - 3, 4).Trim
                        If IsNumeric(StreetType) = False Then
                            StreetName = Mid(StreetName, 1, tmpLength - 5).Trim
                        End If
                    End If
                End If
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If


        Catch ex As Exception
            Cursor = Cursors.Default
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try ' Details/Remarks
            tmpX = 0
            tmpString = ""
            tmpLength = 0
            tmpIndex = 0
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            Do Until tmpX >= RawListCount
                tmpString = RawIncidentListBox.Items.Item(tmpX)
                ' All the lines are joined, each trimmed and ending in CRLF, and stored as the close
                ' report.
                IncidentCloseReport = IncidentCloseReport & Trim(tmpString) & vbCrLf
                tmpX += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' These steps run in a fixed order because they communicate through the shared fields. The
        ' internal number and the lookups must finish before the fields are shown and stored, and
        ' CheckForDuplicates must set DuplicateIncident before InsertNewIncident reads it. The
        ' steps run even after an earlier section has failed, so a partly parsed incident can
        ' still be stored.
        GetMaxIncidentNumber()
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub
    ''' <summary>
    ''' Starts from ReportYear followed by 00001, so 24 gives 2400001. That default stands when the
    ''' customer has no id with this prefix, because MAX then returns NULL, which fails IsNumeric.
    ''' Otherwise the highest id plus one is used, so 2400057 becomes 2400058. The scalar query is
    ''' run a second time to read the value, and a failure is logged and keeps the default.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            Incident_Number = ReportYear & ("00001")

            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            ' Filtering on the first two characters keeps the maximum within one report year, so
            ' numbering starts again at 00001 under each new year prefix.
            Dim query As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident " &
                                     "WHERE Left(incident_internal_id,2) = @ReportYear " &
                                     "AND Customers_CustomerID = @Customers_CustomerID"
            Dim cmd As New MySqlCommand(query, MysqlConn)
            cmd.Parameters.Add("@ReportYear", MySqlDbType.VarChar).Value = ReportYear
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            If IsNumeric(cmd.ExecuteScalar) Then
                Dim MaxIncidentNumber As Integer = cmd.ExecuteScalar
                MaxIncidentNumber += 1
                Incident_Number = MaxIncidentNumber.ToString
            End If
            MysqlConn.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' A five-character ZipCode is looked up for this customer. A match sets State and the
    ''' upper-cased Municipality from the last matching row. Any other zip, or a zip with no row,
    ''' falls through to LookupZipCode, which searches by the municipality name instead. Errors are
    ''' swallowed without a log entry, which leaves the fields as they were.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim MysqlCommand As String
                Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                mySqlConnection.Open()
                MysqlCommand = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @Customers_CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)
                mySqlCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
                mySqlCmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
                Dim mySqlDataReader As MySqlDataReader = mySqlCmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
                If mySqlDataReader.HasRows Then
                    While mySqlDataReader.Read()
                        State = mySqlDataReader("State").ToString()
                        Municipality = mySqlDataReader("City").ToString().ToUpper
                    End While
                Else
                    LookupZipCode()
                End If
                mySqlDataReader.Close()
                mySqlConnection.Close()
                mySqlCmd.Dispose()
                mySqlConnection.Dispose()
            Else
                LookupZipCode()
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The municipality is matched without regard to case by lowering both sides, so AMHERST finds
    ''' a row stored as Amherst. The last matching row supplies State and ZipCode. With no match, or
    ''' a name shorter than two characters, both keep their current values.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim MysqlCommand As String
                Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                mySqlConnection.Open()
                MysqlCommand = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @Customers_CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)
                mySqlCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
                mySqlCmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality.ToLower
                Dim mySqlDataReader As MySqlDataReader = mySqlCmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
                If mySqlDataReader.HasRows Then
                    While mySqlDataReader.Read()
                        State = mySqlDataReader("State").ToString()
                        ZipCode = mySqlDataReader("ZipCode").ToString()
                    End While
                End If
                mySqlDataReader.Close()
                mySqlConnection.Close()
                mySqlCmd.Dispose()
                mySqlConnection.Dispose()
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub
    ''' <summary>
    ''' Replaces the parsed type with LongStreetType from StreetTypeList, matching either column
    ''' after upper-casing, so ST and STREET both resolve to the table's long form. A type with no
    ''' match is cleared, but the street name keeps the shortened form from parsing. A failure shows
    ''' a modal message box, which holds up the import loop until it is dismissed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim MysqlCommand As String
                Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                mySqlConnection.Open()
                MysqlCommand = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)
                mySqlCmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                Dim mySqlDataReader As MySqlDataReader = mySqlCmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
                If mySqlDataReader.HasRows Then
                    While mySqlDataReader.Read()
                        StreetType = mySqlDataReader("LongStreetType").ToString()
                    End While
                Else
                    StreetType = ""
                End If
                mySqlDataReader.Close()
                mySqlConnection.Close()
                mySqlCmd.Dispose()
                mySqlConnection.Dispose()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Any existing row with the same LocalIncidentNumber for this customer marks the message as a
    ''' duplicate. InsertNewIncident then skips it, and the caller still deletes the mail. If the
    ''' check itself throws, both flags are set, so nothing is inserted and the mail is kept for
    ''' another attempt.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim query As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @Customers_CustomerID"
            Dim cmd As New MySqlCommand(query, MysqlConn)
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Dim dr As MySqlDataReader = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            If dr.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            MysqlConn.Close()
            cmd.Dispose()
            MysqlConn.Dispose()

        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Runs before the duplicate check, so duplicates are listed and logged as read in the same way
    ''' as new incidents. Dates are shown in the current culture's format, and a time that was never
    ''' parsed shows the default midnight value. Display errors are ignored.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try

            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Closed: " & incident_clear)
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
    ''' Writes the incident row: DispatchDate receives the Entered time, close_date_time the clear
    ''' time chosen in ParseIncident, and Nature the dispatch description. The inner Finally closes
    ''' the connection even when the insert throws. The exception then reaches the outer catch,
    ''' which sets IncidentStoreFailed so that the mail is kept.
    ''' </summary>
    Private Sub InsertNewIncident()

        Try
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim MysqlCommand As String
            MysqlCommand = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)

            mySqlCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            mySqlCmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            mySqlCmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            mySqlCmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            mySqlCmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
            mySqlCmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            mySqlCmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            mySqlCmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            mySqlCmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            mySqlConnection.Open()
            Try
                mySqlCmd.ExecuteNonQuery()
            Finally
                mySqlConnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' Only a successful insert reaches this point. Failures in GetIncidentID or in the
            ' child inserts it calls are logged but do not set IncidentStoreFailed, so the mail is
            ' still deleted.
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
    ''' Reads back IncidentID by customer and local number, and when several rows match, the last
    ''' one read is used. The location and unit inserts run afterwards with whatever ID was found,
    ''' even an empty one. If the lookup itself throws, they are skipped.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim MysqlCommand As String
            Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConnection.Open()
            MysqlCommand = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @Customers_CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)
            mySqlCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            mySqlCmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            Dim mySqlDataReader As MySqlDataReader = mySqlCmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            If mySqlDataReader.HasRows Then
                While mySqlDataReader.Read()
                    myIncidentID = mySqlDataReader("IncidentID").ToString()
                End While
            End If
            mySqlDataReader.Close()
            mySqlConnection.Close()
            mySqlCmd.Dispose()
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
    Private Sub InsertIncidentLocation()
        Try
            ' StreetNumber is empty for intersections and for addresses whose first word was not
            ' numeric. The swap also changes the shared field, which stays Nothing until the next
            ' ParseIncident resets it.
            If StreetNumber = "" Then
                StreetNumber = Nothing
            End If
            Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim MysqlCommand As String
            ' Parameter names and column names differ here. UnitType carries UnitPrefix into
            ' nl_unit_pre_type, Location carries incident_location into nl_additional_info, and
            ' place carries PlaceType. Failures are only logged.
            MysqlCommand = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)
            mySqlCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            mySqlCmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            mySqlCmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            mySqlCmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            mySqlCmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            mySqlCmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            mySqlCmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            mySqlCmd.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            mySqlCmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            mySqlCmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            mySqlCmd.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            mySqlCmd.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            mySqlCmd.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            mySqlCmd.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            mySqlCmd.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            mySqlCmd.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            mySqlCmd.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            mySqlCmd.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            mySqlCmd.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            mySqlCmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            mySqlCmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            mySqlCmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            mySqlConnection.Open()
            Try
                mySqlCmd.ExecuteNonQuery()
            Finally
                mySqlConnection.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Builds one unit-response row for each apparatus code listed in ApparatusTextBox.
    ''' ResponseMode and UnitTransportMode are fixed at EMERGENT for every unit. The dispatch and
    ''' clear times come from the incident, and only the enroute and on-scene times are searched for
    ''' per unit.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Dim tmpString As String = ""
        Dim RawListCount As Integer = RawIncidentListBox.Items.Count
        Dim tmpX As Integer = 1
        Dim tmpDT As String = ""

        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ResponseMode = "EMERGENT"
        UnitTransportMode = "EMERGENT"
        UnitDispatch = #12:00:00 AM#
        UnitEnroute = #12:00:00 AM#
        UnitOnscene = #12:00:00 AM#
        UnitClear = #12:00:00 AM#
        UnitStaging = #12:00:00 AM#
        UnitCanceled = #12:00:00 AM#
        at_patient = #12:00:00 AM#
        enroute_to_hospital = #12:00:00 AM#
        arrived_at_hospital = #12:00:00 AM#
        transfer_to_agency = #12:00:00 AM#
        transfer_to_facility = #12:00:00 AM#
        hospital_cleared = #12:00:00 AM#
        hospital_destination = String.Empty

        Try
            tmpX = 0
            tmpString = ""
            tmpDT = ""

            ' An empty line list makes this first read throw. The outer catch logs it, and no unit
            ' rows are written.
            tmpString = RawIncidentListBox.Items.Item(tmpX)
            ' Codes are split on commas, blank entries are dropped and each code is trimmed: "E1,
            ' L2,,R3" gives E1, L2 and R3. A trailing space is added before searching, so E1 does
            ' not match lines about E12.
            For Each UnitCode As String In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                UnitCode = UnitCode.Trim

                Me.UnitID = UnitCode
                UnitCode = UnitCode & " "

                tmpDT = ""
                UnitDispatch = #12:00:00 AM#
                UnitEnroute = #12:00:00 AM#
                UnitOnscene = #12:00:00 AM#
                UnitClear = #12:00:00 AM#
                UnitStaging = #12:00:00 AM#
                UnitCanceled = #12:00:00 AM#
                at_patient = #12:00:00 AM#
                enroute_to_hospital = #12:00:00 AM#
                arrived_at_hospital = #12:00:00 AM#
                transfer_to_agency = #12:00:00 AM#
                transfer_to_facility = #12:00:00 AM#
                hospital_cleared = #12:00:00 AM#

                UnitDispatch = StationDispatch
                tmpX = 0
                tmpDT = ""
                UnitEnroute = #12:00:00 AM#
                Do While tmpX < RawListCount
                    tmpString = RawIncidentListBox.Items.Item(tmpX)

                    Try
                        ' The first line that names the unit and contains Enroute supplies the
                        ' time. If that line lacks a colon or a slash, the timestamp is read from
                        ' the next line. The timestamp must start the line: dashes become spaces
                        ' and the first 20 characters are parsed. A parse failure is swallowed and
                        ' the scan continues, so a later matching line can still supply the time.
                        If tmpString.Contains(UnitCode) And tmpString.Contains("Enroute") Then
                            If tmpString.Contains(":") = False Or tmpString.Contains("/") = False Then
                                tmpString = RawIncidentListBox.Items.Item(tmpX + 1)
                            End If

                            tmpString = tmpString.Replace("-", " ")
                            tmpDT = Trim(Mid(tmpString, 1, 20)).Trim
                            UnitEnroute = Convert.ToDateTime(tmpDT)
                            Exit Do
                        End If
                    Catch
                    End Try

                    tmpX += 1
                Loop

                tmpX = 0
                tmpDT = ""
                UnitOnscene = #12:00:00 AM#
                Do While tmpX < RawListCount
                    tmpString = RawIncidentListBox.Items.Item(tmpX)

                    Try
                        ' Same search as for Enroute, with On Scene as the keyword.
                        ' String.Contains is case-sensitive, so both keywords and the unit code
                        ' must match exactly.
                        If tmpString.Contains(UnitCode) And tmpString.Contains("On Scene") Then
                            If tmpString.Contains(":") = False Or tmpString.Contains("/") = False Then
                                tmpString = RawIncidentListBox.Items.Item(tmpX + 1)
                            End If

                            tmpString = tmpString.Replace("-", " ")
                            tmpDT = Trim(Mid(tmpString, 1, 20)).Trim
                            UnitOnscene = Convert.ToDateTime(tmpDT)
                            Exit Do
                        End If
                    Catch
                    End Try

                    tmpX += 1
                Loop

                UnitClear = incident_clear
                ' A unit with neither an enroute nor an on-scene line gets no row. A unit with
                ' only one of them gets a row in which the other time is passed as Nothing.
                If UnitEnroute <> #12:00:00 AM# Or UnitOnscene <> #12:00:00 AM# Then
                    InsertUnitResponceTimes()
                End If
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Reads the unit fields and myIncidentID set by its callers, so it only gives a correct row
    ''' when called from the ReadUnitTimes loop after GetIncidentID. A time still at the default
    ''' midnight value is passed as Nothing rather than as that default.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()

        Try
            Dim xNull As Object = Nothing
            Dim mySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            If mySqlConnection.State = ConnectionState.Open Then mySqlConnection.Close()
            Dim MysqlCommand As String
            MysqlCommand = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim mySqlCmd As New MySqlCommand(MysqlCommand, mySqlConnection)

            mySqlCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            mySqlCmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            mySqlCmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            mySqlCmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            mySqlCmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            mySqlCmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            mySqlCmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination
            If UnitDispatch = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = #12:00:00 AM# Then
                mySqlCmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = xNull
            Else
                mySqlCmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If
            ' Turnout is enroute minus dispatch. Example: dispatch 14:20:00 and enroute 14:22:30
            ' give 00:02:30. When either time is missing, NULL is stored.
            Dim EnrouteDuration As Object
            Try
                If UnitDispatch <> #12:00:00 AM# And UnitEnroute <> #12:00:00 AM# And IsDate(UnitDispatch) = True And IsDate(UnitEnroute) Then
                    EnrouteDuration = UnitEnroute.Subtract(UnitDispatch)
                Else
                    EnrouteDuration = Nothing
                End If
            Catch
                EnrouteDuration = Nothing
            End Try
            mySqlCmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteDuration

            ' Travel is on scene minus enroute. When either time is missing it is NULL, as above.
            Dim enrouteToSceneDuration As Object
            Try
                If UnitEnroute <> #12:00:00 AM# And UnitOnscene <> #12:00:00 AM# And IsDate(UnitEnroute) = True And IsDate(UnitOnscene) Then
                    enrouteToSceneDuration = UnitOnscene.Subtract(UnitEnroute)
                Else
                    enrouteToSceneDuration = Nothing
                End If
            Catch
                enrouteToSceneDuration = Nothing
            End Try
            mySqlCmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = enrouteToSceneDuration
            ' An insert failure is logged to IncidentListBox, and the ReadUnitTimes loop moves on
            ' to the next unit.
            mySqlConnection.Open()
            Try
                mySqlCmd.ExecuteNonQuery()
            Finally
                mySqlConnection.Close()
            End Try
        Catch ex As Exception
            Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Validate commits any pending control edit. EndEdit pushes the current FireStation row from
    ''' its binding source into the dataset, and UpdateAll then writes the dataset's pending changes
    ''' to the database. The beep signals success, and a failure shows a message box.
    ''' </summary>
    Private Sub PicSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicSave.Click
        Try
            Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same Admin check as MainForm_Load, swapping GetMailButton and
    ''' ParseIncidentButton.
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
    ''' Reprocesses the body file left by the last mail import, running the full parse and store
    ''' path without connecting to a mail server. Nothing is deleted from any mailbox, and
    ''' IncidentStoreFailed is not read here. The lists are cleared first, so only this run's output
    ''' is shown.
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
    ''' Handles FormClosing despite its name. It reloads the NERIS incident list only if that form's
    ''' window already exists, so the list form is not created here.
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
    ''' Once the form has closed it is disposed, which releases its controls and components.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

End Class
