' Imports dispatch close-out emails from a POP3 or IMAP mailbox into MySQL incident tables.
' GetMailButton_Click handles at most 25 messages per run. It deletes those that fail the sender
' or subject filter and writes each accepted body to Incident_Message.txt. ReadIncident loads that
' file line by line into RawIncidentListBox, and ParseIncident scans those lines for fixed labels
' into form-level fields. ParseIncident then runs the city and street-type lookups, shows the
' result, checks for a duplicate and inserts the incident; GetIncidentID then fetches the new
' row's ID so the location row and one response row per listed apparatus can be written. The
' fields are shared state across that chain, reset at the start of each parse, and
' IncidentStoreFailed tells the mail loop whether to keep the message.
Imports MailBee
Imports MailBee.AntiSpam
Imports MailBee.Mime
Imports MailBee.Global
Imports MailBee.ActiveSync
Imports MySql.Data.MySqlClient
Imports MailBee.Pop3Mail
Imports MailBee.ImapMail
Public Class frmCaldavel_Importer

    ''' <summary>
    ''' These values are read from frmLogin once, when the form instance is built, so a later change
    ''' there is not seen by this instance. FDID can also be rewritten by ParseIncident for the
    ''' TEST2 case, and that change lasts for the life of the form.
    ''' </summary>
    Private CustomerID As String = frmLogin.GlobalCustomerID
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Private ApplicationPath As String = Application.StartupPath
    Private CurrentUser As String = frmLogin.UserNameComboBox.Text
    Private FDID As String = frmLogin.DepartmentFDID

    ''' <summary>
    ''' The body of each accepted message is written here and read back by ReadIncident, so this
    ''' file is the hand-off between the mail loop and the parser. ParseIncidentButton rereads
    ''' whatever body was saved last. Each save truncates it, so it holds one message at a time.
    ''' </summary>
    Private MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of a message is saved to this one path with overwrite on, so after a
    ''' message with several attachments only the last one saved remains here.
    ''' </summary>
    Private AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Private NERISFilePath As String = ApplicationPath & "\NERIS"

    ''' <summary>
    ''' Per-incident state filled by ParseIncident and its helpers. Incident_Number is the offset
    ''' number written as incident_internal_id, LocalIncidentNumber is the key used by the duplicate
    ''' check and the ID lookup, and myIncidentID is the row ID the child rows point to. A DateTime
    ''' set to Nothing holds its minimum value, and the code compares against Nothing to mean not
    ''' set.
    ''' </summary>
    Private neris_incident_id As String = String.Empty
    Private incident_internal_id As String = String.Empty
    Private Incident_Number As String = String.Empty
    Private LocalIncidentNumber As String = String.Empty
    Private incident_code As String = String.Empty
    Private incident_create As DateTime = Nothing
    Private incident_clear As DateTime = Nothing
    Private myIncidentID As String = String.Empty
    ''' <summary>
    ''' DuplicateIncident stops InsertNewIncident. IncidentStoreFailed is cleared by ReadIncident
    ''' and set only when the duplicate query or the base insert throws; the mail loop then keeps
    ''' the message in the mailbox.
    ''' </summary>
    Private DuplicateIncident As Boolean = False
    Private IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' Location parts built from the ADDR: line and the lookups, then written by
    ''' InsertIncidentLocation as one civic-location row.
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

    ''' <summary>
    ''' Per-unit state: ReadUnitTimes resets these for each apparatus and InsertUnitResponceTimes
    ''' writes them as one row. StationDispatch is the Dispatched: time from the station's own unit
    ''' line, and ReadUnitTimes gives it to every apparatus it finds.
    ''' </summary>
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
    Private StationDispatch As DateTime = Nothing

#Region "Import Methods"

    ''' <summary>
    ''' On load, the lists are cleared and the station record for the current customer is filled
    ''' into the bound dataset. The subject filter decides which button shows: the exact text Admin
    ''' hides the mail button and shows the button that reparses the last saved body. The database
    ''' test runs last and leaves the mail button disabled if it cannot connect.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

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
    ''' Opens and closes one connection only to prove the connection string works. The mail button
    ''' is turned off first and back on only after the open succeeds, so a failed test leaves it
    ''' disabled.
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
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fetch loop. Any host name containing IMAP, in any letter case, uses IMAP; every other host
    ''' uses POP3, and both take the port from the same box. Each of the first RecordCount messages
    ''' is either rejected (deleted and counted as unknown) or saved to disk, parsed and stored.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim pop As Pop3Mail.Pop3 = Nothing
        Dim imap As ImapMail.Imap = Nothing

        Try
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

            pop = New Pop3Mail.Pop3
            imap = New ImapMail.Imap

            Dim MessageCount As Integer = 1
            Dim MsgNumber As Integer = 0
            Dim PopAddress As String = PopHostTextBox.Text
            Dim EmailAddress As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectLineFilterTextBox.Text
            Dim PopPort As Integer = popPortNumber.Value

            Dim EmailFrom As String = String.Empty
            Dim EmailTo As String = String.Empty
            Dim EmailSubject As String = String.Empty
            Dim ProcessedCount As Integer = 0
            Dim UnknowSenderCount As Integer = 0
            ' RecordCount caps a run at 25 messages: with 40 in the inbox it stays 25 and the rest
            ' wait for a later run, while with 7 it becomes 7.
            Dim RecordCount As Integer = 25

            Dim POP_LogPath As String = ApplicationPath & "\Data\POP_log.txt"
            Dim Mail_Connection As String = "POP"

            If PopAddress.ToUpper.Contains("IMAP") = True Then
                Mail_Connection = "IMAP"
            End If

            If Mail_Connection = "POP" Then
                pop.Log.Enabled = True
                pop.Log.Filename = POP_LogPath
                pop.Log.DisableOnException = True
                pop.Log.Clear()
                Me.Cursor = Cursors.WaitCursor
                pop.Connect(PopAddress, PopPort, False)
                pop.Login(EmailAddress, Password)

                MessageCount = pop.InboxMessageCount
                InboxCountTextBox.Text = MessageCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If MessageCount > 0 Then
                    If MessageCount <= 25 Then
                        RecordCount = MessageCount
                    End If

                    ' Messages are addressed by 1-based sequence number m. Headers come first, so
                    ' a rejected message is deleted without its body ever being downloaded.
                    For m As Integer = 1 To RecordCount
                        EmailFrom = pop.DownloadMessageHeader(m).From.Email.Trim
                        EmailTo = pop.DownloadMessageHeader(m).To.AsString.Trim
                        EmailSubject = pop.DownloadMessageHeader(m).Subject.Trim

                        LogListBox.Items.Add("From: " & EmailFrom)
                        LogListBox.Items.Add("Subject: " & EmailSubject)

                        ' The trimmed sender address must equal AcceptFrom as a whole string, and
                        ' the subject must contain SubjectFilter; a blank AcceptFrom or
                        ' SubjectFilter lets every message through that test.
                        If EmailFrom = AcceptFrom Or AcceptFrom = "" Then
                            If EmailSubject.Contains(SubjectFilter) Or SubjectFilter = "" Then

                                ' The message is held as Object, so the members used below are
                                ' bound at run time. The plain-text body is what gets saved and
                                ' parsed.
                                Dim objMsg As Object = pop.DownloadEntireMessage(m)

                                objMsg.MakePlainBodyFromHtmlBody()
                                Dim MessageText As String = objMsg.bodyPlainText.ToString

                                'Save Message Text
                                Try
                                    If Not IO.File.Exists(MessageFilePath) Then
                                        IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    ' OpenMode.Output truncates the file, so it holds only this
                                    ' message. FileClose releases file number 3 before
                                    ' ReadIncident opens the same path. If the save fails,
                                    ' Continue For skips the parse, the delete and the counters,
                                    ' so the message stays in the mailbox.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, MessageText)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                'Save Message Attachments
                                Try
                                    If Not IO.File.Exists(AttachmentFilePath) Then
                                        IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    If objMsg.HasAttachments = True Then
                                        For Each attachment As Mime.Attachment In objMsg.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ' ReadIncident runs the whole parse-and-store chain before
                                ' returning, so IncidentStoreFailed is settled for this message
                                ' when the next line reads it.
                                ReadIncident()

                                ' POP3 only marks a message for deletion until the session ends,
                                ' so message numbers stay fixed while this loop runs. A message is
                                ' deleted here whether or not its parse worked, but not when its
                                ' duplicate check or insert failed.
                                If Not IncidentStoreFailed Then pop.DeleteMessage(m)
                                ProcessedCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Me.Refresh()
                            Else
                                pop.DeleteMessage(m)
                                UnknowSenderCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            pop.DeleteMessage(m)
                            UnknowSenderCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                            Me.Refresh()
                        End If

                        ' The remaining count is the inbox total less everything handled so far:
                        ' with 30 in the inbox, 4 rejected and 10 processed it shows 16.
                        InboxCountTextBox.Text = (MessageCount - UnknowSenderCount - ProcessedCount).ToString
                        ' DoEvents lets the form repaint and take input between messages, since
                        ' the loop runs on the UI thread.
                        Application.DoEvents()
                    Next
                    Try
                        ' Ending the POP3 session is when the server removes the messages marked
                        ' for deletion. Errors are ignored here because the Finally block also
                        ' tries to disconnect.
                        pop.Disconnect()
                    Catch ex As Exception
                    End Try

                    ' The incident list is reloaded only if that form's window already exists, so
                    ' no closed list form is brought up here.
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
                ' The IMAP branch writes its log to the same POP_log.txt file as the POP3 branch.
                imap.Log.Enabled = True
                imap.Log.Filename = POP_LogPath
                imap.Log.DisableOnException = True
                imap.Log.Clear()

                Me.Cursor = Cursors.WaitCursor
                imap.Connect(PopAddress, PopPort)
                imap.Login(EmailAddress, Password)
                ' The folder named Inbox is selected, and messages are then numbered 1 to
                ' MessageCount within it.
                imap.SelectFolder("Inbox")
                MessageCount = imap.MessageCount
                InboxCountTextBox.Text = MessageCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If MessageCount > 0 Then
                    If MessageCount <= 25 Then
                        RecordCount = MessageCount
                    End If
                    ' All RecordCount headers come back in one request for the range
                    ' 1:RecordCount. The collection is 0-based, so message number m is item m - 1.
                    Dim imapMessages As Mime.MailMessageCollection = imap.DownloadMessageHeaders("1:" & RecordCount.ToString, False)
                    For m As Integer = 1 To RecordCount
                        EmailFrom = imapMessages.Item(m - 1).From.Email.Trim
                        EmailTo = imapMessages.Item(m - 1).To.ToString.Trim
                        EmailSubject = imapMessages.Item(m - 1).Subject.Trim

                        LogListBox.Items.Add("From: " & EmailFrom)
                        LogListBox.Items.Add("Subject: " & EmailSubject)

                        If EmailFrom = AcceptFrom Or AcceptFrom = "" Then
                            If EmailSubject.Contains(SubjectFilter) Or SubjectFilter = "" Then

                                ' False here and in DeleteMessages means m is a sequence number,
                                ' not a UID.
                                Dim objMsg As Object = imap.DownloadEntireMessage(m, False)

                                objMsg.MakePlainBodyFromHtmlBody()

                                Dim MessageText As String = objMsg.bodyPlainText.ToString

                                'Save Message Text
                                Try
                                    If Not IO.File.Exists(MessageFilePath) Then
                                        IO.File.Create(MessageFilePath).Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, MessageText)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                'Save Message Attachments
                                Try
                                    If Not IO.File.Exists(AttachmentFilePath) Then
                                        IO.File.Create(AttachmentFilePath).Dispose()
                                    End If
                                    If objMsg.HasAttachments = True Then
                                        For Each attachment As Mime.Attachment In objMsg.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ReadIncident()

                                ' Marking a message deleted does not renumber the folder under
                                ' IMAP, so the later sequence numbers in this loop still point at
                                ' the same messages.
                                If Not IncidentStoreFailed Then imap.DeleteMessages(m, False)
                                ProcessedCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Me.Refresh()
                            Else
                                imap.DeleteMessages(m, False)
                                UnknowSenderCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            imap.DeleteMessages(m, False)
                            UnknowSenderCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                            Me.Refresh()
                        End If

                        InboxCountTextBox.Text = (MessageCount - UnknowSenderCount - ProcessedCount).ToString

                        Application.DoEvents()
                    Next
                    ' The selected folder is closed before the session is dropped. Errors are
                    ' ignored here because the Finally block repeats the cleanup.
                    Try
                        'end imap transaction
                        imap.Close()
                        imap.Disconnect()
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
            ' Any connection, login or download error ends the whole run and is only logged. The
            ' Finally block then re-enables the button and closes whichever session is still open.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                ' Each cleanup step has its own Try, so a failed POP3 disconnect cannot stop the
                ' IMAP cleanup. On the normal path both sessions are already closed and
                ' IsConnected skips them.
                If pop IsNot Nothing AndAlso pop.IsConnected Then
                    pop.Disconnect()
                End If
            Catch
            End Try
            Try
                If imap IsNot Nothing AndAlso imap.IsConnected Then
                    Try
                        imap.Close()
                    Catch
                    End Try
                    imap.Disconnect()
                End If
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved message body into RawIncidentListBox, one item per line; that list is the
    ''' only input ParseIncident reads. IncidentStoreFailed is cleared first so a failure on the
    ''' previous message cannot keep this one. An error reading the file is shown in a box and the
    ''' parse does not run.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim objReader As New System.IO.StreamReader(MessageFilePath)
            Do While objReader.EndOfStream = False
                RawIncidentListBox.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            objReader.Dispose()
            ParseIncident()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "Parse Incident"
    ''' <summary>
    ''' Turns the raw lines into incident fields, then runs the lookups and the store chain. Each
    ''' section resets counter and scans RawIncidentListBox with the same loop, which looks at items
    ''' 0 to count-2 and stops at the first line holding its label. After a match on item k above 0,
    ''' counter is k+1; a match on item 0 leaves it at 0. With no match, s is item count-2, so
    ''' sections check the label again. Each section has its own Try, so a failure leaves its fields
    ''' at their reset values and later sections still run unless that section exits.
    ''' </summary>
    Private Sub ParseIncident()

        Dim s As String = ""
        Dim curpos As Integer = 0     'holds current position of space in string
        Dim StringLenth As Integer = 0
        Dim listboxcount As Integer = RawIncidentListBox.Items.Count
        Dim counter As Integer = 1    'loop counter

        '##################################
        'Blank out variables for next read
        '##################################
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
        ' County and Country get fixed values on every parse; nothing below reads them from the
        ' message.
        County = "CALDAVEL"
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

        '___________________________________
        'Test if Incident is the final/close
        '-----------------------------------
        Try
            ' Only a closing message is imported: some line must contain EVENT LEVEL: Final, or
            ' failing that Cleared:. An empty body makes Item(0) throw, which lands in the Catch
            ' and exits. Nothing is then stored, and IncidentStoreFailed stays False.
            counter = 0
            s = ""
            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("EVENT LEVEL: Final")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            If Not s.Contains("EVENT LEVEL: Final") Then
                ' if not final incident the look for final keyword Cleared:
                counter = 0
                s = ""
                s = RawIncidentListBox.Items.Item(counter)
                While (Not (s.Contains("Cleared:")) And Not (counter >= listboxcount - 1))
                    s = RawIncidentListBox.Items.Item(counter)
                    counter += 1
                End While
                If Not s.Contains("Cleared:") Then
                    ' if can not find Cleared then exit sub without reading
                    LogListBox.Items.Add("This incident is not the close")
                    LogListBox.Items.Add("")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("Error Reading Incident closed status" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        ' The FDID TEST2 is replaced by a fixed FDID before the incident-number search. Since FDID
        ' is a field, the swap holds for the rest of the form's life.
        If FDID = "TEST2" Then
            FDID = "59026"
        End If

        '___________________________________
        'Get Local Incident Number
        '-----------------------------------
        Try
            ' The local number comes from the line holding FDID followed by ]. Mid is 1-based, so
            ' Mid(s, curpos - 13, 19) starts 14 characters before the marker. With a
            ' five-character FDID, that yields those 14 characters plus the FDID, without the ].
            ' With fewer than 14 characters before the marker, Mid throws; the error is only
            ' logged, LocalIncidentNumber stays empty and the next section exits.
            counter = 0
            s = ""
            StringLenth = 0
            curpos = 0

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains(FDID & "]")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            StringLenth = s.Length
            ' A found line of 10 characters or fewer falls through both branches without a
            ' message, and LocalIncidentNumber stays empty.
            If StringLenth > 10 Then
                If s.Contains(FDID & "]") = True Then
                    curpos = s.IndexOf(FDID & "]")
                    LocalIncidentNumber = Trim(Mid(s, curpos - 13, 19)).Trim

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

        '___________________________________
        'Get Incident Number = local number + offset
        '-----------------------------------
        Try
            ' Incident_Number joins the two characters just before the first dash with five
            ' characters starting four past it, then adds IncidentOffset. Example: X25-00012345
            ' has its dash at index 3, so PrefixPart is 25, NumberPart is 12345, BaseNumber is
            ' 2512345, and an offset of 1000 gives 2513345. Text that is not a whole number, or is
            ' beyond Integer range, throws and the parse ends with nothing stored.
            StringLenth = LocalIncidentNumber.Length
            If StringLenth > 10 Then
                curpos = LocalIncidentNumber.IndexOf("-")

                Dim NumberPart As String = Trim(Mid(LocalIncidentNumber, curpos + 5, 5)).Trim
                Dim PrefixPart As String = Trim(Mid(LocalIncidentNumber, curpos - 1, 2)).Trim
                Dim CombinedNumber As String = PrefixPart & NumberPart
                Dim BaseNumber As Integer = CombinedNumber
                Dim OffsetValue As Decimal = IncidentOffset.Value
                ' Integer plus Decimal gives a Decimal, which is rounded when assigned back to
                ' Integer, with halves going to the even number.
                Dim NewIncidentNumber As Integer = BaseNumber + OffsetValue

                Incident_Number = NewIncidentNumber.ToString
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

        '___________________________________
        'Get Incident Description
        '-----------------------------------
        Try
            ' Description is up to 25 characters after the first colon on the CALL: line; Mid(s,
            ' curpos + 2, 25) starts right after that colon. CALL: STRUCTURE FIRE gives STRUCTURE
            ' FIRE. Because the first colon on the line is used, a colon before CALL: moves the
            ' start point.
            counter = 0
            s = ""

            StringLenth = 0
            curpos = 0

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("CALL:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            StringLenth = s.Length
            If StringLenth > 10 Then
                If s.Contains("CALL:") Then
                    curpos = s.IndexOf(":")
                    Description = Trim(Mid(s, curpos + 2, 25)).Trim
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '___________________________________
        'Get Site Name
        '___________________________________
        Try
            ' Site1 is taken from the PLACE: line the same way, up to 25 characters after the
            ' first colon, and stays empty when no PLACE: line exists.
            counter = 0
            s = ""

            StringLenth = 0
            curpos = 0

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("PLACE:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            StringLenth = s.Length
            If StringLenth > 10 Then
                If s.Contains("PLACE:") Then
                    curpos = s.IndexOf(":")
                    Site1 = Trim(Mid(s, curpos + 2, 25)).Trim
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING SITE NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '___________________________________
        'Get GPS Point
        '___________________________________
        Try
            ' GpsPoint is up to 50 characters after query= on the map-link line; Mid(s, curpos +
            ' 7, 50) skips the six characters of query= itself. Its format is not checked, so
            ' whatever follows is stored as the point text.
            counter = 0
            s = ""

            StringLenth = 0
            curpos = 0

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("https://www.google.com")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            StringLenth = s.Length
            If StringLenth > 10 Then
                If s.Contains("query=") Then
                    curpos = s.IndexOf("query=")
                    GpsPoint = Trim(Mid(s, curpos + 7, 50)).Trim
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING GPS POINT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '___________________________________
        'Get Street Name, Type & CrossStreet
        '-----------------------------------
        Try
            ' The ADDR: line is split at commas: the first part is the address and the second is
            ' the municipality, and any later parts are dropped. ADDR: 12 MAIN ST, OAKTOWN VILLAGE
            ' gives the address 12 MAIN ST and, after the cleanup below, the municipality OAKTOWN.
            counter = 0
            s = ""

            StringLenth = 0
            curpos = 0

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("ADDR:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            'MunicipalitySplit
            Dim Address As String = String.Empty
            StringLenth = s.Length
            If StringLenth > 10 AndAlso s.Contains("ADDR:") Then
                If s.Contains(",") Then
                    Dim sp As String() = s.Split(",")
                    Address = Trim(sp(0))
                    Municipality = Trim(sp(1))
                Else
                    Address = s.Trim
                End If
                Address = Address.Replace("ADDR: ", "")
            End If
            ' VILLAGE, _T and _V are removed wherever they appear in the municipality, so the name
            ' can match the City column in LookupZipCode.
            If Municipality.Contains("VILLAGE") Then
                Municipality = Trim(Municipality.Replace("VILLAGE", ""))
            End If
            If Municipality.Contains("_T") Then
                Municipality = Trim(Municipality.Replace("_T", ""))
            End If
            If Municipality.Contains("_V") Then
                Municipality = Trim(Municipality.Replace("_V", ""))
            End If

            'IntersectionSplit
            If Address.Contains("@") Then
                Dim intersec As String() = Address.Split("@")
                StreetName = Trim(intersec(0))
                CrossStreet = Trim(intersec(1))
                StreetNumber = ""
                incident_location = "INTERSECTION"
            Else
                'AddressSplit
                If Address.Contains(" ") Then
                    curpos = Address.IndexOf(" ")
                    StreetNumber = Trim(Mid(Address, 1, curpos)).Trim
                    StreetName = Trim(Mid(Address, curpos + 2, 90)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                End If
                If Not IsNumeric(StreetNumber) Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(Address, 1, 90)).Trim
                    StreetNumber = ""
                End If
            End If

            ' A leading direction word or letter becomes StreetPrefix: NORTH MAIN ST gives N and
            ' MAIN ST, and NW OAK RD gives NW and OAK RD. The checks run in order on the already
            ' shortened name, so a later match replaces an earlier prefix.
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

            ' Trailing directions become StreetSuffix. Every check uses StringLenth as taken
            ' before any suffix is cut. Example: MAIN ST NE has length 10, Mid(s, 8, 3) is a space
            ' followed by NE, so the suffix is NE and the name becomes MAIN ST. Names shorter than
            ' 4 characters skip both suffix and type parsing.
            StringLenth = StreetName.Length
            If StringLenth >= 4 Then
                If Mid(StreetName, StringLenth - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid(StreetName, 1, StringLenth - 3).Trim
                End If
                If Mid(StreetName, StringLenth - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid(StreetName, 1, StringLenth - 3).Trim
                End If
                If Mid(StreetName, StringLenth - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid(StreetName, 1, StringLenth - 3).Trim
                End If
                If Mid(StreetName, StringLenth - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid(StreetName, 1, StringLenth - 3).Trim
                End If
                If Mid(StreetName, StringLenth - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, StringLenth - 2).Trim
                End If
                If Mid(StreetName, StringLenth - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, StringLenth - 2).Trim
                End If
                If Mid(StreetName, StringLenth - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, StringLenth - 2).Trim
                End If
                If Mid(StreetName, StringLenth - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, StringLenth - 2).Trim
                End If
                If Mid(StreetName, Math.Max(1, StringLenth - 5), 6).Contains(" NORTH") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, StringLenth - 6).Trim
                End If
                If Mid(StreetName, Math.Max(1, StringLenth - 5), 6).Contains(" SOUTH") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, StringLenth - 6).Trim
                End If
                If Mid(StreetName, Math.Max(1, StringLenth - 4), 5).Contains(" EAST") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, StringLenth - 5).Trim
                End If
                If Mid(StreetName, Math.Max(1, StringLenth - 4), 5).Contains(" WEST") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, StringLenth - 5).Trim
                End If

                ' The street type is the last word when it is 2 to 4 characters long, found by a
                ' space 3, 4 or 5 characters from the end. MAIN ST has length 7 and a space at
                ' position 5, so StreetType is ST and StreetName is MAIN. A numeric last word, as
                ' in ROUTE 12, stays in the name, and StreetType is then cleared.
                StringLenth = StreetName.Length
                If StringLenth >= 4 Then
                    If Mid(StreetName, StringLenth - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, StringLenth - 1, 2).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, StringLenth - 3).Trim
                        End If
                    ElseIf Mid(StreetName, StringLenth - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, StringLenth - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, StringLenth - 4).Trim
                        End If
                    ElseIf StringLenth >= 5 AndAlso Mid(StreetName, StringLenth - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, StringLenth - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, StringLenth - 5).Trim
                        End If
                    End If
                End If
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '___________________________________
        'Get Incident Created Date & time
        '___________________________________
        Try
            ' incident_create defaults to the import time and is replaced by up to 20 characters
            ' after DATE:, converted with the current culture's rules. A missing DATE: line, or
            ' text that will not convert, leaves the import time.
            Dim StartIndex As Integer = 0
            Dim EndOfLine As String = ""
            StringLenth = 0
            counter = 0
            s = ""
            incident_create = Now

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("DATE:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            If s.Contains("DATE:") = True Then
                StartIndex = s.IndexOf("DATE:")
                EndOfLine = Trim(Mid(s, StartIndex + 6, 20)).Trim
                incident_create = Convert.ToDateTime(EndOfLine)
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '___________________________________
        'Get Unit Dispatch and Arrive
        '___________________________________
        Try
            ' StationDispatch starts as incident_create and is replaced by the first Dispatched:
            ' time at or after the station's own unit line. The search starts on the line after
            ' TIMES:. Exit While leaves only the inner loop, so a later line for the same unit is
            ' read again and its time wins.
            Dim StationID As String = StationIDTextBox.Text.ToUpper
            Dim StartIndex As Integer = 0
            Dim StartIndex2 As Integer = 0
            Dim EndOfLine As String = ""
            StringLenth = 0
            counter = 0
            s = ""
            StationDispatch = incident_create

            ' A blank station ID is reported but the parse goes on, and then matches no unit
            ' line.
            If StationID = "" Then
                LogListBox.Items.Add("STATION ID CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your station ID can not be blank", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("TIMES:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            While (counter < listboxcount)
                s = RawIncidentListBox.Items.Item(counter)
                Try
                    ' The station ID must be a whole unit name, so "E2" does not match "Unit: E22".
                    If LineHasUnit(s, "Unit: " & StationID) Then
                        While (counter < listboxcount)
                            s = RawIncidentListBox.Items.Item(counter)
                            If s.Contains("Dispatched:") Then
                                ' Dispatched: is 11 characters, so 1-based position StartIndex +
                                ' 12 is the first character after it. When Acknowledged: or
                                ' Cleared: follows on the line, the text stops before it;
                                ' otherwise 20 characters are taken. Example: Dispatched: 10:00:00
                                ' Acknowledged: 10:00:40 gives 10:00:00.
                                StartIndex = s.IndexOf("Dispatched:")
                                EndOfLine = Trim(Mid(s, StartIndex + 12, 20)).Trim

                                If s.Contains("Acknowledged:") = True Then
                                    StartIndex2 = s.IndexOf("Acknowledged:")

                                    EndOfLine = Trim(Mid(s, StartIndex + 12, StartIndex2 - (StartIndex + 12))).Trim
                                ElseIf s.Contains("Cleared:") = True Then
                                    StartIndex2 = s.IndexOf("Cleared:")
                                    EndOfLine = Trim(Mid(s, StartIndex + 12, StartIndex2 - (StartIndex + 12))).Trim
                                End If


                                ' A time with no date converts to that time on the day of the
                                ' import.
                                StationDispatch = Convert.ToDateTime(EndOfLine)
                                Exit While
                            End If
                            counter += 1
                        End While
                    End If
                Catch ex As Exception

                End Try
                counter += 1
            End While

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING STATION DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '___________________________________
        'Get Unit Clear
        '___________________________________
        Try
            ' incident_clear is the latest Cleared: time on any line after TIMES:, starting from
            ' incident_create; if every clear time is earlier or none converts, it equals
            ' incident_create. Cleared: is 8 characters, so Mid(s, StartIndex + 9, 20) starts
            ' right after it, and lines that fail to convert are skipped by the inner Catch.
            Dim StationID As String = StationIDTextBox.Text.ToUpper
            Dim StartIndex As Integer = 0
            StringLenth = 0
            counter = 0
            s = ""
            incident_clear = incident_create

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("TIMES:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While
            While (counter < listboxcount)
                s = RawIncidentListBox.Items.Item(counter)
                Try
                    If s.Contains("Cleared:") Then
                        StartIndex = s.IndexOf("Cleared:")
                        Dim UnitClear As DateTime = Convert.ToDateTime(Trim(Mid(s, StartIndex + 9, 20)).Trim)
                        If incident_clear < UnitClear Then
                            incident_clear = UnitClear
                        End If
                    End If
                Catch ex As Exception

                End Try
                counter += 1
            End While

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING UNIT CLEAR DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '___________________________________
        'Get Incident Notes
        '-----------------------------------
        Try
            ' IncidentCloseReport was reset at the top of the parse, so the report holds only this
            ' message's lines.
            counter = 0
            s = ""
            StringLenth = 0
            curpos = 0

            s = RawIncidentListBox.Items.Item(counter)
            ' Every line is trimmed and joined with CRLF to form the close report.
            While (counter < listboxcount)
                s = RawIncidentListBox.Items.Item(counter)
                IncidentCloseReport += Trim(s) & vbCrLf
                counter += 1
            End While

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The lookups run before the display and the inserts because they fill State, ZipCode,
        ' Municipality and StreetType, which InsertIncidentLocation writes. CheckForDuplicates
        ' runs before InsertNewIncident, which reads DuplicateIncident.
        LookupMunicipality()

        LookupStreetType()

        PopulateIncidentListBox()

        CheckForDuplicates()

        InsertNewIncident()


    End Sub

    ''' <summary>
    ''' Looks up State and city by a five-character ZipCode for this customer. It falls back to
    ''' LookupZipCode when the code is not five characters or has no row. ParseIncident clears
    ''' ZipCode before calling, so that call takes the fallback. With several rows the last one read
    ''' wins, and an error in this method's own query is dropped without a message.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then

                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim sql As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim AreaCodeRDR As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If AreaCodeRDR.HasRows = True Then
                    While AreaCodeRDR.Read()
                        State = AreaCodeRDR.Item("State").ToString
                        Municipality = AreaCodeRDR.Item("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If

                AreaCodeRDR.Close()
                conn.Close()
                cmd.Dispose()
                conn.Dispose()

            Else
                LookupZipCode()
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Fills State and ZipCode from rows whose City matches Municipality without regard to case,
    ''' for this customer; with several rows the last one read wins. Names shorter than 2 characters
    ''' are not looked up, and no match leaves both fields as they were. Errors are logged rather
    ''' than shown.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim sql As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim AreaCodeRDR As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If AreaCodeRDR.HasRows = True Then
                    While AreaCodeRDR.Read()
                        State = AreaCodeRDR.Item("State").ToString
                        ZipCode = AreaCodeRDR.Item("ZipCode").ToString
                    End While
                End If

                AreaCodeRDR.Close()
                conn.Close()
                cmd.Dispose()
                conn.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces StreetType with the table's long form when the type equals either the short or the
    ''' long form, compared in upper case. No match clears it, so only listed types reach the
    ''' location row, and a type under 2 characters is left as it is. An error here is shown in a
    ''' message box, which holds up the mail loop until it is closed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim sql As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim TypeListRDR As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If TypeListRDR.HasRows = True Then
                    While TypeListRDR.Read()
                        StreetType = TypeListRDR.Item("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If

                TypeListRDR.Close()
                conn.Close()
                cmd.Dispose()
                conn.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A duplicate is any existing row with the same LocalIncidentNumber for this customer; the
    ''' offset Incident_Number plays no part. If the query throws, the incident is treated as a
    ''' duplicate and marked as a store failure, so nothing is inserted and the mail loop keeps the
    ''' message for a later run.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim sql As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim RDR As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If RDR.HasRows = True Then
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
    ''' Lists the parsed values for the operator only; nothing here feeds the database. Dates appear
    ''' in the current culture's format, and errors are dropped silently.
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
    ''' Writes the base incident row, with Incident_Number as incident_internal_id and every message
    ''' line as the close report, then calls GetIncidentID to add the child rows. A duplicate found
    ''' by the query exits before any database work and is not a store failure, so the mail loop
    ''' still deletes the message. Errors inside GetIncidentID and its callees are caught there, so
    ''' they do not set IncidentStoreFailed.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SQL As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim cmd As MySqlCommand = New MySqlCommand(SQL, conn)
            'Setup parameters and types.
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            cmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
            cmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            cmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            cmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            ' Finally closes the connection even when the insert throws, and the exception still
            ' reaches the outer Catch.
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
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
    ''' Looks the new row up by customer and LocalIncidentNumber to learn the IncidentID the
    ''' database gave it. With several matching rows the last one read is kept. If none is found,
    ''' myIncidentID stays empty and the child inserts still run with that empty ID.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty

            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim sql As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim cmd As New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim RDR As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If RDR.HasRows = True Then
                While RDR.Read()
                    myIncidentID = RDR.Item("IncidentID").ToString
                End While
            End If
            RDR.Close()
            conn.Close()
            cmd.Dispose()
            conn.Dispose()

            ' Both child inserts need myIncidentID, so they run only after the lookup above. Their
            ' errors are caught inside them, so the success lines below appear even when one of
            ' them failed.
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
    ''' Writes the civic-location row for the incident from the parsed and looked-up fields. An
    ''' empty StreetNumber is swapped for Nothing so the number is not stored as an empty string,
    ''' while the other empty fields go in as empty strings. incident_location, which is
    ''' INTERSECTION, ADDRESS or empty, is written to nl_additional_info.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try
            If StreetNumber = "" Then
                StreetNumber = Nothing
            End If


            Dim Conn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SQL As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim Cmd As MySqlCommand = New MySqlCommand(SQL, Conn)
            'Setup parameters and types.
            Cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            Cmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            Cmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            Cmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            Cmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            Cmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            Cmd.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            Cmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            Cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            Cmd.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            Cmd.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            Cmd.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            Cmd.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            Cmd.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            Cmd.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            Cmd.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            Cmd.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            Cmd.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            Cmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            Cmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            Cmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            Conn.Open()
            Try
                Cmd.ExecuteNonQuery()
            Finally
                Conn.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads times for each apparatus listed in ApparatusTextBox and writes one response row for
    ''' each that has an enroute or arrival time. For each one it scans the lines after TIMES: for
    ''' that unit's Unit: line. On a match the unit gets StationDispatch as its dispatch time, and
    ''' three scans run from the next line for Enroute:, Arrived: and Cleared:. A unit with no
    ''' matching line gets no row.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Dim s As String = ""
        Dim curpos As Integer = 0     'holds current position of space in string
        Dim StringLenth As Integer = 0
        Dim listboxcount As Integer = RawIncidentListBox.Items.Count
        Dim counter As Integer = 1    'loop counter
        Dim TimeText As String = ""

        '##################################
        'Blank out variables for next read
        '##################################
        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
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

        '__________________________________________
        'Get local units from dispatch and put into array
        '------------------------------------------
        Try
            counter = 0
            s = ""

            s = RawIncidentListBox.Items.Item(counter)
            While (Not (s.Contains("TIMES:")) And Not (counter >= listboxcount - 1))
                s = RawIncidentListBox.Items.Item(counter)
                counter += 1
            End While

            ' Cntr is where every apparatus search starts, one line past TIMES: as left by the
            ' scan above. Cntr2 becomes the line after the current unit's Unit: line and is where
            ' each of the three time scans begins.
            Dim Cntr As Integer = counter
            Dim Cntr2 As Integer = counter
            ' Empty entries, such as one from a trailing comma, are left out.
            Dim lines As String() = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each sItem As String In lines
                sItem = sItem.Trim
                UnitID = sItem
                counter = Cntr

                '#####################################################################
                'Find units in incident. Search2+ after time start point in datasheet
                '#####################################################################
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

                'Get Unit Dispatch
                While (counter < listboxcount)
                    s = RawIncidentListBox.Items.Item(counter)
                    If LineHasUnit(s, "Unit: " & sItem) Then
                        Cntr2 = counter + 1
                        UnitDispatch = StationDispatch

                        'Get Unit Enroute Time
                        counter = Cntr2
                        s = RawIncidentListBox.Items.Item(counter)
                        curpos = 0
                        StringLenth = 0
                        TimeText = ""
                        UnitEnroute = Nothing
                        ' The loop test uses the line read on the previous pass, so the Unit: line
                        ' that ends a scan is itself checked. If the line right after the unit
                        ' line is a Unit: line, no scan runs. Exit While keeps the first match.
                        While (Not (counter >= listboxcount - 1) And Not (s.Contains("Unit:")))
                            s = RawIncidentListBox.Items.Item(counter)
                            Try
                                If s.Contains("Enroute:") Then
                                    ' Enroute: is 8 characters, so Mid from curpos + 9 starts
                                    ' right after it, and the text stops before Arrived: or
                                    ' Cleared: on the same line. Example: Enroute: 10:03:30
                                    ' Arrived: 10:08:00 gives 10:03:30, which becomes that time on
                                    ' the import day.
                                    curpos = s.IndexOf("Enroute:")
                                    TimeText = Trim(Mid(s, curpos + 9, 20)).Trim
                                    If s.Contains("Arrived:") = True Then
                                        StringLenth = s.IndexOf("Arrived:")
                                        TimeText = Trim(Mid(s, curpos + 9, StringLenth - (curpos + 9))).Trim
                                    ElseIf s.Contains("Cleared:") = True Then
                                        StringLenth = s.IndexOf("Cleared:")
                                        TimeText = Trim(Mid(s, curpos + 9, StringLenth - (curpos + 9))).Trim
                                    End If
                                    UnitEnroute = Convert.ToDateTime(TimeText)
                                    Exit While
                                End If
                            Catch
                                ' wasnt able to convert to date so skip it
                            End Try
                            counter += 1
                        End While

                        'Get Unit On-scene time
                        counter = Cntr2
                        s = RawIncidentListBox.Items.Item(counter)
                        curpos = 0
                        StringLenth = 0
                        TimeText = ""
                        UnitOnscene = Nothing
                        While (Not (counter >= listboxcount - 1) And Not (s.Contains("Unit:")))
                            s = RawIncidentListBox.Items.Item(counter)
                            Try
                                ' Arrived: is also 8 characters, and the arrival text stops before
                                ' a Cleared: on the same line.
                                If s.Contains("Arrived:") Then
                                    curpos = s.IndexOf("Arrived:")
                                    TimeText = Trim(Mid(s, curpos + 9, 20)).Trim
                                    If s.Contains("Cleared:") = True Then
                                        StringLenth = s.IndexOf("Cleared:")
                                        TimeText = Trim(Mid(s, curpos + 9, StringLenth - (curpos + 9))).Trim
                                    End If
                                    UnitOnscene = Convert.ToDateTime(TimeText)
                                    Exit While
                                End If
                            Catch
                                ' wasnt able to convert to date so skip it
                            End Try
                            counter += 1
                        End While

                        'Get Unit Clear time
                        counter = Cntr2
                        s = RawIncidentListBox.Items.Item(counter)
                        curpos = 0
                        StringLenth = 0
                        TimeText = ""
                        UnitClear = Nothing
                        While (Not (counter >= listboxcount - 1) And Not (s.Contains("Unit:")))
                            s = RawIncidentListBox.Items.Item(counter)
                            Try
                                ' The clear time takes up to 20 characters after Cleared:, with no
                                ' end marker.
                                If s.Contains("Cleared:") Then
                                    curpos = s.IndexOf("Cleared:")
                                    TimeText = Trim(Mid(s, curpos + 9, 20)).Trim
                                    UnitClear = Convert.ToDateTime(TimeText)
                                    Exit While
                                End If
                            Catch
                                ' wasnt able to convert to date so skip it
                            End Try
                            counter += 1
                        End While
                    End If
                    ' After the three scans, counter sits where the clear scan stopped. Stepping
                    ' on from there, a later Unit: line for the same apparatus would be matched
                    ' again and replace these times before the single insert below.
                    counter += 1
                End While

                ' Comparing a DateTime with Nothing compares it with the minimum value, so this
                ' means an enroute or an arrival time was found. A unit with only a clear time
                ' gets no row.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then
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
    ''' Writes one NERIS_mod_unit_response row from the unit fields. Each time still at Nothing, the
    ''' DateTime minimum, is sent as an Object set to Nothing instead of that minimum date.
    ''' ReadUnitTimes, its only caller, writes a row only after a unit line matched, so UnitDispatch
    ''' here is always StationDispatch.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            Dim NullDate As Object = Nothing
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            Dim SQL As String
            SQL = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim cmd As MySqlCommand = New MySqlCommand(SQL, conn)

            'Setup parameters and types.
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If

            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If

            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NullDate
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            ' Turnout is enroute minus dispatch, and travel is on-scene minus enroute. Example:
            ' dispatch 10:00:00 and enroute 10:03:30 give 00:03:30. When either time is missing,
            ' NULL is written.
            Dim TurnoutTime As Object
            Try
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    TurnoutTime = (UnitEnroute.Subtract(UnitDispatch))
                Else
                    TurnoutTime = Nothing
                End If
            Catch
                TurnoutTime = Nothing
            End Try
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = TurnoutTime
            Dim TravelTime As Object
            ' Travel example: enroute 10:03:30 and on scene 10:11:00 give 00:07:30.
            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    TravelTime = (UnitOnscene.Subtract(UnitEnroute))
                Else
                    TravelTime = Nothing
                End If
            Catch
                TravelTime = Nothing
            End Try
            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = TravelTime
            ' The connection opens only after every parameter is added, and Finally closes it
            ' whether or not the insert throws. An error is listed in IncidentListBox and does not
            ' mark the incident as failed.
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Saves edits to the bound station record. Validate and EndEdit push pending control values
    ''' into the dataset first; otherwise the field still being edited would be left out of the
    ''' update. The beep is the only sign of success.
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
    ''' The same button swap as on load: the exact text Admin shows the parse button and hides the
    ''' mail button, and any other text does the reverse.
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
    ''' Reruns the whole parse-and-store chain on the body last saved to Incident_Message.txt
    ''' without contacting the mail server. A body stored before is stopped by the duplicate check.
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

#End Region

#Region "Close Form"

    ''' <summary>
    ''' Runs on FormClosing despite its name. It reloads the NERIS incident list if that form's
    ''' window exists, so new imports show there.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once it is closed, releasing its controls and resources.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

#End Region

End Class
