Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Net.Dns
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.IO.IsolatedStorage
Imports System.Deployment.Application

Public Class frmWelvivia_Importer
    ''' <summary>
    ''' Field initializers run once, when this form instance is created. The customer, connection
    ''' string, user and department values are therefore the ones frmLogin holds at that moment, and
    ''' later changes on the login form are not seen here.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' The plain-text body of the message being imported is written to this path. Each message
    ''' overwrites it, and ReadIncident reads it back line by line, so only the most recent body is
    ''' on disk.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\" & "Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every accepted message is saved to this one path.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\" & "Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    ''' <summary>
    ''' The fields from here down hold the state of the single incident being parsed. ParseIncident
    ''' resets them for each message, the lookup methods refine them, and the insert methods read
    ''' them, so these methods must run in the order ParseIncident calls them.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' For a DateTime, Nothing is the type's default value, DateTime.MinValue. Later tests of "=
    ''' Nothing" or "&lt;&gt; Nothing" therefore mean "no time was parsed" or "a time was parsed".
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_close As DateTime = Nothing
    Dim myIncidentID As String = String.Empty
    Dim DuplicateIncident As Boolean = False
    Dim IncidentStoreFailed As Boolean = False
    Dim StationDispatch As DateTime = Nothing

    ''' <summary>
    ''' This holds the two-digit year from the front of the local incident number. ParseIncident
    ''' sets it and GetMaxIncidentNumber reads it.
    ''' </summary>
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
    ''' These hold per-unit state. ReadUnitTimes fills them for one apparatus at a time and
    ''' InsertUnitResponceTimes writes them as one row, so they are cleared before each unit is
    ''' scanned.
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

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' Loads the fire station rows for the logged-in customer into the bound dataset;
            ' PicSave_Click writes edits back through the TableAdapterManager.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' A subject filter of exactly "Admin" switches the form to re-parsing the body already
            ' saved in the Data folder instead of fetching mail. SubjectFilterTextBox2_TextChanged
            ' applies the same test.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' This runs last so the Get Mail button ends up enabled only when the database
            ' answered.
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Opens and closes a connection purely as a reachability test; nothing is read. The button is
    ''' disabled first and re-enabled only after Open succeeds, so on failure the form stays unable
    ''' to import and the error is shown.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim conn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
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
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Connects to a POP or IMAP inbox and takes at most 25 messages, filtering each by sender and
    ''' subject. Each accepted message has its body and attachments saved to the Data folder and is
    ''' handed to ReadIncident for parsing and storage. Rejected messages are deleted straight away;
    ''' accepted ones are deleted unless storage set IncidentStoreFailed. Both protocol branches
    ''' repeat the same per-message steps against different MailBee client objects.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        Dim myPOPMailServer As MailBee.Pop3Mail.Pop3 = Nothing
        Dim myIMAPMailServer As MailBee.ImapMail.Imap = Nothing
        Dim msgCount As Integer = 1
        Dim myPopHost As String
        Dim myPopUsername As String
        Dim myPopPassword As String
        Dim myPopEmailFilter As String
        Dim mySubjectFilter As String
        Dim myPopPort As Integer
        Dim MailSender As String = String.Empty
        Dim Recipient As String = String.Empty
        Dim Subject As String = String.Empty
        Dim ProcessedCount As Integer = 0
        Dim UnknowSenderCount As Integer = 0
        Dim MessageMax As Integer = 25  ' Maximum messages to process in one session
        Dim LogPath As String = ApplicationPath & "\Data\" & "POP_log.txt"
        Dim MailserverType As String = "POP"

        Try
            ' Network check
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The counter boxes are reset for the new session; later updates overwrite them from
            ' the local counters below.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Me.Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            ' Both client objects are created whatever the protocol. Only one is connected, and
            ' the Finally block disconnects whichever one is still connected.
            myPOPMailServer = New MailBee.Pop3Mail.Pop3
            myIMAPMailServer = New MailBee.ImapMail.Imap

            ' Credentials
            myPopHost = PopHostTextBox.Text
            myPopUsername = UserNameTextBox.Text
            myPopPassword = PasswordTextBox.Text
            myPopEmailFilter = AcceptEmailFromTextBox.Text
            mySubjectFilter = SubjectFilterTextBox.Text
            myPopPort = popPortNumber.Value

            ' The protocol is chosen from the host name alone. Any host containing "IMAP" in any
            ' letter case uses the IMAP branch, for example one starting with "imap.", and every
            ' other host uses POP.
            If myPopHost.ToUpper.Contains("IMAP") Then
                MailserverType = "IMAP"
            End If

            If MailserverType = "POP" Then
                myPOPMailServer.Log.Enabled = True ' Enables session logging
                ' The session log goes to POP_log.txt in the Data folder and is cleared at the
                ' start of each session, so it only ever covers the latest run.
                myPOPMailServer.Log.Filename = LogPath
                myPOPMailServer.Log.DisableOnException = True ' Disables logging if any kind of exception is thrown
                myPOPMailServer.Log.Clear() ' Clear log file

                Me.Cursor = Cursors.WaitCursor
                myPOPMailServer.Connect(myPopHost, myPopPort, False)

                myPOPMailServer.Login(myPopUsername, myPopPassword, MailBee.AuthenticationMethods.Auto)

                ' The count is taken once at login, so messages arriving during the loop are not
                ' processed in this session.
                msgCount = myPOPMailServer.InboxMessageCount
                InboxCountTextBox.Text = msgCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If msgCount > 0 Then

                    ' Process no more than MessageMax messages
                    If msgCount <= 25 Then
                        MessageMax = msgCount
                    End If

                    ' POP message numbers start at 1. Under the POP3 protocol a message marked for
                    ' deletion is only removed when the session ends, so later messages keep their
                    ' numbers while this loop deletes earlier ones.
                    For i As Integer = 1 To MessageMax
                        ' Use .Trim because some ISPs will pad the variables with spaces
                        MailSender = myPOPMailServer.DownloadMessageHeader(i).From.Email.Trim
                        Recipient = myPOPMailServer.DownloadMessageHeader(i).To.AsString.Trim
                        Subject = myPOPMailServer.DownloadMessageHeader(i).Subject.Trim
                        LogListBox.Items.Add("From: " & MailSender)
                        LogListBox.Items.Add("Subject: " & Subject)

                        ' Check sender and subject
                        If MailSender = myPopEmailFilter Or myPopEmailFilter = "" Then


                            If Subject.Contains(mySubjectFilter) Or mySubjectFilter = "" Then
                                ' Read the entire message for processing...
                                Dim EmailMessage As Object = myPOPMailServer.DownloadEntireMessage(i)

                                ' Builds a plain-text body from the HTML part, so the parser gets
                                ' text lines even from HTML-only mail.
                                EmailMessage.MakePlainBodyFromHtmlBody()

                                Dim strBody As String = EmailMessage.bodyPlainText.ToString

                                ' *** SAVE THE MESSAGE BODY TO FILE...
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If

                                    ' This uses legacy VB file number 3. Output mode truncates the
                                    ' file, so the previous message's body is replaced; PrintLine
                                    ' adds a line ending after the body.
                                    FileOpen(3, MessageFilePath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
                                    PrintLine(3, strBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' If the body cannot be saved, the rest of this iteration is
                                    ' skipped. The message is then neither parsed, deleted nor
                                    ' counted, and it stays on the server for the next run.
                                    Continue For
                                End Try


                                ' *** DOWNLOAD AND SAVE THE ATTACHMENTS
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If

                                    ' A failure saving attachments is only logged; parsing still
                                    ' goes ahead on the saved body.
                                    If EmailMessage.HasAttachments Then
                                        For Each oAttachment As MailBee.Mime.Attachment In EmailMessage.attachments
                                            'Save each attachment on disk
                                            oAttachment.Save(AttachmentFilePath, True)
                                        Next oAttachment
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try


                                ' ReadIncident clears IncidentStoreFailed first. It becomes True
                                ' only when the duplicate check or one of the inserts hits a
                                ' database error, and the next line reads it.
                                ReadIncident()

                                ' Only a storage failure keeps the message on the server. A
                                ' duplicate, or a body rejected during parsing, leaves the flag
                                ' False, so that message is deleted too. The message counts as
                                ' processed either way.
                                If Not IncidentStoreFailed Then myPOPMailServer.DeleteMessage(i)
                                ProcessedCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Me.Refresh()
                            Else
                                ' A message whose subject does not match is deleted unparsed and
                                ' counted together with unknown senders.
                                myPOPMailServer.DeleteMessage(i)
                                UnknowSenderCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            myPOPMailServer.DeleteMessage(i)
                            UnknowSenderCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                            Me.Refresh()
                        End If
                        ' Update the remaining count
                        InboxCountTextBox.Text = (msgCount - UnknowSenderCount - ProcessedCount).ToString
                        ' The remaining count shown above is the inbox count minus both counters;
                        ' for example, 30 messages with 3 rejected and 5 processed shows 22.
                        ' DoEvents then lets the form repaint between messages.
                        Application.DoEvents()
                    Next

                    ' Disconnecting ends the POP3 session, which is when the server removes the
                    ' messages marked for deletion. Any error from it is ignored.
                    Try
                        ' FINISHED PROCESSING
                        myPOPMailServer.Disconnect()
                    Catch
                        ' If all messages are deleted, Disconnect triggers an error
                    End Try
                    ' The incident list is refreshed only if that form already has a window
                    ' handle, so the import never creates it.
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
                myIMAPMailServer.Log.Enabled = True ' Enables session logging
                myIMAPMailServer.Log.Filename = LogPath
                myIMAPMailServer.Log.DisableOnException = True ' Disables logging if any kind of exception is thrown
                myIMAPMailServer.Log.Clear() ' Clear log file

                Me.Cursor = Cursors.WaitCursor
                ' The IMAP branch applies the same batch cap, filters and deletion rules as the
                ' POP branch.
                myIMAPMailServer.Connect(myPopHost, myPopPort)
                myIMAPMailServer.Login(myPopUsername, myPopPassword, MailBee.AuthenticationMethods.Auto)

                ' Counts and message numbers below refer to the Inbox folder selected here.
                myIMAPMailServer.SelectFolder("Inbox")
                msgCount = myIMAPMailServer.MessageCount
                InboxCountTextBox.Text = msgCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If msgCount > 0 Then

                    ' Process no more than MessageMax messages
                    If msgCount <= 25 Then
                        MessageMax = msgCount
                    End If
                    ' Fetches the headers of messages 1 through MessageMax in one request,
                    ' addressed by sequence number (False means not UIDs). The collection is
                    ' zero-based, hence MessageCol(i - 1) for message i.
                    Dim MessageCol As MailBee.Mime.MailMessageCollection = myIMAPMailServer.DownloadMessageHeaders("1:" & MessageMax.ToString, False)

                    For i As Integer = 1 To MessageMax
                        ' Use .Trim because some ISPs will pad the variables with spaces
                        MailSender = MessageCol(i - 1).From.Email.Trim
                        Recipient = MessageCol(i - 1).To.ToString.Trim
                        Subject = MessageCol(i - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & MailSender)
                        LogListBox.Items.Add("Subject: " & Subject)

                        ' Check sender and subject
                        If MailSender = myPopEmailFilter Or myPopEmailFilter = "" Then


                            If Subject.Contains(mySubjectFilter) Or mySubjectFilter = "" Then
                                ' Read the entire message for processing...
                                Dim EmailMessage As Object = myIMAPMailServer.DownloadEntireMessage(i, False)

                                EmailMessage.MakePlainBodyFromHtmlBody()

                                Dim strBody As String = EmailMessage.bodyPlainText.ToString

                                ' *** SAVE THE MESSAGE BODY TO FILE...
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
                                    PrintLine(3, strBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try


                                ' *** DOWNLOAD AND SAVE THE ATTACHMENTS
                                Try
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then
                                        System.IO.File.Create(AttachmentFilePath).Dispose()
                                    End If

                                    If EmailMessage.HasAttachments Then
                                        For Each oAttachment As MailBee.Mime.Attachment In EmailMessage.attachments
                                            'Save each attachment on disk
                                            oAttachment.Save(AttachmentFilePath, True)
                                        Next oAttachment
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try


                                ReadIncident()

                                ' The message is deleted by sequence number with the UID flag off,
                                ' under the same keep-on-failure rule as POP.
                                If Not IncidentStoreFailed Then myIMAPMailServer.DeleteMessages(CStr(i), False)
                                ProcessedCount += 1
                                NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                                Me.Refresh()
                            Else
                                myIMAPMailServer.DeleteMessages(CStr(i), False)
                                UnknowSenderCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                                Me.Refresh()
                            End If
                        Else
                            myIMAPMailServer.DeleteMessages(CStr(i), False)
                            UnknowSenderCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                            Me.Refresh()
                        End If
                        ' Update the remaining count
                        InboxCountTextBox.Text = (msgCount - UnknowSenderCount - ProcessedCount).ToString
                        Application.DoEvents()
                    Next

                    ' Closing the selected folder before disconnecting matters because, under
                    ' IMAP, CLOSE also removes the messages flagged for deletion in this session.
                    ' Errors here are ignored.
                    Try
                        ' FINISHED PROCESSING
                        myIMAPMailServer.Close()
                        myIMAPMailServer.Disconnect()
                    Catch
                        ' If all messages are deleted, Disconnect triggers an error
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
            ' Any error not caught inside the loop ends the whole batch. Messages not yet reached
            ' stay on the server, and the Finally block still re-enables the button and drops the
            ' connection.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                ' Errors during this cleanup are swallowed so they cannot replace the outcome
                ' already logged.
                If myPOPMailServer IsNot Nothing AndAlso myPOPMailServer.IsConnected Then myPOPMailServer.Disconnect()
                If myIMAPMailServer IsNot Nothing AndAlso myIMAPMailServer.IsConnected Then myIMAPMailServer.Disconnect()
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Loads the saved body from MessageFilePath into RawIncidentListBox, one item per line, then
    ''' calls ParseIncident. That list box is the only input read by every parsing step and by
    ''' ReadUnitTimes. The store-failure flag is cleared first so each message starts unflagged; a
    ''' read error ends here with the flag still False.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim reader As New StreamReader(MessageFilePath)
            Do While Not reader.EndOfStream
                RawIncidentListBox.Items.Add(reader.ReadLine())
            Loop

            reader.Close()
            reader.Dispose()
            ParseIncident()

        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Extracts one incident from the lines in RawIncidentListBox by searching for fixed labels,
    ''' then runs the lookups, shows the result, checks for a duplicate and inserts. Failure in the
    ''' close-report check, the create time, the agency code or the incident number stops before
    ''' anything is stored. Failures in the address, city, description, GPS, dispatch or close-time
    ''' steps are only logged, and parsing continues.
    ''' </summary>
    Private Sub ParseIncident()
        Dim myNote As String = ""
        Dim mypoint As Integer = 0
        Dim NoteLength As Integer = 0
        Dim ListBoxCount As Integer = RawIncidentListBox.Items.Count
        Dim rowcount As Integer = 1

        ' Per-incident fields are reset here because the same form instance parses every message
        ' in a batch. ReportYear is not reset; the incident-number step overwrites it.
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
        ' County and Country start from fixed defaults for every imported incident.
        County = "WELVIVIA"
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

        ' Test if incident is the close out from the dispatch center!
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            Do Until myNote.Contains("Unit RunTimes") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop

            NoteLength = myNote.Length

            ' Only a message carrying a "Unit RunTimes" section is treated as a close-out. Any
            ' other message is logged, added to the rejection count shown on the form, and left
            ' unparsed. Because IncidentStoreFailed stays False, GetMailButton_Click still deletes
            ' it.
            If Not myNote.Contains("Unit RunTimes") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' The displayed text is converted to a number, incremented and written back; for
                ' example, "2" becomes "3".
                UnknowSenderCountTextBox.Text += 1
                Return
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        ' Get incident create and close time
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            myNote = RawIncidentListBox.Items(rowcount)
            Do Until myNote.Contains("Date/Time:") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop
            NoteLength = myNote.Length

            ' Time and date are cut out relative to the last colon and the last slash. Mid is
            ' 1-based and LastIndexOf is 0-based, so mypoint - 4 begins four characters before the
            ' colon. For "Date/Time: 03/15/24 14:32:07", the last colon is at 25, giving
            ' "14:32:07"; the last slash is at 16, giving "03/15/24".
            If NoteLength > 10 Then
                If myNote.Contains(":") Then
                    mypoint = myNote.LastIndexOf(":")
                    Dim DispatchTime As String = Trim(Mid(myNote, mypoint - 4, 8)).Trim
                    If myNote.Contains("/") Then
                        mypoint = myNote.LastIndexOf("/")
                        Dim DispatchDate As String = Trim(Mid(myNote, mypoint - 4, 8)).Trim & " " & DispatchTime
                        ' Convert.ToDateTime reads the date in the current culture's day and month
                        ' order.
                        incident_create = Convert.ToDateTime(DispatchDate)
                        ' The close time starts equal to the create time; the unit-clear scan
                        ' further down moves it forward to the latest clear time found.
                        incident_close = incident_create
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try


        ' Find the Agency Code and gather the local incident number
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)
            Do Until myNote.Contains("Incident #:") Or myNote.Contains("Incident:") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop
            ' The agency code must be exactly three characters. Any other length stops parsing
            ' with a message box, before anything is stored.
            If AgencyCodeTextBox.Text.Length <> 3 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your 3 letter Agency Code can not be blank" & vbCrLf _
                                & "Call us for your Agency Code 555-555-0100", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            NoteLength = myNote.Length
            If NoteLength >= 7 And myNote.Contains(AgencyCodeTextBox.Text.ToUpper) Then
                mypoint = myNote.IndexOf(AgencyCodeTextBox.Text.ToUpper)
                ' IndexOf is 0-based and Mid is 1-based, so a start of mypoint - 1 begins two
                ' characters before the agency code. For "Incident #: 24ABC123" with code "ABC",
                ' the code is at index 14, so Mid starts at position 13. That gives "24ABC123",
                ' and ReportYear becomes "24".
                LocalIncidentNumber = Trim(Mid(myNote, mypoint - 1, 8)).Trim
                ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            Else
                LogListBox.Items.Add("INCIDENT DOES NOT CONTAIN AGENCY CODE")
                LogListBox.Items.Add("")
                Return
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        ' Read the local report number and create the Neris report number
        Try
            ' This local ReportYear shadows the field, taking the same two characters.
            Dim ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            ' Characters 6 to 10 of the local number are the sequence part, and the If chain
            ' left-pads it to five digits. From "24ABC123", "123" becomes "00123".
            Dim IncidentID As String = Trim(Mid(LocalIncidentNumber, 6, 5)).Trim
            If IncidentID.Length = 5 Then
                IncidentID = IncidentID & "" ' Do nothing
            End If
            If IncidentID.Length = 4 Then
                IncidentID = "0" & IncidentID
            End If
            If IncidentID.Length = 3 Then
                IncidentID = "00" & IncidentID
            End If
            If IncidentID.Length = 2 Then
                IncidentID = "000" & IncidentID
            End If
            If IncidentID.Length = 1 Then
                IncidentID = "0000" & IncidentID
            End If

            ' Year and padded sequence are joined and converted with CInt, then the offset from
            ' NfirsIncidentNumberOffset is added. Incident_Number is a String, so the sum is
            ' stored back as text: "2400123" plus an offset of 1000 gives "2401123". A non-numeric
            ' part makes CInt throw, and parsing stops.
            Dim NerisIncidentID As String = ReportYear & IncidentID

            Incident_Number = CInt(NerisIncidentID)
            Incident_Number += Convert.ToDouble(NfirsIncidentNumberOffset.Value)
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try


        ' Find and parse the address
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)
            Do Until myNote.Contains("Address:") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop

            NoteLength = myNote.Length
            If NoteLength > 10 AndAlso myNote.Contains("Address:") Then

                mypoint = myNote.IndexOf("Address:")
                ' The address text starts just past the eight-character "Address:" label, is
                ' limited to 75 characters and is trimmed.
                myNote = Trim(Mid(myNote, mypoint + 9, 75)).Trim
                NoteLength = myNote.Length

                If NoteLength > 4 Then
                    ' FindUnitWord's result supplies Success and Index. With Index counted from
                    ' zero, mypoint + 4 starts the unit value right after "APT" (up to eight
                    ' characters), and Mid(myNote, 1, mypoint) keeps only the text before the
                    ' word. "RM" is handled the same way on the remaining text but leaves
                    ' UnitPrefix unchanged.
                    Dim UnitMatch = FindUnitWord(myNote, "APT")
                    If UnitMatch.Success Then
                        mypoint = UnitMatch.Index
                        UnitValue = Trim(Mid(myNote, mypoint + 4, 8)).Trim
                        UnitPrefix = "APARTMENT"
                        myNote = Trim(Mid(myNote, 1, mypoint)).Trim
                    End If
                    UnitMatch = FindUnitWord(myNote, "RM")
                    If UnitMatch.Success Then
                        mypoint = UnitMatch.Index
                        UnitValue = Trim(Mid(myNote, mypoint + 3, 8)).Trim
                        myNote = Trim(Mid(myNote, 1, mypoint)).Trim
                    End If
                End If

                ' Text after a semicolon becomes the site name, up to 20 characters. NoteLength
                ' here is still the length measured before any unit word was removed.
                If myNote.Contains(";") AndAlso NoteLength > 10 Then
                    mypoint = myNote.IndexOf(";")
                    Site1 = Trim(Mid(myNote, mypoint + 2, 20)).Trim
                    myNote = Trim(Mid(myNote, 1, mypoint)).Trim
                End If


                ' An ampersand marks an intersection: the text before it is the street, the text
                ' after it (up to 25 characters) is the cross street, and there is no house
                ' number.
                If myNote.Contains("&") Then
                    mypoint = myNote.IndexOf("&")
                    StreetName = Trim(Mid(myNote, 1, mypoint)).Trim
                    CrossStreet = Trim(Mid(myNote, mypoint + 2, 25)).Trim
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' For a plain address, the first word is taken as the house number. With no
                    ' space, Math.Max makes the number empty and the whole text the name. If the
                    ' first word is not numeric and has no digit, the full text stays the name;
                    ' for example, "MAIN ST" keeps "MAIN ST". If it has a digit, as in "12A OAK
                    ' AVE", the name is "OAK AVE" and the number is dropped.
                    mypoint = myNote.IndexOf(" ")
                    StreetNumber = Trim(Mid(myNote, 1, Math.Max(mypoint, 0))).Trim
                    StreetName = Trim(Mid(myNote, Math.Max(mypoint, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(myNote, 1, 50)).Trim
                        StreetNumber = ""
                    End If

                End If

                ' Front end NERIS sanitation
                ' Expand route abbreviations
                StreetName = StreetName.Replace("STRT", "STATE ROUTE")
                ' Route abbreviations are expanded by plain substring replacement, so "STRT" or
                ' "CORT" anywhere inside either name is replaced.
                CrossStreet = CrossStreet.Replace("STRT", "STATE ROUTE")
                StreetName = StreetName.Replace("CORT", "COUNTY ROUTE")
                CrossStreet = CrossStreet.Replace("CORT", "COUNTY ROUTE")
                ' Parse street prefix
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
                ' Parse street suffix
                NoteLength = StreetName.Length
                ' NoteLength is measured once before all the suffix tests. Mid(StreetName,
                ' NoteLength - 2, 3) is the last three characters and Mid(StreetName, NoteLength -
                ' 1, 2) the last two. For "OAK AVE N", the length is 9, the last two characters
                ' are " N", the suffix is "N" and the name is "OAK AVE".
                If NoteLength >= 4 Then
                    If Mid(StreetName, NoteLength - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, NoteLength - 3).Trim
                    End If
                    If Mid(StreetName, NoteLength - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, NoteLength - 3).Trim
                    End If
                    If Mid(StreetName, NoteLength - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, NoteLength - 3).Trim
                    End If
                    If Mid(StreetName, NoteLength - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, NoteLength - 3).Trim
                    End If
                    If Mid(StreetName, NoteLength - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, NoteLength - 2).Trim
                    End If
                    If Mid(StreetName, NoteLength - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, NoteLength - 2).Trim
                    End If
                    If Mid(StreetName, NoteLength - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, NoteLength - 2).Trim
                    End If
                    If Mid(StreetName, NoteLength - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, NoteLength - 2).Trim
                    End If

                    ' Parse Street Type
                    NoteLength = StreetName.Length
                    ' The street type is the last word when it is two to four characters long,
                    ' found by checking whether a space sits three, four or five characters from
                    ' the end. "ELM ST" gives "ST" and "ELM"; "OAK AVE" gives "AVE" and "OAK";
                    ' "PINE BLVD" gives "BLVD" and "PINE". A numeric last word leaves the name
                    ' intact.
                    If NoteLength >= 4 Then
                        If Mid(StreetName, NoteLength - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, NoteLength - 1, 2).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, NoteLength - 3).Trim
                            End If
                        ElseIf Mid(StreetName, NoteLength - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, NoteLength - 2, 3).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, NoteLength - 4).Trim
                            End If
                        ElseIf NoteLength >= 5 AndAlso Mid(StreetName, NoteLength - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, NoteLength - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, NoteLength - 5).Trim
                            End If
                        End If
                    End If
                End If
                ' Numeric types, such as the "22" from "STATE ROUTE 22", are cleared, so the
                ' number stays part of the street name.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            ' An address error is only logged; parsing continues with whatever address fields were
            ' already set.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        ' Read the Municipality
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            Do Until myNote.Contains("City:") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop

            NoteLength = myNote.Length
            If NoteLength > 8 AndAlso myNote.Contains("City:") Then
                mypoint = myNote.IndexOf(":")
                ' The municipality is taken from after the first colon on the city line, up to 20
                ' characters, and upper-cased; LookupMunicipality may later replace it with the
                ' table's city name.
                Municipality = Trim(Mid(myNote, mypoint + 2, 20)).Trim.ToUpper
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        ' Read Incident dispatch description
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            Do Until myNote.Contains("Nature Description:") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop

            NoteLength = myNote.Length
            If NoteLength > 10 Then
                mypoint = myNote.IndexOf(":")
                ' The dispatch description is taken from after the first colon, up to 50
                ' characters, and is stored as the incident's Nature.
                Description = Trim(Mid(myNote, mypoint + 2, 50)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Read the GPS Point
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            ' A GPS line must carry both the "Lat:" and "Long:" labels.
            Do Until (myNote.Contains("Lat:") And myNote.Contains("Long:")) Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop

            NoteLength = myNote.Length
            If NoteLength > 10 Then
                ' A latitude beginning with zero is treated as no position, and GpsPoint stays
                ' empty. Otherwise the labels are removed and one level of double spaces
                ' collapsed: "Lat: 41.5 Long: -81.6" becomes "41.5 -81.6".
                If Not myNote.Contains("Lat: 0") Then
                    If myNote.Contains("Lat:") Then
                        mypoint = myNote.IndexOf("Lat:")
                        GpsPoint = Trim(Mid(myNote, mypoint + 1, 50)).Trim
                        GpsPoint = GpsPoint.Replace("Lat:", "").Trim
                        GpsPoint = GpsPoint.Replace("Long:", "").Trim
                        GpsPoint = GpsPoint.Replace("  ", " ").Trim
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING GPS POINT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        ' Read the station dispatch date and time
        Try
            Dim myAgencyCode As String = AgencyCodeTextBox.Text.ToUpper
            NoteLength = 0
            rowcount = 0
            myNote = ""

            myNote = RawIncidentListBox.Items(rowcount)
            Do Until myNote.Contains("Unit RunTimes") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop

            ' The station dispatch time is the first line after the "Unit RunTimes" header that
            ' contains the agency code followed by " DISP", for example "ABC DISP". Every unit
            ' later uses this time as its dispatch time.
            While rowcount < ListBoxCount
                myNote = RawIncidentListBox.Items(rowcount)
                If myNote.Contains(myAgencyCode & " DISP") Then
                    NoteLength = myNote.Length
                    If NoteLength > 10 Then
                        If myNote.Contains(":") Then
                            mypoint = myNote.IndexOf(":")
                            ' Mid with mypoint - 2 starts one character before the hour, and nine
                            ' characters then cover a time such as "14:32:07". For "E1 ARRVD
                            ' 03/15/24 14:32:07", the first colon at 20 yields "14:32:07" and the
                            ' first slash at 11 yields "03/15/24". The same cut is used for every
                            ' unit event line.
                            Dim UnitDispatchTime As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim
                            If myNote.Contains("/") Then
                                mypoint = myNote.IndexOf("/")
                                Dim UnitDispatchDate As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim & " " & UnitDispatchTime
                                StationDispatch = Convert.ToDateTime(UnitDispatchDate)
                                Exit While
                            End If
                        End If
                    End If
                End If
                rowcount += 1
            End While

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING STATION DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try


        ' Read the incident close time from the latest unit clear time
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0

            myNote = RawIncidentListBox.Items(rowcount)
            Do Until myNote.Contains("Unit RunTimes") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop
            Dim StartRowCount As Integer = rowcount

            ' Parse the apparatus list into individual units
            Dim UnitList() As String
            ' The apparatus box holds a comma-separated list; empty entries are dropped before the
            ' loop and each entry is trimmed inside it. For example, "E1, T2,,R3" yields E1, T2
            ' and R3.
            UnitList = Split(ApparatusTextBox.Text, ",", -1, CompareMethod.Binary).Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each UnitID As String In UnitList
                UnitID = UnitID.Trim
                ' The loop variable shadows the field, so Me.UnitID is needed to set the field.
                Me.UnitID = UnitID

                rowcount = StartRowCount
                myNote = ""
                NoteLength = 0
                mypoint = 0
                ' Unlike ReadUnitTimes, this scan does not stop at the first match. Every line
                ' LineHasUnit accepts for this unit that also holds CLEAR or CMPLT is compared,
                ' and incident_close keeps the latest. With clear times of 15:05 and 15:40, it
                ' ends at 15:40.
                While rowcount < ListBoxCount
                    myNote = RawIncidentListBox.Items(rowcount)
                    ' A line whose date or time cannot be converted is skipped silently, and the
                    ' scan moves on.
                    Try
                        If LineHasUnit(myNote, UnitID) And (myNote.Contains("CLEAR") Or myNote.Contains("CMPLT")) Then
                            NoteLength = myNote.Length
                            If NoteLength > 10 AndAlso myNote.Contains(":") Then
                                mypoint = myNote.IndexOf(":")
                                Dim UnitClearTime As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim
                                If myNote.Contains("/") Then
                                    mypoint = myNote.IndexOf("/")
                                    Dim UnitClearDate As DateTime = Convert.ToDateTime(Trim(Mid(myNote, mypoint - 2, 9)).Trim & " " & UnitClearTime)
                                    If incident_close < UnitClearDate Then
                                        incident_close = UnitClearDate
                                    End If
                                End If
                            End If
                        End If
                    Catch
                    End Try
                    rowcount += 1
                End While
                rowcount += 1
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  " & "ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Read the complete Situation Report
        Try
            rowcount = 0
            myNote = ""
            NoteLength = 0
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            ' The whole message, each line trimmed and joined with CRLF, becomes the close report
            ' stored with the incident.
            Do While rowcount < ListBoxCount
                myNote = RawIncidentListBox.Items(rowcount)
                Me.IncidentCloseReport &= Trim(myNote) & vbCrLf
                rowcount += 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Order matters here. The lookups complete the address fields before they are shown and
        ' stored, the duplicate check sets the flag InsertNewIncident reads, and InsertNewIncident
        ' goes on to add the location and unit rows.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()
    End Sub
    ''' <summary>
    ''' Proposes the next internal incident number for ReportYear and this customer. It defaults to
    ''' the year followed by "00001", or uses the highest stored id with that two-character prefix
    ''' plus one; for year "24" with a maximum of 2400057, the result is "2400058". Errors are
    ''' logged and leave the default.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            Incident_Number = ReportYear & "00001"
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConn.Open()
            Dim sql As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
            Sqlcom.Parameters.AddWithValue("@ReportYear", ReportYear)
            Sqlcom.Parameters.AddWithValue("@CustomerID", CustomerID)
            ' MAX returns NULL when no row matches, which ExecuteScalar reports as DBNull, so
            ' IsNumeric fails and the default stays.
            If IsNumeric(Sqlcom.ExecuteScalar()) Then
                Dim tmpnumber As Integer = Sqlcom.ExecuteScalar
                tmpnumber += 1
                Incident_Number = tmpnumber.ToString
            End If
            MySqlConn.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Fills State and Municipality from City_ZipCodeList when ZipCode holds five characters;
    ''' otherwise, or when no row matches, it falls back to LookupZipCode. ParseIncident clears
    ''' ZipCode and its parsing never sets it, so when called from there this goes straight to the
    ''' city lookup. Errors are swallowed without logging.
    ''' </summary>
    Private Sub LookupMunicipality()
        ' Lookup municipality state by the ZipCode
        Try
            If ZipCode.Length = 5 Then
                Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlConn.Open()
                Dim sql As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
                Sqlcom.Parameters.AddWithValue("@CustomerID", CustomerID)
                Sqlcom.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim reader As MySqlDataReader
                reader = Sqlcom.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    ' If several rows match, the last row read wins.
                    Do While reader.Read()
                        State = reader.Item("State").ToString
                        Municipality = reader.Item("City").ToString.ToUpper
                    Loop
                Else
                    LookupZipCode()
                End If
                reader.Close()
                MySqlConn.Close()
                Sqlcom.Dispose()
                MySqlConn.Dispose()
            Else
                LookupZipCode()
            End If
        Catch ex As Exception
            ' System did not find the zipcode
        End Try
    End Sub
    Private Sub LookupZipCode()
        ' Lookup municipality Zip COde by the Municipality if  no ZIP CODE
        Try
            ' Looks up State and ZipCode by city name for this customer. Both sides are compared
            ' in lower case, so "SPRINGFIELD" matches a stored "Springfield". Names shorter than
            ' two characters are skipped, and with several matching rows the last one wins.
            If Municipality.Length >= 2 Then
                Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlConn.Open()
                Dim sql As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
                Sqlcom.Parameters.AddWithValue("@CustomerID", CustomerID)
                Sqlcom.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim reader As MySqlDataReader
                reader = Sqlcom.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        State = reader.Item("State").ToString
                        ZipCode = reader.Item("ZipCode").ToString
                    Loop
                End If
                reader.Close()
                MySqlConn.Close()
                Sqlcom.Dispose()
                MySqlConn.Dispose()
            End If
        Catch ex As Exception
            ' Municipality Or State Not found in the database
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    Private Sub LookupStreetType()
        ' Lookup the correct Street Type
        Try
            ' A street type of one character or none is left as it is. Otherwise the type is
            ' matched case-insensitively against either the short or the long form in
            ' StreetTypeList and replaced by the long form; no match clears it, so only listed
            ' types are stored.
            If StreetType.Length >= 2 Then
                Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlConn.Open()
                Dim sql As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
                Sqlcom.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim reader As MySqlDataReader
                reader = Sqlcom.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        StreetType = reader.Item("LongStreetType").ToString
                    Loop
                Else
                    StreetType = ""
                End If
                reader.Close()
                MySqlConn.Close()
                Sqlcom.Dispose()
                MySqlConn.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets DuplicateIncident when a row with the same local incident number already exists for
    ''' this customer; the NERIS number is not compared. On a database error both flags are set
    ''' True, so nothing is inserted and the caller keeps the message on the server.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConn.Open()
            Dim sql As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
            Sqlcom.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Sqlcom.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim reader As MySqlDataReader
            reader = Sqlcom.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If

            MySqlConn.Close()
            Sqlcom.Dispose()
            MySqlConn.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the parsed fields in IncidentListBox for the operator. Any list error is ignored, so
    ''' display problems never stop the import.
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
            ' trap list box limits
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the base incident row, then calls GetIncidentID, which adds the location and unit
    ''' rows under the new id. A duplicate returns early without setting IncidentStoreFailed, so the
    ''' message is still deleted. An insert error sets the flag and keeps it.
    ''' </summary>
    Private Sub InsertNewIncident()
        ' Insert the incident

        Try
            ' Don't import if this is a duplicate
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Return
            End If

            ' Insert the incident
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sql As String = "INSERT INTO NERIS_core_mod_incident " _
                              & "(Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, " _
                              & "Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) " _
                              & "VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, " _
                              & "@Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
            Sqlcom.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Sqlcom.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            Sqlcom.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' If no create time was parsed, DispatchDate receives DateTime's default value rather
            ' than NULL.
            Sqlcom.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            Sqlcom.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            Sqlcom.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            ' Marks the row as coming from a dispatch import.
            Sqlcom.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            Sqlcom.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            Sqlcom.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            MySqlConn.Open()
            Try
                Sqlcom.ExecuteNonQuery()
            Finally
                MySqlConn.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' The follow-up rows need the database id of the row just inserted, so GetIncidentID
            ' runs only after ExecuteNonQuery succeeds.
            GetIncidentID()

        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Reads back the IncidentID of the row just inserted, using the customer and local number key
    ''' that CheckForDuplicates checked. If several rows match, the last read wins. The location
    ''' insert and the unit-time reading then run, both depending on myIncidentID.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            ' GET THE INCIDENT ID FOR THE newly added incident
            myIncidentID = String.Empty
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConn.Open()
            Dim sql As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
            Sqlcom.Parameters.AddWithValue("@CustomerID", CustomerID)
            Sqlcom.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim reader As MySqlDataReader
            reader = Sqlcom.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows Then
                Do While reader.Read()
                    myIncidentID = reader.Item("IncidentID").ToString
                Loop
            End If
            reader.Close()
            MySqlConn.Close()
            Sqlcom.Dispose()
            MySqlConn.Dispose()

            ' Insert the incident location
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
    ''' Writes one civic location row from the parsed address fields, linked to myIncidentID. Errors
    ''' are listed in IncidentListBox but do not set IncidentStoreFailed, so the message is still
    ''' deleted.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        ' Make sure you have the Incident ID before inserting the location information
        Try
            ' An empty house number, as for intersections and name-only addresses, is replaced
            ' with Nothing, so the parameter carries Nothing rather than an empty string.
            If StreetNumber = "" Then
                StreetNumber = Nothing
            End If
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sql As String = "INSERT INTO NERIS_mod_civic_location " _
                              & "(Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, " _
                              & "sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, " _
                              & "place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) " _
                              & "VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, " _
                              & "@StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, " _
                              & "@DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
            Sqlcom.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Sqlcom.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            Sqlcom.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            Sqlcom.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            Sqlcom.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            Sqlcom.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            Sqlcom.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            Sqlcom.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            Sqlcom.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            Sqlcom.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            Sqlcom.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            Sqlcom.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            Sqlcom.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            Sqlcom.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            Sqlcom.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            Sqlcom.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            Sqlcom.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            Sqlcom.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            Sqlcom.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' The location kind chosen during parsing, "ADDRESS" or "INTERSECTION", is stored in
            ' nl_additional_info.
            Sqlcom.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            Sqlcom.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            Sqlcom.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            MySqlConn.Open()
            Try
                Sqlcom.ExecuteNonQuery()
            Finally
                MySqlConn.Close()
            End Try
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' For each apparatus in ApparatusTextBox, this scans the run-time lines for the unit's first
    ''' en-route (RESP or ENRT), arrival (ARRVD) and clear (CLEAR or CMPLT) times and inserts one
    ''' response row per unit. Each scan restarts at the line found after the "Unit RunTimes"
    ''' header, and lines that fail to convert are skipped.
    ''' </summary>
    Private Sub ReadUnitTimes()
        ' Read the response times of each unit in the apparatus list
        Try
            Dim myNote As String = ""
            Dim mypoint As Integer = 0
            Dim ListBoxCount As Integer = RawIncidentListBox.Items.Count
            Dim rowcount As Integer = 1

            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty
            ' Every unit row is written with both modes set to "EMERGENT".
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


            ' Locate findings section
            rowcount = 0
            myNote = ""
            mypoint = 0
            myNote = RawIncidentListBox.Items(rowcount)

            Do Until myNote.Contains("Unit RunTimes") Or rowcount >= ListBoxCount - 1
                myNote = RawIncidentListBox.Items(rowcount)
                rowcount += 1
            Loop
            Dim StartRowCount As Integer = rowcount

            ' Parse the apparatus list into individual units
            Dim UnitList() As String
            UnitList = Split(ApparatusTextBox.Text, ",", -1, CompareMethod.Binary).Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each UnitID As String In UnitList
                UnitID = UnitID.Trim
                Me.UnitID = UnitID

                ' *************************************
                ' WHILE LOOP FOR UNIT TIMES
                ' *************************************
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


                ' ******************************************
                ' READ UNIT ENROUTE TIME
                ' ******************************************
                rowcount = StartRowCount
                UnitEnroute = Nothing
                While rowcount < ListBoxCount
                    myNote = RawIncidentListBox.Items(rowcount)
                    Try
                        ' The first matching line wins (Exit While), unlike the latest-clear rule
                        ' used for the incident close time.
                        If LineHasUnit(myNote, UnitID) And (myNote.Contains("RESP") Or myNote.Contains("ENRT")) AndAlso myNote.Contains(":") Then
                            mypoint = myNote.IndexOf(":")
                            Dim UnitEnrouteTime As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim
                            If myNote.Contains("/") Then
                                mypoint = myNote.IndexOf("/")
                                Dim UnitEnrouteDate As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim & " " & UnitEnrouteTime
                                UnitEnroute = Convert.ToDateTime(UnitEnrouteDate)
                                Exit While
                            End If
                        End If
                    Catch
                    End Try
                    rowcount += 1
                End While

                ' ******************************************
                ' READ UNIT ONSCENE TIME
                ' ******************************************
                rowcount = StartRowCount
                UnitOnscene = Nothing
                While rowcount < ListBoxCount
                    myNote = RawIncidentListBox.Items(rowcount)
                    Try
                        If LineHasUnit(myNote, UnitID) And myNote.Contains("ARRVD") AndAlso myNote.Contains(":") Then
                            mypoint = myNote.IndexOf(":")
                            Dim UnitOnsceneTime As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim
                            If myNote.Contains("/") Then
                                mypoint = myNote.IndexOf("/")
                                Dim UnitOnsceneDate As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim & " " & UnitOnsceneTime
                                UnitOnscene = Convert.ToDateTime(UnitOnsceneDate)
                                Exit While
                            End If
                        End If
                    Catch
                    End Try
                    rowcount += 1
                End While

                ' ******************************************
                ' READ UNIT CLEAR TIME
                ' ******************************************
                rowcount = StartRowCount
                UnitClear = Nothing
                While rowcount < ListBoxCount
                    myNote = RawIncidentListBox.Items(rowcount)
                    Try
                        If LineHasUnit(myNote, UnitID) And (myNote.Contains("CLEAR") Or myNote.Contains("CMPLT")) AndAlso myNote.Contains(":") Then
                            mypoint = myNote.IndexOf(":")
                            Dim UnitClearTime As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim
                            If myNote.Contains("/") Then
                                mypoint = myNote.IndexOf("/")
                                Dim UnitClearDate As String = Trim(Mid(myNote, mypoint - 2, 9)).Trim & " " & UnitClearTime
                                UnitClear = Convert.ToDateTime(UnitClearDate)
                                Exit While
                            End If
                        End If
                    Catch
                    End Try
                    rowcount += 1
                End While
                ' A unit is inserted only if at least one of en route, on scene or clear was
                ' parsed; a listed unit with none of these is treated as not having responded and
                ' gets no row.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Or UnitClear <> Nothing Then
                    InsertUnitResponceTimes()
                End If
                ' *************************************
                ' END OF UNIT TIME TABLES WHILE LOOP
                ' *************************************
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  " & "ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Writes one unit response row from the per-unit fields, linked to myIncidentID, sending
    ''' Nothing for any time still at its default value. Turnout and travel durations are computed
    ''' here. Errors are listed but do not set IncidentStoreFailed.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            ' Unparsed times are sent as a parameter value of Nothing rather than
            ' DateTime.MinValue.
            Dim NullDateValue As Object = Nothing

            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            If MySqlConn.State = ConnectionState.Open Then MySqlConn.Close()

            Dim sql As String = "INSERT INTO NERIS_mod_unit_response " _
                              & "(Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, " _
                              & "transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, " _
                              & "time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, " _
                              & "time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, " _
                              & "time_hospital_clear, time_turnout, time_travel) " _
                              & "VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, " _
                              & "@UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, " _
                              & "@UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, " _
                              & "@hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim Sqlcom As New MySqlCommand(sql, MySqlConn)
            Sqlcom.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Sqlcom.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            Sqlcom.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            Sqlcom.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            Sqlcom.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            Sqlcom.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            Sqlcom.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination
            If UnitDispatch = Nothing Then
                Sqlcom.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                Sqlcom.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                Sqlcom.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                Sqlcom.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                Sqlcom.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                Sqlcom.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                Sqlcom.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                Sqlcom.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                Sqlcom.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                Sqlcom.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                Sqlcom.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                Sqlcom.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NullDateValue
            Else
                Sqlcom.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Dim EnrouteTimespan As Object
            Dim ArrivedTimespan As Object

            Try
                ' Turnout is en route minus dispatch, and travel is on scene minus en route.
                ' Dispatch 14:30:00, en route 14:31:30 and on scene 14:38:00 give 00:01:30 and
                ' 00:06:30. If either time is missing, the duration is sent as Nothing.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    EnrouteTimespan = Nothing
                End If

            Catch
                EnrouteTimespan = Nothing
            End Try
            Sqlcom.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan
            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If

            Catch
                ArrivedTimespan = Nothing
            End Try
            Sqlcom.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan
            MySqlConn.Open()
            Try
                Sqlcom.ExecuteNonQuery()
            Finally
                MySqlConn.Close()
            End Try
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Validate and EndEdit push any pending edit in the bound station fields into the
            ' dataset before UpdateAll writes it.
            Me.Validate()
            FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same "Admin" toggle as MainForm_Load, showing the parse button instead of Get
    ''' Mail.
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
            ' Ignore the error
        End Try
    End Sub

    ''' <summary>
    ''' Re-parses the body already saved at MessageFilePath without contacting the mail server,
    ''' storing it as a new incident unless it is a duplicate, and then refreshes the incident list
    ''' if that form is open. Errors are ignored.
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
            ' Ignore the error
        End Try
    End Sub

    ''' <summary>
    ''' While closing, refreshes the NERIS incident list if that form has a window handle, so newly
    ''' imported incidents appear there.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch
            ' Handle any reload errors silently
        End Try
    End Sub

    ''' <summary>
    ''' Disposes this form once it has closed, so a later open gets a new instance with freshly
    ''' initialized fields.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

End Class
