' Imports dispatch reports that arrive by e-mail into the MySQL incident tables of the logged-in
' customer. GetMailButton_Click reads up to 25 inbox messages over POP or IMAP. It deletes
' messages whose sender or subject fails the filters, and for each accepted message it writes the
' plain-text body to MessageFilePath and calls ReadIncident. ReadIncident loads that file into
' RawIncidentListBox, and ParseIncident turns its keyword lines into class fields, then runs the
' lookups, the duplicate check and the inserts in a fixed order. These methods take no arguments
' and share everything through the form's fields, so each message's values are reset before
' parsing and used before the next message starts. ReportFailed, set along that chain, decides
' whether the caller removes an accepted message from the server.
Imports MailBee.Pop3Mail
Imports MailBee
Imports MailBee.Mime
Imports MailBee.ImapMail
Imports MySql.Data.MySqlClient
Imports System.IO


''' <summary>
''' Fields declared with Dim at class level are private to this form. ParseIncident resets the
''' per-incident fields and ReadUnitTimes resets the per-unit fields. Those resets leave ReportYear
''' and StationDispatch untouched.
''' </summary>
Public Class frmBryx_Importer

    'Global variables
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' These initializers run once, when the form instance is created. The customer, connection
    ''' string, user and FDID are therefore read from frmLogin at that moment, and later changes on
    ''' the login form do not reach this instance.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text

    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' This one file passes each message from download to parsing. GetMailButton_Click overwrites
    ''' it with every message body and ReadIncident reads it back. ParseIncidentButton_Click
    ''' re-parses whatever body it last held.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every message is saved to this one fixed path with overwrite on, so
    ''' after a message only its last attachment remains here.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    'Variables
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    ''' <summary>
    ''' GetMaxIncidentNumber builds this as the two-digit report year followed by a sequence, and it
    ''' is written to the incident_internal_id column.
    ''' </summary>
    Dim Incident_Number As String = String.Empty
    ''' <summary>
    ''' This is the value after "incidentId:" in the message. CheckForDuplicates and GetIncidentID
    ''' both look rows up by this number together with CustomerID.
    ''' </summary>
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' This holds the converted dispatch timestamp, or the time of import when no usable timestamp
    ''' line is found. incident_close is always given the same value.
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_close As DateTime = Nothing
    ''' <summary>
    ''' This is the key of the row just inserted into NERIS_core_mod_incident, read back by
    ''' GetIncidentID. It is used as Incident_incidentID for the location row and the unit-response
    ''' rows.
    ''' </summary>
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' CheckForDuplicates sets this flag. While it is True, InsertNewIncident writes nothing for
    ''' the message.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' ReadIncident clears this flag. It becomes True when reading the file, the duplicate check or
    ''' the incident insert throws, and the mail loop deletes an accepted message only while it is
    ''' False. A body that lacks the report header or an incidentId line ends parsing early and
    ''' leaves the flag False, so that message is deleted.
    ''' </summary>
    Dim ReportFailed As Boolean = False
    Dim StationDispatch As DateTime = Nothing
    ''' <summary>
    ''' This is the two-digit year of the converted dispatch time. ParseIncident never clears it, so
    ''' a report whose timestamp cannot be read reuses the year from the previous message in the
    ''' same session.
    ''' </summary>
    Dim ReportYear As String = String.Empty

    ''' <summary>
    ''' This holds "ADDRESS" or "INTERSECTION" once a street line is parsed, and stays empty
    ''' otherwise. It is stored in the nl_additional_info column of the location row.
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
    ''' This holds the whole message text, one trimmed line per raw line, and is stored as the
    ''' incident's close report.
    ''' </summary>
    Dim IncidentCloseReport As String = String.Empty
    ''' <summary>
    ''' This is the raw text after "coordinates:", kept as a single string and stored in
    ''' incident_point.
    ''' </summary>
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
    ''' ReadUnitTimes fills these per-unit values for one apparatus at a time.
    ''' InsertUnitResponceTimes uses them before the next unit overwrites them.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty
    ''' <summary>
    ''' For a DateTime field, Nothing means DateTime.MinValue. InsertUnitResponceTimes reads that
    ''' value as "no time" and sends NoDate in its place.
    ''' </summary>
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
    ''' Clears the three list boxes and sets the MailBee license key before GetMailButton_Click
    ''' creates any Pop3 or Imap object. Then fills the FireStation table for this customer, picks
    ''' which action button is visible, and probes the database.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            Global.MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' Loads this customer's FireStation rows into the bound dataset. PicSave_Click writes
            ' edits to those rows back through TableAdapterManager.
            FireStationTableAdapter.Fill(DataDemonDataSet.FireStation, CustomerID)

            ' The literal subject filter "Admin" puts the form in re-parse mode. The mail button
            ' is hidden and ParseIncidentButton is shown, which parses the last saved body without
            ' contacting the mail server.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' The probe runs last, so a failure leaves GetMailButton disabled while the rest of
            ' the form is already loaded.
            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens and closes one connection to prove the connection string works. GetMailButton is
    ''' disabled first and re-enabled only after Open succeeds, so an import cannot start while the
    ''' database is unreachable. A failure is both logged and shown in a message box.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False

            Dim MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            MySqlConnection.Open()
            MySqlConnection.Close()
            MySqlConnection.Dispose()

            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Runs one import pass. Each accepted message goes through body save, attachment save and
    ''' ReadIncident, and is then deleted if ReportFailed is still False; rejected messages are
    ''' deleted at once. Text boxes count processed, rejected and remaining messages. The Finally
    ''' block re-enables the button and disconnects whichever client is still connected.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        ' Both clients are declared outside the Try so that the Finally block can reach them and
        ' disconnect whichever one was connected when an exception ended the pass.
        Dim mpopCon As Pop3 = Nothing
        Dim imapCon As Imap = Nothing
        Try

            ' When the machine reports no network, the pass stops before any list is cleared or
            ' any connection is tried.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The integer 0 is converted implicitly to the text "0". The counters restart at zero
            ' on each pass.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            'write log
            LogListBox.Items.Add("Import Started")
            Me.Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            'declare mail connectors
            mpopCon = New Pop3()
            imapCon = New Imap

            'declare variables
            Dim BoxCount As Integer = 1
            Dim MailServerName As String = PopHostTextBox.Text
            Dim UserName As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim EmailFilter As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectFilterTextBox.Text
            Dim ServerPort As Integer = popPortNumber.Value

            Dim from As String = String.Empty
            Dim myBody As String = String.Empty
            Dim mysubject As String = String.Empty

            Dim AttachmentCount As Integer = 0
            Dim SavedCount As Integer = 0
            Dim OtherCount As Integer = 0
            Dim AttLoop As Integer = 0
            ' This is the per-pass cap, and it stays 25 when the inbox holds more. With 40
            ' messages, the first 25 are handled now and the other 15 wait for the next click;
            ' with 7 messages, the cap becomes 7.
            Dim LimitAttToload = 25
            Dim MailLogPath As String = ApplicationPath & "\Data\POP_log.txt"
            Dim MailProtokol As String = "POP"
            ' IMAP is used only when the server name contains "IMAP" in any letter case, and every
            ' other name is treated as POP. The same port box feeds both protocols.
            If MailServerName.ToUpper.Contains("IMAP") Then
                MailProtokol = "IMAP"
            End If

            If MailProtokol = "POP" Then

                '----------------------------------------POP-------------------------------------------------------------------------------------------------------------------------------
                'email logging--------------------------------------------------------------
                mpopCon.Log.Enabled = True
                ' POP and IMAP sessions both log to the same POP_log.txt under the Data folder,
                ' and the log is cleared before each session starts.
                mpopCon.Log.Filename = MailLogPath
                mpopCon.Log.DisableOnException = True
                mpopCon.Log.Clear()

                'connect and login to mail server-------------------------------------------
                Me.Cursor = Cursors.WaitCursor
                mpopCon.Connect(MailServerName, ServerPort, False)
                ' AuthenticationMethods.Auto lets MailBee choose a login method that the server
                ' supports.
                mpopCon.Login(UserName, Password, AuthenticationMethods.Auto)

                'get a count of messages----------------------------------------------------
                BoxCount = mpopCon.InboxMessageCount
                ' InboxCountTextBox starts at the full inbox count. After each message it shows
                ' how many of that count are still left.
                InboxCountTextBox.Text = BoxCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If BoxCount > 0 Then
                    'limit to 25 messages per pass
                    If BoxCount <= 25 Then LimitAttToload = BoxCount
                    'get mail headers-----------------------------------------------------------
                    For AttLoop = 1 To LimitAttToload
                        'get header info
                        from = mpopCon.DownloadMessageHeader(AttLoop).From.Email.Trim
                        ' Each DownloadMessageHeader call here fetches the header of the same
                        ' message number again. The sender must equal EmailFilter, and an empty
                        ' filter accepts every sender; likewise an empty SubjectFilter accepts
                        ' every subject.
                        Dim sendTo As String = mpopCon.DownloadMessageHeader(AttLoop).To.AsString.Trim
                        mysubject = mpopCon.DownloadMessageHeader(AttLoop).Subject.Trim
                        LogListBox.Items.Add("From: " & from)
                        LogListBox.Items.Add("Subject: " & mysubject)

                        'Check if this is a valid sender
                        If from = EmailFilter Or (EmailFilter = "") Then

                            'Check if this is a valid subject
                            If mysubject.Contains(SubjectFilter) Or (SubjectFilter = "") Then

                                'download full message
                                Dim msg As Object = mpopCon.DownloadEntireMessage(AttLoop)

                                'get plain text body
                                msg.MakePlainBodyFromHtmlBody()
                                ' msg is typed Object, so this member and
                                ' MakePlainBodyFromHtmlBody are resolved at run time. Building the
                                ' plain body from HTML gives bodyPlainText content for HTML-only
                                ' mail, which the line-based parser needs.
                                Dim bodyText As String = msg.bodyPlainText.ToString()

                                'write message body to a new file
                                Try
                                    ' A missing file is first created empty. Opening it for Output
                                    ' then truncates it, so it holds only the current message
                                    ' body.
                                    If Not File.Exists(MessageFilePath) Then
                                        Dim fs As FileStream = File.Create(MessageFilePath)
                                        fs.Dispose()
                                    End If

                                    ' File number 3 is closed again before ReadIncident opens the
                                    ' same path with a StreamReader.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, bodyText)
                                    FileClose(3)

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' Skipping here also leaves SavedCount, the processed box and
                                    ' the remaining-count box unchanged for this message.
                                    Continue For
                                End Try

                                'download attachments
                                Try
                                    If Not File.Exists(AttachmentFilePath) Then
                                        Dim fs As FileStream = File.Create(AttachmentFilePath)
                                        fs.Dispose()
                                    End If

                                    ' A failure while saving attachments is only logged. The
                                    ' message still goes on to ReadIncident.
                                    If msg.HasAttachments Then
                                        Dim att As Attachment
                                        For Each att In msg.attachments()
                                            ' The second argument turns overwrite on, so each
                                            ' attachment replaces the one saved before it.
                                            att.Save(AttachmentFilePath, True)
                                        Next att
                                    End If

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                'read incident report
                                ReadIncident()

                                'remove mail message---------------------------
                                If Not ReportFailed Then mpopCon.DeleteMessage(AttLoop)

                                ' A message whose body could not be saved, or whose report could
                                ' not be read or stored, stays on the server for the next run.
                                ' SavedCount counts messages taken for import, not rows written.
                                SavedCount += 1
                                NumberOfProcessedTextBox.Text = SavedCount.ToString
                                Me.Refresh()

                            Else
                                'Delete invalid subject
                                mpopCon.DeleteMessage(AttLoop)
                                ' A rejected message is deleted immediately and counted in
                                ' OtherCount. That counter fills the unknown-sender box even when
                                ' the subject, not the sender, caused the rejection.
                                OtherCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = OtherCount.ToString
                                Me.Refresh()

                            End If

                        Else
                            'Delete invalid sender
                            mpopCon.DeleteMessage(AttLoop)
                            OtherCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = OtherCount.ToString
                            Me.Refresh()

                        End If

                        ' Example: with 30 messages in the box, after 4 saved and 1 rejected the
                        ' box shows 25. Messages skipped by Continue For never reach this line.
                        InboxCountTextBox.Text = (BoxCount - OtherCount - SavedCount).ToString
                        ' The whole pass runs on the UI thread, so DoEvents lets the form repaint
                        ' between messages. GetMailButton stays disabled meanwhile, which stops a
                        ' second click from starting a nested pass.
                        Application.DoEvents()
                    Next

                    ' Errors on disconnect are swallowed so that the list refresh and the
                    ' completion message still run. Under POP3, deletions marked during the
                    ' session take effect when the session ends normally, so message numbers do
                    ' not shift while the loop runs.
                    Try
                        'Disconnect from server
                        mpopCon.Disconnect()
                    Catch
                    End Try

                    ' The default instance of frmIncidents is reloaded only if its window already
                    ' exists. An import therefore never forces that window to be created.
                    If frmIncidents.IsHandleCreated Then
                        'refresh incident form
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()

                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    'display message of empty inbox
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()

                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            Else
                '------------------------------------------------IMAP-------------------------------------------------------------------------------------------------------------------------

                'email logging--------------------------------------------------------------
                imapCon.Log.Enabled = True
                imapCon.Log.Filename = MailLogPath
                imapCon.Log.DisableOnException = True
                imapCon.Log.Clear()

                'connect and login to mail server-------------------------------------------
                Me.Cursor = Cursors.WaitCursor
                ' Unlike the POP call, this Connect takes no third argument. Messages are then
                ' read from the folder named "Inbox".
                imapCon.Connect(MailServerName, ServerPort)
                imapCon.Login(UserName, Password, AuthenticationMethods.Auto)
                imapCon.SelectFolder("Inbox")

                'get a count of messages----------------------------------------------------
                BoxCount = imapCon.MessageCount
                InboxCountTextBox.Text = BoxCount.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If BoxCount > 0 Then

                    'limit to 25 messages per pass
                    If BoxCount <= 25 Then LimitAttToload = BoxCount

                    'get mail headers-----------------------------------------------------------
                    Dim msgsCollection As MailMessageCollection = imapCon.DownloadMessageHeaders("1:" & LimitAttToload.ToString, False)
                    ' Headers for messages 1 through LimitAttToload arrive in one request for the
                    ' sequence range "1:N", for example "1:25". The returned collection is
                    ' zero-based, so message number AttLoop sits at index AttLoop - 1.
                    For AttLoop = 1 To LimitAttToload

                        'get header info
                        from = msgsCollection(AttLoop - 1).From.Email.Trim
                        Dim sendto As String = msgsCollection(AttLoop - 1).To.ToString.Trim
                        mysubject = msgsCollection(AttLoop - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & from)
                        LogListBox.Items.Add("Subject: " & mysubject)

                        'Check if this is a valid sender
                        If (from = EmailFilter) Or (EmailFilter = "") Then

                            'Check if this is a valid subject
                            If (mysubject.Contains(SubjectFilter)) Or (SubjectFilter = "") Then


                                'download full message
                                Dim imapmsg As Object = imapCon.DownloadEntireMessage(AttLoop, False)

                                'get plain text body
                                imapmsg.MakePlainBodyFromHtmlBody()
                                ' The second argument False on DownloadEntireMessage and
                                ' DeleteMessages means AttLoop is a sequence number, not a UID.
                                Dim bodyText As String = imapmsg.bodyPlainText.ToString()

                                'write message body to a new file
                                Try
                                    If Not File.Exists(MessageFilePath) Then
                                        Dim fs As FileStream = File.Create(MessageFilePath)
                                        fs.Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, bodyText)
                                    FileClose(3)

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                'download attachments
                                Try
                                    If Not File.Exists(AttachmentFilePath) Then
                                        Dim fs As FileStream = File.Create(AttachmentFilePath)
                                        fs.Dispose()
                                    End If

                                    If imapmsg.HasAttachments Then
                                        Dim att As Attachment
                                        For Each att In imapmsg.attachments()
                                            att.Save(AttachmentFilePath, True)
                                        Next att
                                    End If

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                'read incident report
                                ReadIncident()

                                'remove mail message---------------------------
                                If Not ReportFailed Then imapCon.DeleteMessages(CType(AttLoop, String), False)

                                SavedCount += 1
                                NumberOfProcessedTextBox.Text = SavedCount.ToString
                                Me.Refresh()

                            Else
                                'Delete invalid subject
                                imapCon.DeleteMessages(CType(AttLoop, String), False)
                                OtherCount += 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = OtherCount.ToString
                                Me.Refresh()

                            End If

                        Else
                            'Delete invalid sender
                            imapCon.DeleteMessages(CType(AttLoop, String), False)
                            OtherCount += 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = OtherCount.ToString
                            Me.Refresh()

                        End If

                        InboxCountTextBox.Text = (BoxCount - OtherCount - SavedCount).ToString
                        Application.DoEvents()

                    Next

                    ' Close is called on the selected folder before Disconnect. Under IMAP,
                    ' closing a selected folder removes the messages flagged as deleted.
                    Try
                        'Disconnect from server
                        imapCon.Close()
                        imapCon.Disconnect()

                    Catch
                    End Try

                    If frmIncidents.IsHandleCreated Then
                        'refresh incident form
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()

                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    'display message of empty inbox
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()

                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            End If

        Catch ex As Exception
            ' Any exception from connecting, logging in or the loop lands here and ends the pass.
            ' The Finally block still runs afterwards.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub

        Finally
            ' This runs on every exit from the Try, including both Exit Sub statements, so the
            ' mail button is enabled again once a pass ends.
            GetMailButton.Enabled = True
            Try
                ' The IsConnected checks skip a client that is already closed, and any error
                ' raised here is ignored.
                If mpopCon IsNot Nothing AndAlso mpopCon.IsConnected Then mpopCon.Disconnect()
                If imapCon IsNot Nothing AndAlso imapCon.IsConnected Then imapCon.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Copies the saved body line by line into RawIncidentListBox, which is the only input
    ''' ParseIncident reads, and then parses it. ReportFailed is cleared first so each message
    ''' starts clean. An exception that is not handled lower down sets the flag and shows a message
    ''' box.
    ''' </summary>
    Private Sub ReadIncident()
        ReportFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            ' GetMailButton_Click has just rewritten this file; when the call comes from
            ' ParseIncidentButton_Click, the file still holds the last body saved.
            Dim sr As New StreamReader(MessageFilePath)
            While sr.EndOfStream = False
                RawIncidentListBox.Items.Add(sr.ReadLine)
            End While

            sr.Close()
            sr.Dispose()

            ParseIncident()

        Catch ex As Exception
            ReportFailed = True
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    Private Sub ParseIncident()

        'Message File Structure'"
        '
        '
        '   Bryx Dispatch Report
        '   timestamp: 2008-06-08 09:15:10
        '   incidentId: 0x1234567890ab
        '   narrative: 250: Vehicle lockout
        '   street: (Location name)
        '   city: London
        '   coordinates: 45.123,-105.123
        '   unit: Medical Bay 1 responded.
        '   timestamp: 2023-06-08 09:15:20
        '   unit: Medical Bay 1 arrived on scene.
        '   timestamp: 2023-06-08 09:50:08
        '

        'Local Variables
        Dim strline As String = ""
        Dim intlooper As Integer = 0
        Dim varlength As Integer = 0
        ' Linecount is the number of raw lines, and it bounds every scan below.
        Dim Linecount As Integer = RawIncidentListBox.Items.Count
        Dim RawReportLoop As Integer = 1

        'Import Variables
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
        ' County and Country are preset for every report because no message line is parsed into
        ' them. State and ZipCode can come only from the city and zip lookups.
        County = "NORROTO"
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

        'Check if this is a valid report
        Try
            ' Each keyword scan follows one pattern: read the line at RawReportLoop and then
            ' advance. It stops when the line holds the keyword or the index reaches Linecount -
            ' 1. When it ends, strline is the last line read, which is the match if there was one.
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0

            ' On an empty report, Items(0) throws. The Catch below then logs the error and the
            ' method stops with ReportFailed still False.
            strline = RawIncidentListBox.Items(RawReportLoop)
            While strline.Contains("Bryx Dispatch Report") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            varlength = strline.Length
            If strline.Contains("Bryx Dispatch Report") = False Then
                LogListBox.Items.Add("This is not an incident")
                LogListBox.Items.Add("")
                ' Adding 1 to the box text converts the text to a number, so "3" becomes 4.
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR Reading Bryx Dispatch Report" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'get the Dispatch Date&Time timestamp: 2008-06-08 09:15:10
        Try
            Dim strDate As String = String.Empty
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)
            ' If no timestamp line is found, or the line is too short, the dispatch time falls
            ' back to the time of import.
            incident_create = Now
            ' The first "timestamp:" line is taken, which is the report's dispatch time. Later
            ' unit lines use the same key but are never reached.
            While strline.Contains("timestamp:") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            varlength = strline.Length
            ' Lines of 10 characters or fewer are treated as having no value.
            If varlength > 10 Then
                ' For "timestamp: " followed by a date and time, IndexOf(":") returns 9. Mid
                ' therefore starts at character 11, the space after the colon, and takes 20
                ' characters, and Trim leaves the 19-character date and time. Only the first colon
                ' counts, so the colons inside the time do not move the cut.
                intlooper = strline.IndexOf(":")
                'Converting this date from UTC to the local time-----------------------------------------
                Dim strRawDate As String = Trim(Mid(strline, intlooper + 2, 20))
                ' The Windows zone id is used when the system lists it, and the IANA id otherwise,
                ' so the lookup works on systems with either naming.
                Dim GMTTime As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById(If(TimeZoneInfo.GetSystemTimeZones().Any(Function(z) z.Id = "Eastern Standard Time"), "Eastern Standard Time", "America/New_York"))
                ' Convert.ToDateTime parses the text with the current culture. The result is
                ' treated as UTC and converted to Eastern time, with daylight saving applied by
                ' the zone's rules. Unparsable text throws, is logged, and leaves incident_create
                ' at the time of import.
                Dim ConvertedTime As DateTime = TimeZoneInfo.ConvertTimeFromUtc(Convert.ToDateTime(strRawDate), GMTTime)
                'set the TimeZone to Daylight time if we are using daylight time
                Dim IsEDT As Boolean = ConvertedTime.IsDaylightSavingTime()
                If IsEDT = True Then
                    ConvertedTime.AddHours(1)
                End If
                '----------------------------------------------------------------------------------------
                ReportYear = ConvertedTime.ToString("yy")
                incident_create = ConvertedTime
                ' The message carries no closing time, so the close time is set equal to the
                ' dispatch time.
                incident_close = incident_create

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default

        End Try

        'get the Incident Number Incident Number Format = incidentId: 0x1234567890ab
        Try
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)

            While strline.Contains("incidentId:") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            varlength = strline.Length
            ' Without an incidentId line there is no key for the duplicate check, so the method
            ' stops here before any lookup or insert.
            If Not strline.Contains("incidentId:") Then
                LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            If varlength > 10 Then
                ' For a line "incidentId: X", the colon is at index 10, so Mid starts at character
                ' 12 and takes 20 characters. After trimming, at most 19 characters of the ID are
                ' kept.
                intlooper = strline.IndexOf(":")
                'Strip Out the Incident ID Number----------------------------------------------------------------
                LocalIncidentNumber = Trim(Mid(strline, intlooper + 2, 20)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub

        End Try

        'Get the Street Address from raw data Address = street: (Location name)
        Try
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)
            incident_location = ""

            ' Whichever of "street:" or "location:" appears first ends the scan.
            While strline.Contains("street:") = False And strline.Contains("location:") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While
            ' This reads the line at the last index the loop visited, which is the same line
            ' already held in strline.
            strline = RawIncidentListBox.Items(RawReportLoop - 1)


            varlength = strline.Length
            ' The keyword is tested again because the scan can stop at the next-to-last line
            ' without a match. Lines of 10 characters or fewer are skipped, which leaves every
            ' street field empty.
            If varlength > 10 AndAlso (strline.Contains("street:") Or strline.Contains("location:")) Then
                ' At most 50 characters after the colon and the following space are kept as the
                ' raw address.
                intlooper = strline.IndexOf(":")
                'Strip Out the Street Address ----------------------------------------------------------------
                strline = Trim(Mid(strline, intlooper + 2, 50)).Trim

                'Separate cross streets from address-----------------------------------------------------------
                If strline.Contains("/") Or strline.Contains("@") Then
                    ' A "/" or "@" marks an intersection, and when both appear the "@" position
                    ' wins because it is checked second. Example: "Main St / Oak Ave" has "/" at
                    ' index 8, giving StreetName "Main St" and CrossStreet "Oak Ave". The
                    ' post-type step later splits the name into type "St" and name "MAIN".
                    If strline.Contains("/") Then
                        intlooper = strline.IndexOf("/")
                    End If
                    If strline.Contains("@") Then
                        intlooper = strline.IndexOf("@")
                    End If

                    'capture street name, then remove from raw address
                    StreetName = Trim(Mid(strline, 1, intlooper)).Trim

                    'capture cross street, then remove from raw address
                    CrossStreet = Trim(Mid(strline, intlooper + 2, 25)).Trim

                    ' Intersections carry no house number, and InsertIncidentLocation later turns
                    ' this empty string into Nothing.
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' Store raw road designation for parsing to street prefix, street name, street suffix
                    intlooper = strline.IndexOf(" ")
                    ' With no space, intlooper becomes 0. StreetNumber then takes zero characters
                    ' and StreetName takes the whole text.
                    If intlooper < 0 Then intlooper = 0

                    'capture street number, then remove from raw address
                    StreetNumber = Trim(Mid(strline, 1, intlooper)).Trim

                    'capture street name, then remove from raw address
                    StreetName = Trim(Mid(strline, intlooper + 1, 50)).Trim

                    ' Example: "123 Fox Fire Rd N" splits at its first space (index 3) into
                    ' StreetNumber "123" and StreetName "Fox Fire Rd N". The suffix step then
                    ' takes "N" and the post-type step takes "Rd", leaving StreetName "FOX FIRE".
                    incident_location = "ADDRESS"
                    CrossStreet = ""

                    'If spaces are recognized as the street number then remove to fix possible entry error
                    If Not IsNumeric(StreetNumber) Then
                        ' When the first word is not a number, a word with no digit goes back into
                        ' the name, so "Oak Ave" stays whole. A word with a digit, such as "12B",
                        ' is dropped along with StreetNumber. "N 1234 MYstreet Rd" keeps "1234" in
                        ' the name and later yields prefix "N", type "Rd" and name "1234
                        ' MYSTREET".
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(strline, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If

                'Entry is the form of "N 123 Fox Fire Rd"  or "77 Indian Trail Ln" and so on and some are like "NW Fox Fire Rd"

                '*************************************** get the PreFix*****************************************************
                'Check for directional prefix "N 1234 MYstreet Rd"
                If Mid(StreetName, 1, 2).Contains("N ") Then
                    ' Prefix tests are case-sensitive and need a space after the letters. The
                    ' single-letter checks run first; "NE Main" passes them because its first two
                    ' characters are "NE", not "N ".
                    StreetPrefix = "N"
                    StreetName = Mid(StreetName, 3).Trim
                End If

                ' Each prefix check runs on what the previous check left. So "N S Main" first
                ' loses "N", then "S", and ends with prefix "S" and name "Main".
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

                'Check for 2 character prefix "NW 498 MYstreet Rd" 
                If Mid(StreetName, 1, 3).Contains("NE ") Then
                    ' The two-letter prefixes also need a trailing space. Example: "SW Oak Ln"
                    ' gives prefix "SW" and name "Oak Ln".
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

                'get the length of the Streetname ans see if we have a suffix "487 MYstreet Rd N"
                varlength = StreetName.Length

                ' Names shorter than four characters skip both the suffix step and the post-type
                ' step.
                If varlength >= 4 Then

                    '************************************get the Suffix*****************************************************
                    '"487 MYstreet Rd NW"
                    If Mid(StreetName, varlength - 2, 3).Contains(" NE") Then
                        ' The last two characters are tested with the space before them, and a hit
                        ' removes all three. Example: "Fox Fire Rd NW" is 14 characters, and
                        ' keeping the first 11 gives "Fox Fire Rd".
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, varlength - 3).Trim
                    End If

                    ' varlength still holds the length from before any suffix was cut. After one
                    ' cut, the later windows point past the end of the shorter name and match
                    ' nothing, so at most one suffix is taken.
                    If Mid(StreetName, varlength - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, varlength - 3).Trim
                    End If

                    If Mid(StreetName, varlength - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, varlength - 3).Trim
                    End If

                    If Mid(StreetName, varlength - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, varlength - 3).Trim
                    End If

                    '487 MYstreet Rd N
                    If Mid(StreetName, varlength - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        ' The cut removes the space and the letter: "Fox Fire Rd N" has 13
                        ' characters and keeps its first 11, "Fox Fire Rd".
                        StreetName = Mid(StreetName, 1, varlength - 2).Trim
                    End If

                    If Mid(StreetName, varlength - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, varlength - 2).Trim
                    End If

                    If Mid(StreetName, varlength - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, varlength - 2).Trim
                    End If

                    If Mid(StreetName, varlength - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, varlength - 2).Trim
                    End If

                    ' The name is measured again after a possible suffix cut, so the post-type
                    ' windows below line up with the current name.
                    varlength = StreetName.Length
                    If varlength >= 4 Then

                        '************************************get the PostType*****************************************************
                        ' Determine length of street type
                        If Mid(StreetName, varlength - 2, 1).Contains(" ") Then
                            ' Two-digit street type
                            StreetType = Mid(StreetName, varlength - 1, 2).Trim
                            ' The type is the last word when the last space is 3, 4 or 5
                            ' characters from the end, checked in that order. In "Fox Fire Rd",
                            ' the third-from-last character is a space, giving type "Rd" and name
                            ' "FOX FIRE". A numeric last word, as in "Route 66", stays in the
                            ' name, and its type is cleared after the parse.
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, varlength - 3).Trim.ToUpper
                            End If

                        ElseIf Mid(StreetName, varlength - 3, 1).Contains(" ") Then
                            ' Three-digit street type
                            StreetType = Mid(StreetName, varlength - 2, 3).Trim
                            ' Example: "Oak Ave" has a space four characters from the end, giving
                            ' type "Ave" and name "OAK".
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, varlength - 4).Trim.ToUpper
                            End If

                        ElseIf varlength >= 5 AndAlso Mid(StreetName, varlength - 4, 1).Contains(" ") Then
                            ' Four-digit street type
                            StreetType = Mid(StreetName, varlength - 3, 4).Trim
                            ' This branch is reached only when the name has at least five
                            ' characters. "Elm Blvd" gives type "Blvd" and name "ELM". A name
                            ' whose last word is longer than four characters gets no type and
                            ' keeps its original case.
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, varlength - 5).Trim.ToUpper
                            End If
                        End If
                    End If
                End If

                '---- rule form partial auto parse, won't assign numeric street type----------------
                If IsNumeric(StreetType) Then
                    ' This clears any numeric type picked up above, so LookupStreetType sees a
                    ' type too short to query.
                    StreetType = ""
                End If
                '-----Done with parsing the street address segment---------------------------------------------------
            End If

        Catch ex As Exception
            ' Address errors are only logged. The street fields keep whatever was parsed before
            ' the failure, and the report is still stored.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try

        'Get the Description from raw data Description = Narrative: "250: Vehicle lockout"-----------
        Try
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)

            While strline.Contains("narrative:") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            varlength = strline.Length
            ' Example: "narrative: 250: Vehicle lockout" has its first colon at index 9, so the
            ' text taken is "250: Vehicle lockout", upper-cased to "250: VEHICLE LOCKOUT". The
            ' leading code stays, because only "7100:" is removed below.
            If varlength > 10 Then
                intlooper = strline.IndexOf(":")
                Description = Trim(Mid(strline, intlooper + 2, 50)).Trim.ToUpper
                'check to see if there is a description after a (-) dash
                If Description.IndexOf("-") > 0 Then
                    intlooper = Description.IndexOf("-")
                    ' Mid takes intlooper characters, which ends just before the dash. Example:
                    ' "FIRE - ALARM" has its dash at index 5 and keeps "FIRE".
                    Description = Trim(Mid(Description, 1, intlooper)).Trim
                End If

                'check to see if there is a description after a ( parenthesis
                If Description.IndexOf("(") > 0 Then
                    intlooper = Description.IndexOf("(")
                    ' Same cut as for the dash: the text ends just before "(".
                    Description = Trim(Mid(Description, 1, intlooper)).Trim
                End If

                ' This runs after the dash and parenthesis cuts. A dash or parenthesis at index 0
                ' is never cut, because those tests require a position greater than 0.
                Description = Description.Replace("7100:", "").Trim

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'Get the Municipality from raw data Municipality = City:  "City of Bloomington"
        Try
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)


            While strline.Contains("city:") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            varlength = strline.Length
            ' Example: "city: London" gives Municipality "LONDON". LookupZipCode later uses this
            ' value as its key, compared in lower case.
            If varlength > 10 AndAlso strline.Contains("city:") Then
                intlooper = strline.IndexOf(":")

                'Strip Out Municipality---------------------------------------------------------------------
                Municipality = Trim(Mid(strline, intlooper + 2, 50)).Trim.ToUpper

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'Get the GPS point from raw data Coordinates: coordinates: 45.123,-105.123-----------
        Try
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)

            While strline.Contains("coordinates:") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            varlength = strline.Length
            ' Example: "coordinates: 45.123,-105.123" has its colon at index 11, and the text from
            ' character 13 trims to "45.123,-105.123", which is stored unchanged.
            If varlength > 10 AndAlso strline.Contains(":") Then
                intlooper = strline.IndexOf(":")
                'Strip Out the GPS point----------------------------------------------------------------
                GpsPoint = Trim(Mid(strline, intlooper + 2, 50)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING GPS POINT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'get the incident Notes
        Try
            RawReportLoop = 0
            strline = ""
            intlooper = 0
            varlength = 0
            strline = RawIncidentListBox.Items(RawReportLoop)

            ' Every line from the first to the last is trimmed and appended with a line break. The result is stored as IncidentCloseReport.
            While RawReportLoop < Linecount
                strline = RawIncidentListBox.Items(RawReportLoop)
                IncidentCloseReport = IncidentCloseReport + Trim(strline) & vbNewLine
                RawReportLoop += 1
            End While

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'lookup the municipality
        LookupMunicipality()

        'Get the next incident number
        GetMaxIncidentNumber()

        'lookup the street type from our approved list of street types
        LookupStreetType()

        'Display Parsed Incident
        PopulateIncidentListBox()

        'check for duplicates
        CheckForDuplicates()

        'Send to the database if the report is not a duplicate
        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' Chooses the next internal incident number for the report year and customer. It starts from
    ''' ReportYear followed by "00001", so year digits "yy" give "yy00001" for the first incident of
    ''' the year. When stored numbers exist for that year, the largest plus one is used instead,
    ''' written as plain digits.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()

        Try
            'reset
            Incident_Number = ReportYear & "00001"

            Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            MySqlConnection.Open()
            ' Left(incident_internal_id, 2) compares the first two characters with ReportYear, so
            ' numbers from other years are ignored.
            Dim SelectQuery As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim SelectCommand As New MySqlCommand(SelectQuery, MySqlConnection)
            SelectCommand.Parameters.AddWithValue("@ReportYear", ReportYear)
            SelectCommand.Parameters.AddWithValue("@CustomerID", CustomerID)

            ' With no matching rows MAX returns NULL, which is not numeric, so the default stays.
            ' The query runs twice: once for this test and once for the value.
            If IsNumeric(SelectCommand.ExecuteScalar) Then
                ' The value is converted to Integer, so a stored number outside Integer range
                ' throws. The error is logged and the default number is kept.
                Dim maxincident As Integer = SelectCommand.ExecuteScalar
                maxincident += 1
                Incident_Number = maxincident.ToString
            End If

            MySqlConnection.Close()
            End Using

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Looks up State and Municipality in City_ZipCodeList by a five-character ZipCode for this
    ''' customer. It falls back to LookupZipCode, which searches by city name, when the zip is not
    ''' five characters long or matches no row. Exceptions here are dropped without a log entry.
    ''' ParseIncident clears ZipCode and none of its steps set it, so on that path the fallback is
    ''' what runs.
    ''' </summary>
    Private Sub LookupMunicipality()

        Try
            If ZipCode.Length = 5 Then
                Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlConnection.Open()
                Dim SelectQuery As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim SelectCommand As New MySqlCommand(SelectQuery, MySqlConnection)
                SelectCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                SelectCommand.Parameters.AddWithValue("@ZipCode", ZipCode)
                ' With CloseConnection, closing the reader also closes the connection; the Using
                ' block disposes it in every case.
                Dim SelectReader As MySqlDataReader = SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

                ' If several rows match, the last one read sets the values.
                If SelectReader.HasRows Then
                    While SelectReader.Read
                        State = SelectReader("State").ToString
                        Municipality = SelectReader("City").ToString.ToUpper
                    End While
                Else
                    'No records found with city name
                    LookupZipCode()
                End If

                SelectReader.Close()
                MySqlConnection.Close()
                SelectCommand.Dispose()
                MySqlConnection.Dispose()
                End Using

            Else
                'No valid zip code
                LookupZipCode()
            End If

        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Looks up State and ZipCode for the parsed city name when that name has at least two
    ''' characters. Both sides are lower-cased, so the match ignores case, and with several rows the
    ''' last one read wins. When no row matches, State and ZipCode keep their current values.
    ''' </summary>
    Private Sub LookupZipCode()

        Try
            If Municipality.Length >= 2 Then
                Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlConnection.Open()
                Dim SelectQuery As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim SelectCommand As New MySqlCommand(SelectQuery, MySqlConnection)
                SelectCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                SelectCommand.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim SelectReader As MySqlDataReader = SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

                If SelectReader.HasRows Then
                    While SelectReader.Read
                        State = SelectReader("State").ToString
                        ZipCode = SelectReader("ZipCode").ToString
                    End While
                End If

                SelectReader.Close()
                MySqlConnection.Close()
                SelectCommand.Dispose()
                MySqlConnection.Dispose()
                End Using

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the parsed type with the long form from StreetTypeList when it matches either the
    ''' short or the long form, ignoring case. Types shorter than two characters are left as they
    ''' are, and a type with no match is cleared, so only listed types reach the location row. This
    ''' query does not filter by customer.
    ''' </summary>
    Private Sub LookupStreetType()

        Try
            If StreetType.Length >= 2 Then
                Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlConnection.Open()

                Dim SelectQuery As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"

                Dim SelectCommand As New MySqlCommand(SelectQuery, MySqlConnection)
                SelectCommand.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim SelectReader As MySqlDataReader = SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If SelectReader.HasRows Then
                    While SelectReader.Read
                        StreetType = SelectReader("LongStreetType").ToString
                    End While
                Else
                    'no street type matching the original street type was found in our list of approved street types
                    StreetType = ""
                End If

                SelectReader.Close()
                MySqlConnection.Close()
                SelectCommand.Dispose()
                MySqlConnection.Dispose()
                End Using
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Sets DuplicateIncident when this customer already has an incident with the same
    ''' LocalIncidentNumber. If the check itself fails, the report is treated as a duplicate and
    ''' ReportFailed is set. Nothing is then inserted, and the mail loop keeps the message for the
    ''' next pass.
    ''' </summary>
    Private Sub CheckForDuplicates()

        ' CHECK TO SEE IF THIS REPORT IS ALL READY IN DATABASE     
        Try
            Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConnection.Open()

            Dim SelectQuery As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim SelectCommand As New MySqlCommand(SelectQuery, MySqlConnection)
            SelectCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            SelectCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim SelectReader As MySqlDataReader = SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If SelectReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If

            MySqlConnection.Close()
            SelectCommand.Dispose()
            MySqlConnection.Dispose()
            End Using

        Catch ex As Exception
            DuplicateIncident = True
            ReportFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Lists the parsed values in IncidentListBox, one labelled line each, before the duplicate
    ''' check runs. A duplicate is therefore shown here even though it is not stored.
    ''' </summary>
    Private Sub PopulateIncidentListBox()

        '******************display for visual reference****************************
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

            'write logfile
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")
            IncidentListBox.Refresh()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Writes the base incident row unless DuplicateIncident is set, then calls GetIncidentID,
    ''' which reads back the new key and inserts the location. Every row written here has
    ''' ImportedFromDispatch set to True. If the insert fails, ReportFailed is set, the message
    ''' stays on the server, and no location row is written.
    ''' </summary>
    Private Sub InsertNewIncident()

        Try
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
            Else
                Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)

                'IMPORT THE NEW INCIDENT--------------------------------------------------------------------------------------------
                Dim StrSQL As String = "INSERT INTO NERIS_core_mod_incident " &
                                   "(Customers_CustomerID, incident_internal_id, LocalIncidentNumber, " &
                                   "DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) " &
                                   "VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, " &
                                   "@DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"

                Dim comm As New MySqlCommand(StrSQL, MySqlConnection)
                comm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
                comm.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
                comm.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
                ' Dispatch and close get the same value, because ParseIncident copies one into the
                ' other.
                comm.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
                comm.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
                comm.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
                comm.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
                comm.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
                comm.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
                MySqlConnection.Open()
                comm.ExecuteNonQuery()
                MySqlConnection.Close()
                End Using

                LogListBox.Items.Add("Database updated successfully")
                LogListBox.Items.Add("")

                'Get the incidentID assigned by MySql
                GetIncidentID()

            End If

        Catch ex As Exception
            ReportFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Finds the key of the incident just inserted by customer and LocalIncidentNumber, then
    ''' inserts its location row. If several rows match, the last one read wins. If none matches,
    ''' myIncidentID stays empty and the location insert still runs with that value.
    ''' </summary>
    Private Sub GetIncidentID()

        Try
            myIncidentID = String.Empty

            Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConnection.Open()
            Dim SelectQuery As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim SelectCommand As New MySqlCommand(SelectQuery, MySqlConnection)
            SelectCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            SelectCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim SelectReader As MySqlDataReader = SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If SelectReader.HasRows Then
                While SelectReader.Read
                    myIncidentID = SelectReader("IncidentID").ToString
                End While
            End If

            SelectReader.Close()
            MySqlConnection.Close()
            SelectCommand.Dispose()
            MySqlConnection.Dispose()
            End Using

            'insert the incident location
            InsertIncidentLocation()

            'All other modules depend on the new incident existing in the NERIS_core_mod_incident table------------
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Writes one NERIS_mod_civic_location row linked to myIncidentID, filled from the parsed
    ''' street and city, the lookup results and the preset county and country. Site, subsite, unit,
    ''' structure, place, direction and distance fields go in as the empty strings ParseIncident
    ''' gave them. A failure is shown in IncidentListBox but does not set ReportFailed, so the
    ''' message is still deleted.
    ''' </summary>
    Private Sub InsertIncidentLocation()

        Try
            ' An empty house number, as for an intersection or a name with no leading number, is
            ' sent as Nothing instead of an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing
            Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim StrSQL As String = "INSERT INTO NERIS_mod_civic_location " &
            "(Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, " &
            "sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, " &
            "nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, " &
            "sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) " &
            "VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber," &
            " @StreetPrefix, @StreetName, @StreetSuffix, " &
            "@StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, " &
            "@Site, @Subsite, @UnitType, @UnitValue, " &
            "@DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"

            Dim comm As New MySqlCommand(StrSQL, MySqlConnection)
            comm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            comm.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            comm.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            comm.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            comm.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            comm.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            comm.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            comm.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            comm.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            comm.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            comm.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            comm.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            comm.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            comm.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            comm.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            comm.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            comm.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            comm.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            comm.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' @Location carries incident_location ("ADDRESS", "INTERSECTION" or empty) into
            ' nl_additional_info, and UnitPrefix fills nl_unit_pre_type.
            comm.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            comm.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            comm.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            MySqlConnection.Open()
            comm.ExecuteNonQuery()
            MySqlConnection.Close()
            End Using

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Reads dispatch, en-route, on-scene and clear times for each unit listed in ApparatusTextBox.
    ''' It stores one response row for each unit that has any time. For each unit and each status
    ''' word (DISP, ENRT, ARRVD, COMP), the raw report is scanned from just after the "Unit
    ''' RunTimes" line, and the first line that passes LineHasUnit and contains the word is taken.
    ''' An error while parsing a line is ignored, and the scan moves to the next line.
    ''' </summary>
    Private Sub ReadUnitTimes()

        Try
            'Local Variables
            Dim strline As String = ""
            Dim intlooper As Integer = 0
            Dim Linecount As Integer = RawIncidentListBox.Items.Count
            Dim RawReportLoop As Integer = 1

            'Import variables------------------------------------------------- 
            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty

            ' Every unit row is written with response mode and transport mode "EMERGENT".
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

            RawReportLoop = 0
            strline = ""
            intlooper = 0
            strline = RawIncidentListBox.Items(RawReportLoop)

            While strline.Contains("Unit RunTimes") = False And RawReportLoop < Linecount - 1
                strline = RawIncidentListBox.Items(RawReportLoop)
                RawReportLoop += 1
            End While

            ' ProcessingLine is one past the line where the scan stopped, so unit searches begin
            ' right after the "Unit RunTimes" line. If that line is missing, they begin at the
            ' last line.
            Dim ProcessingLine As Integer = RawReportLoop

            ' Example: the text "E1, M2,,L3" yields "E1", " M2" and "L3" once the blank entry is
            ' dropped, and each name is trimmed before use.
            For Each ApparatusUnit In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                Dim TrimmedUnitString As String = ApparatusUnit
                TrimmedUnitString = TrimmedUnitString.Trim
                UnitID = TrimmedUnitString

                ' Dispatch starts from StationDispatch and is replaced only when a DISP line for
                ' this unit is found.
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


                'get the DISPATCHED time
                RawReportLoop = ProcessingLine
                UnitEnroute = Nothing

                While RawReportLoop < Linecount
                    strline = RawIncidentListBox.Items(RawReportLoop)
                    Try
                        If LineHasUnit(strline, TrimmedUnitString) And strline.Contains("DISP") Then
                            If strline.Contains(":") Then

                                intlooper = strline.IndexOf(":")
                                ' The time is the nine characters starting three before the first
                                ' colon. In a line ending "... 09:15:10", the window runs from the
                                ' space before "09" through the seconds and trims to "09:15:10".
                                Dim TimePartA As String = Trim(Mid(strline, intlooper - 2, 9)).Trim

                                If strline.Contains("/") Then
                                    intlooper = strline.IndexOf("/")
                                    ' The date uses the same nine-character window around the
                                    ' first "/". Date and time are joined and parsed with
                                    ' Convert.ToDateTime under the current culture, and text it
                                    ' cannot read is skipped by the Catch.
                                    Dim TimePartB As String = Trim(Mid(strline, intlooper - 2, 9)).Trim + " " + TimePartA
                                    UnitDispatch = Convert.ToDateTime(TimePartB)

                                    ' Exit While keeps the first matching line, so later lines for
                                    ' the same unit and status are ignored.
                                    Exit While
                                End If

                            End If

                        End If

                    Catch
                    End Try
                    RawReportLoop += 1

                End While

                'get the ENROUTED time
                RawReportLoop = ProcessingLine
                UnitEnroute = Nothing

                While RawReportLoop < Linecount
                    strline = RawIncidentListBox.Items(RawReportLoop)
                    Try
                        If LineHasUnit(strline, TrimmedUnitString) And strline.Contains("ENRT") Then
                            If strline.Contains(":") Then

                                intlooper = strline.IndexOf(":")
                                Dim TimePartA As String = Trim(Mid(strline, intlooper - 2, 9)).Trim

                                If strline.Contains("/") Then
                                    intlooper = strline.IndexOf("/")
                                    Dim TimePartB As String = Trim(Mid(strline, intlooper - 2, 9)).Trim + " " + TimePartA
                                    UnitEnroute = Convert.ToDateTime(TimePartB)

                                    Exit While
                                End If

                            End If
                        End If
                    Catch

                    End Try

                    RawReportLoop += 1

                End While

                'get the ONSCENE time
                RawReportLoop = ProcessingLine
                UnitOnscene = Nothing

                While RawReportLoop < Linecount
                    strline = RawIncidentListBox.Items(RawReportLoop)
                    Try
                        ' ARRVD sets the on-scene time, and COMP, further down, sets the clear
                        ' time.
                        If LineHasUnit(strline, TrimmedUnitString) And strline.Contains("ARRVD") Then
                            If strline.Contains(":") Then
                                intlooper = strline.IndexOf(":")
                                Dim TimePartA As String = Trim(Mid(strline, intlooper - 2, 9)).Trim

                                If strline.Contains("/") Then
                                    intlooper = strline.IndexOf("/")
                                    Dim TimePartB As String = Trim(Mid(strline, intlooper - 2, 9)).Trim + " " + TimePartA
                                    UnitOnscene = Convert.ToDateTime(TimePartB)

                                    Exit While
                                End If

                            End If

                        End If

                    Catch
                    End Try
                    RawReportLoop += 1

                End While

                'get the CLEAR time
                RawReportLoop = ProcessingLine
                UnitClear = Nothing

                While RawReportLoop < Linecount
                    strline = RawIncidentListBox.Items(RawReportLoop)
                    Try
                        If LineHasUnit(strline, TrimmedUnitString) And strline.Contains("COMP") Then
                            If strline.Contains(":") Then
                                intlooper = strline.IndexOf(":")
                                Dim TimePartA As String = Trim(Mid(strline, intlooper - 2, 9)).Trim

                                If strline.Contains("/") Then
                                    Dim TimePartB As String
                                    intlooper = strline.IndexOf("/")

                                    TimePartB = Trim(Mid(strline, intlooper - 2, 9)).Trim + " " + TimePartA
                                    UnitClear = Convert.ToDateTime(TimePartB)

                                    Exit While
                                End If

                            End If
                        End If

                    Catch

                    End Try
                    RawReportLoop += 1

                End While

                ' Nothing here means DateTime.MinValue. A row is written when any of the four
                ' times was found, or when UnitDispatch got a value from StationDispatch.
                ' myIncidentID must already be set by GetIncidentID, because the row links to it.
                If UnitDispatch <> Nothing Or UnitEnroute <> Nothing Or UnitOnscene <> Nothing Or UnitClear <> Nothing Then
                    'Import responderstamps
                    InsertUnitResponceTimes()

                End If

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now() & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Inserts one NERIS_mod_unit_response row from the current unit fields, sending NoDate for
    ''' each time still at DateTime.MinValue. Two intervals are derived and passed as MySQL TIME
    ''' values: turnout is en-route minus dispatch and goes to time_turnout, and travel is on-scene
    ''' minus en-route and goes to time_travel.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()

        Try
            Dim NoDate As Object = Nothing            ' This sets null if the time element is blank.   
            Using MySqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            If MySqlConnection.State = ConnectionState.Open Then MySqlConnection.Close()
            'IMPORT THE new unit response times  -------------------------------------------------------------------------------------
            Dim StrSQL As String = "INSERT INTO NERIS_mod_unit_response " &
                                  "(Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, " &
                                  "response_mode, " &
                                  "transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, " &
                                  "time_on_scene, " &
                                  "time_unit_clear, time_staging, " &
                                  "time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, " &
                                  "time_transfer_to_agency, " &
                                  "time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) " &
                                  "VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, " &
                                  "@UnitTransportMode, @hospital_destination, " &
                                  "@UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, " &
                                  "@UnitStaging, @UnitCanceled, " &
                                  "@at_patient, @enroute_to_hospital, " &
                                  "@arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, " &
                                     "@ArrivedTimespan)"

            Dim comm As New MySqlCommand(StrSQL, MySqlConnection)
            comm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            comm.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            comm.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            comm.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            comm.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            comm.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            comm.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            If UnitDispatch = Nothing Then
                comm.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                comm.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                comm.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                comm.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                comm.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                comm.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If

            If at_patient = Nothing Then
                comm.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient

            End If

            If enroute_to_hospital = Nothing Then
                comm.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                comm.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                comm.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                comm.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                comm.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NoDate
            Else
                comm.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            'Enroute calculation  -------------------------------------------------------------------------------------
            Dim Enroute_timespan As Object
            Try
                ' Example: dispatch at 09:15:10 and en route at 09:17:40 give a turnout of
                ' 00:02:30. If either time is missing, the parameter gets Nothing.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    Enroute_timespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    Enroute_timespan = Nothing
                End If
            Catch
                Enroute_timespan = Nothing
            End Try
            comm.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = Enroute_timespan

            'Arrival calculation  -------------------------------------------------------------------------------------
            Dim Arrived_timespan As Object
            Try
                ' Travel is computed the same way from the en-route and on-scene times, so a
                ' missing en-route time leaves both intervals empty.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    Arrived_timespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    Arrived_timespan = Nothing
                End If
            Catch
                Arrived_timespan = Nothing
            End Try
            comm.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = Arrived_timespan

            MySqlConnection.Open()
            comm.ExecuteNonQuery()
            MySqlConnection.Close()
            End Using

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Saves edits to the FireStation settings. Validate commits the focused control, EndEdit
    ''' pushes the current row into the dataset, and UpdateAll writes every dataset change; the beep
    ''' signals success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()

            FireStationBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same "Admin" rule as the form load, switching between the mail button and the
    ''' re-parse button according to the subject filter text.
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
    ''' Re-parses the body already saved in MessageFilePath without contacting the mail server. If
    ''' that report's incidentId is already stored, the duplicate check blocks a second insert.
    ''' Afterwards the incident list on frmIncidents is reloaded if its window exists.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncident()

            'refresh incident form
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on FormClosing and reloads the NERIS incident list, if that form's window exists, so it
    ''' picks up the rows this session inserted.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            'refresh NERIS incident form
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()   'Don't use End.  It will kill the program
    End Sub

End Class
