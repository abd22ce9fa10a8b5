' Imports incident close reports that arrive by email into the incident tables of a MySQL
' database. GetMailButton_Click connects over POP3 or IMAP and checks at most the first 25
' messages by sender and subject. For each accepted message it writes the attachment to a fixed
' file, then ReadIncident loads that file line by line into RawIncidentListBox. ParseIncident
' turns those lines into the form-level fields, and the lookup and insert methods then run in a
' fixed chain: duplicate check, incident row, location row, then one unit-response row per
' configured apparatus. IncidentStoreFailed carries the store result back to the mail loop, which
' keeps the message when storing failed and deletes it otherwise.
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic.Collection
Imports MailBee
Imports Global_Mail = MailBee.[Global]

''' <summary>
''' The form-level fields below are shared state for one message at a time. ParseIncident and
''' ReadUnitTimes reset them, and the insert methods read them, so they are only valid between those
''' steps.
''' </summary>
Public Class frmOnondaga_Importer
    ''' <summary>
    ''' These initializers read frmLogin when this form instance is constructed, so a later change
    ''' to the login values is not seen by an instance that is already open.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Read here from frmLogin and used only by the municipality renaming in ParseIncident; the
    ''' incident-number format choice reads frmMainMenu.FDID instead.
    ''' </summary>
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Both paths sit under the program's Data folder and are reused for every message, so each
    ''' message overwrites what the previous one left there.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    ''' <summary>
    ''' Incident fields, all cleared at the start of ParseIncident so that no value carries over
    ''' from an earlier message.
    ''' </summary>
    Private neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A DateTime set to Nothing holds DateTime.MinValue, and the "= Nothing" tests later in the
    ''' file compare against that value.
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_clear As DateTime = Nothing

    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' Set by CheckForDuplicates and read by InsertNewIncident to skip the insert.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Reset by ReadIncident for each message and set by CheckForDuplicates or InsertNewIncident on
    ''' a database error; the mail loop keeps the message in the mailbox while it is True.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' Location fields filled by ParseIncident and the lookups, then written by
    ''' InsertIncidentLocation. Most of them stay empty because no parse step assigns them.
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

    ''' <summary>
    ''' These fireground times are declared but are not filled or stored anywhere in this form.
    ''' </summary>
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
    ''' Per-unit fields filled by ReadUnitTimes for each apparatus in turn and consumed by
    ''' InsertUnitResponceTimes before the next unit overwrites them.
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

    ''' <summary>
    ''' The patient and hospital times are reset for every unit but no parse step sets them, so they
    ''' reach the insert as Nothing and are sent as NULL.
    ''' </summary>
    Dim at_patient As Date = Nothing
    Dim enroute_to_hospital As Date = Nothing
    Dim arrived_at_hospital As Date = Nothing
    Dim transfer_to_agency As Date = Nothing
    Dim transfer_to_facility As Date = Nothing
    Dim hospital_cleared As Date = Nothing
    Dim hospital_destination As String = String.Empty

    ''' <summary>
    ''' Clears the three lists, loads the fire station record for this customer, chooses which
    ''' import button is shown, and tests the database before mail import is allowed.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The MailBee license must be set before GetMailButton_Click creates its Pop3 or Imap
            ' object.
            Global_Mail.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' PicSave_Click writes edits back through this same data set, which holds the station
            ' record for the logged-in customer.
            FireStationTableAdapter.Fill(DataDemonDataSet.FireStation, CustomerID)

            ' The subject filter text "Admin" switches the form to a manual mode: mail download is
            ' hidden and ParseIncidentButton reparses the attachment file already on disk.
            If SubjectLineFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' Runs last so that GetMailButton is enabled only when the database can be opened.
            TestDatabaseConnection()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub 'MainForm_Load
    ''' <summary>
    ''' Opens and closes a connection once as a probe. GetMailButton stays disabled when the open
    ''' throws, so no import can start against an unreachable database.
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
            ' Only the cursor is reset here; the button keeps the disabled state set at the top.
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Downloads up to 25 messages and filters them by sender and subject. Matching messages are
    ''' parsed and stored; every handled message is deleted from the mailbox, unless its duplicate
    ''' check or insert failed.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim pop As Pop3Mail.Pop3 = Nothing
        Dim imap As ImapMail.Imap = Nothing
        Try
            ' With no network the method exits before any state is cleared or any connection is
            ' made.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The Integer 0 is converted to the text "0" by the assignment.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            Dim currentcount As Integer = 0

            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            'Create a Pop3 instance and specify your POP3 server:
            pop = New Pop3Mail.Pop3

            'Create an Imap instance and specify your IMAP4 server:
            imap = New ImapMail.Imap
            Dim MailMessageCollection As Mime.MailMessageCollection

            ' Overwritten by the server count before it is used, so the starting value of 1 has no
            ' effect.
            Dim MsgTotalCount As Integer = 1

            Dim MailHost As String = PopHostTextBox.Text
            Dim UserName As String = UserNameTextBox.Text
            Dim UserPassword As String = PasswordTextBox.Text
            Dim FromEmail As String = AcceptEmailFromTextBox.Text
            Dim SubjectLine As String = SubjectLineFilterTextBox.Text
            ' The port comes from the numeric control and is used for either protocol.
            Dim MailPort As Int32 = Convert.ToInt32(popPortNumber.Value)
            Dim SenderEmail As String = String.Empty
            Dim RecipientEmail As String = String.Empty
            Dim MessageSubject As String = String.Empty
            Dim MessageBody As String = String.Empty
            Dim DeletedMessageCount As Integer = 0
            Dim ImportCount As Integer = 0
            Dim ImportLimit As Integer = 25
            Dim PopLogFilePath As String = ApplicationPath & "\Data\POP_log.txt"
            ' POP3 is the default. A host name containing IMAP in any letter case, such as
            ' imap.example.net, selects the IMAP branch instead.
            Dim MailServerType As String = "POP"
            If MailHost.ToUpper.Contains("IMAP") Then MailServerType = "IMAP"


            'IMPORT USING POP
            If MailServerType = "POP" Then

                ' Both protocols log to the same POP_log.txt file, and Clear empties it at the
                ' start of each run.
                pop.Log.Enabled = True
                pop.Log.Filename = PopLogFilePath
                pop.Log.DisableOnException = True
                pop.Log.Clear()

                Me.Cursor = Cursors.WaitCursor
                ' Connect and Login throw on failure, which goes to the outer Catch and the
                ' Finally without touching any message.
                pop.Connect(MailHost, MailPort, False)
                pop.Login(UserName, UserPassword, AuthenticationMethods.Any)

                ' Get number of messages.
                MsgTotalCount = pop.InboxMessageCount

                ' Shows the mailbox count before filtering. The loop then lowers it as messages
                ' are deleted or imported.
                InboxCountTextBox.Text = MsgTotalCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")

                Me.Refresh()

                ' An empty mailbox skips the loop and the disconnect below; the Finally still
                ' closes the session.
                If MsgTotalCount > 0 Then
                    ' Go into a loop to check the first 25 messages.
                    If MsgTotalCount <= 25 Then ImportLimit = MsgTotalCount
                    ' POP3 message numbers stay fixed for the whole session because a deletion
                    ' only marks a message, so currentcount can keep indexing the same mailbox
                    ' after earlier deletes.
                    For currentcount = 1 To ImportLimit
                        ' Download (p) message header (s) from the mailbox.
                        SenderEmail = pop.DownloadMessageHeader(currentcount).From.Email.Trim
                        RecipientEmail = pop.DownloadMessageHeader(currentcount).To.AsString.Trim
                        MessageSubject = pop.DownloadMessageHeader(currentcount).Subject.Trim

                        ' Every checked message is logged by sender and subject, whether it is
                        ' accepted or not.
                        LogListBox.Items.Add("From: " & SenderEmail)
                        LogListBox.Items.Add("Subject: " & MessageSubject)

                        ' An empty accepted-sender box lets every sender through; otherwise the
                        ' sender must equal the box text as a whole.
                        If SenderEmail = FromEmail Or FromEmail = "" Then
                            'Sender is in approved list


                            If MessageSubject.Contains(SubjectLine) Or SubjectLine = "" Then
                                'The message-subject contains a proper sub-subjectline
                                'The subject line verified...continue


                                Dim _Message As Object = pop.DownloadEntireMessage(currentcount)

                                'Grab MsgBody as a string
                                MessageBody = _Message.bodyPlainText.ToString

                                'save body to file
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then System.IO.File.Create(MessageFilePath).Dispose()
                                    ' OpenMode.Output truncates the file, so it holds only the
                                    ' current message's body. File number 3 must be free when this
                                    ' runs.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, MessageBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                End Try


                                'SaveAttachments and Read

                                'SaveAttachments: 
                                Try
                                    ' The file is created or emptied for each message, so ReadIncident
                                    ' can always open it and reads no earlier message's attachment.
                                    System.IO.File.Create(AttachmentFilePath).Dispose()
                                    ' With overwrite set on each Save, a message with several
                                    ' attachments leaves the file holding the last one saved; a
                                    ' message without attachments leaves it empty.
                                    If _Message.HasAttachments Then
                                        For Each ConvertedAttachment As Mime.Attachment In _Message.attachments
                                            ConvertedAttachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If


                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                'ReadImportFile: 
                                ReadIncident()

                                'Delete message from mailbox after it has been checked
                                If Not IncidentStoreFailed Then pop.DeleteMessage(currentcount)

                                ' The message is deleted unless its duplicate check or insert
                                ' failed. Parse failures remain only in the log lists.
                                ImportCount = ImportCount + 1
                                ' Counts every accepted message, including ones whose store failed
                                ' and stay in the mailbox.
                                NumberOfProcessedTextBox.Text = ImportCount.ToString
                                Me.Refresh()

                            Else
                                'The subject line is Not correct
                                'Delete the message
                                pop.DeleteMessage(currentcount)
                                ' Messages that fail the subject or sender test are deleted
                                ' without being read.
                                DeletedMessageCount = DeletedMessageCount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeletedMessageCount.ToString
                                Me.Refresh()

                            End If 'subject line check

                        Else
                            'The sender is not on the approved list
                            'Delete the message
                            pop.DeleteMessage(currentcount)
                            DeletedMessageCount = DeletedMessageCount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedMessageCount.ToString
                            Me.Refresh()

                        End If 'right sender

                        ' Remaining shows messages not yet handled in this run. Example: 10 in the
                        ' mailbox, 3 deleted as unmatched and 5 imported after 8 passes leaves 2.
                        InboxCountTextBox.Text = (MsgTotalCount - DeletedMessageCount - ImportCount).ToString
                        ' Lets the form repaint and respond between messages, because the whole
                        ' import runs on the UI thread.
                        Application.DoEvents()

                    Next    ' Loop back up to check the next message.

                    'Clean up quickly
                    Try
                        ' POP3 servers apply deletions only when the session ends with a normal
                        ' logout. A run that stops before this point logs out in the Finally
                        ' below. Errors here are swallowed.
                        pop.Disconnect()
                    Catch
                    End Try
                    ' Refreshes the incident list only when that form already has a window handle,
                    ' so it is not created just for the refresh.
                    If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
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
                'IMPORT USING IMAP

                imap.Log.Enabled = True
                ' Same log file as the POP3 branch, cleared in the same way.
                imap.Log.Filename = PopLogFilePath
                imap.Log.DisableOnException = True
                imap.Log.Clear()

                Me.Cursor = Cursors.WaitCursor
                imap.Connect(MailHost, MailPort)
                imap.Login(UserName, UserPassword, AuthenticationMethods.Any)

                'Select a folder to work with
                imap.SelectFolder("Inbox")

                ' The IMAP count is the message count of the selected Inbox folder.
                MsgTotalCount = imap.MessageCount
                InboxCountTextBox.Text = MsgTotalCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If MsgTotalCount > 0 Then

                    ' Same limit rule as the POP3 branch.
                    If MsgTotalCount <= 25 Then ImportLimit = MsgTotalCount
                    ' All headers in the range come in one request, for example "1:25"; False
                    ' makes the range sequence numbers rather than UIDs.
                    MailMessageCollection = imap.DownloadMessageHeaders("1:" & ImportLimit.ToString, False)
                    ' Go into a loop to check the first 25 messages.
                    For currentcount = 1 To ImportLimit

                        ' The collection is zero-based while message numbers start at 1, hence
                        ' currentcount - 1.
                        SenderEmail = MailMessageCollection.Item(currentcount - 1).From.Email.Trim
                        RecipientEmail = MailMessageCollection.Item(currentcount - 1).To.ToString.Trim
                        MessageSubject = MailMessageCollection.Item(currentcount - 1).Subject.Trim

                        LogListBox.Items.Add("From: " & SenderEmail)
                        LogListBox.Items.Add("Subject: " & MessageSubject)

                        If SenderEmail = FromEmail Or FromEmail = "" Then
                            'Sender is in approved list

                            If MessageSubject.Contains(SubjectLine) Or SubjectLine = "" Then
                                'The message-subject contains a proper sub-subjectline
                                'The subject line verified...continue


                                Dim _Message As Object = imap.DownloadEntireMessage(currentcount, False)
                                ' The IMAP path builds a plain-text body from the HTML part before
                                ' reading bodyPlainText; the POP3 path reads bodyPlainText as it
                                ' is.
                                _Message.MakePlainBodyFromHtmlBody()

                                'Grab MsgBody as a string
                                MessageBody = _Message.bodyPlainText.ToString

                                'save body to file
                                Try
                                    If Not System.IO.File.Exists(MessageFilePath) Then System.IO.File.Create(MessageFilePath).Dispose()
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, MessageBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                End Try


                                'SaveAttachments and Read

                                'SaveAttachments: 
                                Try
                                    ' Creates or empties the attachment file for each message, as
                                    ' in the POP3 branch, so ReadIncident never reads an earlier
                                    ' message's attachment.
                                    System.IO.File.Create(AttachmentFilePath).Dispose()
                                    If _Message.HasAttachments Then
                                        For Each ConvertedAttachment As Mime.Attachment In _Message.attachments
                                            ConvertedAttachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If


                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                'ReadImportFile: 
                                ReadIncident()

                                'Delete message from mailbox after it has been checked
                                If Not IncidentStoreFailed Then imap.DeleteMessages(CStr(currentcount), False)

                                ' Same counting as the POP3 branch: a message whose store failed
                                ' is kept on the server but still counted here.
                                ImportCount = ImportCount + 1
                                NumberOfProcessedTextBox.Text = ImportCount.ToString
                                Me.Refresh()

                            Else
                                'the subject line is Not correct
                                'Delete the message
                                imap.DeleteMessages(CStr(currentcount), False)
                                ' Unmatched messages are flagged for deletion by sequence number,
                                ' and the numbers stay valid for the rest of the loop because
                                ' flagging does not renumber the folder.
                                DeletedMessageCount = DeletedMessageCount + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeletedMessageCount.ToString
                                Me.Refresh()

                            End If 'subject line check

                        Else
                            'the sender is not on the approved list
                            'Delete the message
                            imap.DeleteMessages(CStr(currentcount), False)
                            DeletedMessageCount = DeletedMessageCount + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedMessageCount.ToString
                            Me.Refresh()

                        End If 'PROPER SENDER

                        ' Same remaining-count formula as the POP3 branch.
                        InboxCountTextBox.Text = (MsgTotalCount - DeletedMessageCount - ImportCount).ToString
                        Application.DoEvents()

                    Next    ' Loop back up to check the next message.

                    'Clean up quickly
                    Try
                        ' Closing the selected folder is the IMAP step where messages flagged as
                        ' deleted are expunged. Errors in this cleanup are ignored.
                        imap.Close()
                        imap.Disconnect()
                    Catch
                    End Try
                    ' Same conditional refresh of the incident list as the POP3 branch.
                    If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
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
            ' Any exception stops the loop, so later messages wait for the next run. Messages
            ' already handled keep their delete marks, which take effect when the Finally ends the
            ' session.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' Runs on every exit path, including the early exits, so the button is re-enabled and
            ' any session still open is closed.
            GetMailButton.Enabled = True
            Try
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Loads the current attachment file into RawIncidentListBox, one item per line, then parses
    ''' it. The flag is reset first so that it reflects only this message.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try

            RawIncidentListBox.Items.Clear()

            ' A missing or unreadable file throws to the Catch, which shows a message and skips
            ' parsing; IncidentStoreFailed stays False, so the mail loop still deletes the
            ' message.
            Dim x As New IO.StreamReader(AttachmentFilePath)
            Do Until x.EndOfStream = True
                '  add each line of the attachment file to the raw incident list
                RawIncidentListBox.Items.Add(x.ReadLine())
            Loop
            '  then we close the file
            x.Close()
            x.Dispose()
            ' ParseIncident reads only RawIncidentListBox, so it must run after the list has been
            ' filled here.
            ParseIncident()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Pulls fields from the raw report lines by searching for fixed labels and cutting text at
    ''' fixed offsets after the colon. Mid is 1-based while IndexOf is 0-based, so Mid(Line, x + 2)
    ''' starts at the first character after the colon. Errors in the title, case number or incident
    ''' number sections end the method without storing. Errors in the later sections only leave
    ''' their field unset and parsing continues. The method ends by running the lookups, the
    ''' display, the duplicate check and the insert chain.
    ''' </summary>
    Private Sub ParseIncident()

        Dim Line As String = ""
        Dim LineLength As Integer = 0
        Dim x As Integer = 0
        ' With an empty attachment Items(0) throws in the first section, whose Catch logs the
        ' error and ends parsing.
        Dim NumberOfLines As Integer = RawIncidentListBox.Items.Count
        Dim lineNum As Integer = 1

        '**Clear Variables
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
        ' County and Country are fixed for every incident, and the lookups below never change
        ' them.
        County = "ONONDAGA"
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

        '******************************************************************************
        '  Check for proper report
        '******************************************************************************
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            ' In Admin mode the title check is skipped, so any file can be parsed by hand.
            If SubjectLineFilterTextBox.Text <> "Admin" Then
                'see if title has been reached
                Do Until Line.Contains("Fire Station Clear Repor") Or lineNum >= (NumberOfLines - 1)
                    Line = RawIncidentListBox.Items(lineNum)
                    lineNum += 1
                Loop
                ' A report without the title is logged and dropped before any field is read; the
                ' mail loop still deletes its message.
                If Line.Contains("Fire Station Clear Repor") Then
                Else
                    LogListBox.Items.Add("This incident is not the close")
                    LogListBox.Items.Add("")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT TITLE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '1.****************************************************************************
        '  Case Number:                                                                 *
        '*******************************************************************************
        '
        '**Incident Number
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Case Number:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop
            LineLength = Line.Length
            ' The length guard keeps Mid and IndexOf off short lines. Example: for a line of the
            ' form "Case Number: ..." x is 11, so Mid(Line, 13, 20) takes up to 20 characters
            ' after the colon.
            If LineLength > 10 Then
                x = Line.IndexOf(":")
                LocalIncidentNumber = Trim(Mid(Line, x + 2, 20)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            ' The department value picks between two fixed-offset layouts for the incident number.
            If frmMainMenu.FDID = "34028" Then
                lineNum = 0
                Line = ""
                LineLength = 0
                x = 0
                Line = RawIncidentListBox.Items(lineNum)
                'see if title has been reached
                Do Until Line.Contains("Case Number:") Or lineNum >= (NumberOfLines - 1)
                    Line = RawIncidentListBox.Items(lineNum)
                    lineNum += 1
                Loop
                LineLength = Line.Length
                If LineLength > 10 Then
                    x = Line.IndexOf(":")
                    ' In this layout a character four places after the colon decides which pair of
                    ' offsets is used, and the two pieces are joined without a separator.
                    If Mid(Line, x + 5, 1).Trim = "F" Then
                        Incident_Number = (Mid(Line, x + 6, 4)).Trim & (Mid(Line, x + 12, 3)).Trim
                    Else
                        Incident_Number = (Mid(Line, x + 6, 2)).Trim & (Mid(Line, x + 10, 5)).Trim
                    End If
                End If

            Else
                lineNum = 0
                Line = ""
                LineLength = 0
                x = 0
                Line = RawIncidentListBox.Items(lineNum)
                'see if title has been reached
                Do Until Line.Contains("Case Number:") Or lineNum >= (NumberOfLines - 1)
                    Line = RawIncidentListBox.Items(lineNum)
                    lineNum += 1
                Loop
                LineLength = Line.Length
                If LineLength > 10 Then
                    x = Line.IndexOf(":")
                    ' With a string on one side and a Double on the other, + adds numerically.
                    ' Example: pieces "24" and "1234" form "2401234", and an offset of 5 gives
                    ' 2401239, which is then stored as text.
                    Incident_Number = (Trim(Mid(Line, x + 6, 2)).Trim & "0" & Trim(Mid(Line, x + 11, 4)).Trim) + Convert.ToDouble(IncidentOffset.Value)
                End If

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        '4. --------------- Location Info -----------------------
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Address:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop

            ' lineNum already points one past the "Address:" line, so the next read takes the line
            ' after the label.
            lineNum = lineNum
            'Get Location Line
            Line = RawIncidentListBox.Items(lineNum)
            LineLength = Line.Length
            If LineLength > 4 Then

                ' The line after the label becomes the site name, cut to 50 characters.
                Site1 = Trim(Mid(Line, 1, 50)).Trim
            End If

            '******************************************************************************
            'Get StreetNumber & Name
            '******************************************************************************
            lineNum += 1
            Line = RawIncidentListBox.Items(lineNum)
            LineLength = Line.Length

            ' Street lines of 10 characters or fewer leave every street field empty.
            If LineLength > 10 Then
                Line = Trim(Mid(Line, 1, 50)).Trim

                ' A slash marks an intersection. Example: "MAIN ST / ELM ST" has the slash at index
                ' 8, so Mid(1, 8) trimmed gives "MAIN ST" and Mid(10, 25) trimmed gives "ELM ST".
                If Line.Contains("/") Then
                    x = Line.IndexOf("/")
                    StreetName = Trim(Mid(Line, 1, x)).Trim
                    CrossStreet = Trim(Mid(Line, x + 2, 25)).Trim
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' The first word is the street number and the rest is the name. Example: "123
                    ' MAIN ST" gives x = 3, number "123" and name "MAIN ST". A line with no space
                    ' makes x = -1, and the whole line is the name. A non-numeric first word is
                    ' blanked as the number, and with no digit in it the whole line is the name.
                    x = Line.IndexOf(" ")
                    StreetNumber = Trim(Mid(Line, 1, Math.Max(x, 0))).Trim
                    StreetName = Trim(Mid(Line, Math.Max(x, 0) + 1, 50)).Trim
                    incident_location = "ADDRESS"
                    CrossStreet = ""
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(Line, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If


                'Get PreFix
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

                ' Two-letter directions are tested after the one-letter tests, which cannot match
                ' them because their first two characters contain no space. Example: "NE MAIN ST"
                ' gives prefix NE and name "MAIN ST".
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

                'Get suffix
                LineLength = StreetName.Length
                ' LineLength is not refreshed between the suffix checks. Once one suffix is
                ' stripped, the later Mid calls start past the shortened end and return "", so at
                ' most one suffix is removed. Example: "MAIN ST NE" (10) gives " NE" at position 8
                ' and keeps Mid(1, 7) = "MAIN ST".
                If LineLength >= 4 Then
                    If Mid(StreetName, LineLength - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If
                    If Mid(StreetName, LineLength - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                    End If

                    ' The one-letter tests look at the last two characters. Example: "MAIN ST N"
                    ' (9) has " N" at position 8, which gives suffix N and name "MAIN ST".
                    If Mid(StreetName, LineLength - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If
                    If Mid(StreetName, LineLength - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, LineLength - 2).Trim
                    End If

                    'GET STREETTYPE
                    LineLength = StreetName.Length
                    ' A space three places from the end marks a two-letter type, a space five from
                    ' the end a four-letter type. Example: "MAIN ST" gives type ST and name
                    ' "MAIN"; "ELM ROAD" gives ROAD and "ELM".
                    If LineLength >= 4 Then
                        If Mid(StreetName, LineLength - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 1, 2).Trim
                            ' A numeric ending stays in the name. Example: "ROUTE 31" keeps that
                            ' name, and the type "31" is blanked below.
                            If IsNumeric(StreetType) = False Then StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                        ElseIf LineLength >= 5 AndAlso Mid(StreetName, LineLength - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                        End If
                    End If

                End If

                If IsNumeric(StreetType) = True Then StreetType = ""


            End If

        Catch ex As Exception
            ' An address error is logged and parsing moves on to the incident type.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '2.****************************************************************************
        '  Event Type Code:, Event Subtype Code:, and   *
        '*******************************************************************************
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Event Type Code:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop
            LineLength = Line.Length
            If LineLength > 10 Then
                x = Line.IndexOf(":")
                ' The type text starts six characters after the colon and is upper-cased.
                Description = Trim(Mid(Line, x + 7, 50)).Trim.ToUpper
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT TYPE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '--------------------------------------------------------
        'Event Subtype Code:
        '--------------------------------------------------------
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Event Subtype Code:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop
            LineLength = Line.Length
            If LineLength > 10 Then
                x = Line.IndexOf(":")
                ' The subtype is appended with a comma and two spaces, so the result reads "TYPE,
                ' SUBTYPE".
                Description = Description + ",  " & Trim(Mid(Line, x + 7, 50)).Trim.ToUpper
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT SUB TYPE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '2.****************************************************************************
        '  Municipality:                                                                *
        '*******************************************************************************
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Municipality:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop
            LineLength = Line.Length
            ' Unlike the other sections, this one also checks for the label, so a report without a
            ' municipality leaves the field empty instead of cutting text from an unrelated line.
            If LineLength > 10 AndAlso Line.Contains("Municipality:") Then
                x = Line.IndexOf(":")
                ' Only five characters after the colon are kept; the replacements below turn the
                ' known short codes into town names.
                Municipality = Trim(Mid(Line, x + 2, 5)).Trim
            End If
            ' The replacements run in order on the same string, so a code expanded earlier is the
            ' text the later calls see.
            Municipality = Municipality.Replace("TLY", "LYSANDER")
            Municipality = Municipality.Replace("VBV", "BALDWINSVILLE")
            Municipality = Municipality.Replace("TVB", "VAN BUREN")
            Municipality = Municipality.Replace("TEB", "ELBRIDGE")
            Municipality = Municipality.Replace("VJR", "JORDAN")
            Municipality = Municipality.Replace("VEB", "ELBRIDGE")
            Municipality = Municipality.Replace("TCM", "CAMILLUS")
            Municipality = Municipality.Replace("CVM", "CAMILLUS")
            Municipality = Municipality.Replace("TGD", "GEDDES")
            Municipality = Municipality.Replace("VSV", "SOLVAY")
            Municipality = Municipality.Replace("TSK", "SKANEATELES")
            Municipality = Municipality.Replace("VSK", "SKANEATELES")
            Municipality = Municipality.Replace("TMR", "MARCELLUS")
            Municipality = Municipality.Replace("VMR", "MARCELLUS")
            Municipality = Municipality.Replace("TON", "ONONDAGA")
            Municipality = Municipality.Replace("TSP", "SPAFFORD")
            Municipality = Municipality.Replace("TOT", "OTISCO")
            Municipality = Municipality.Replace("TTU", "TULLY")
            Municipality = Municipality.Replace("TLF", "LAFAYETTE")
            Municipality = Municipality.Replace("NAT", "ONONDAGA NATION")
            Municipality = Municipality.Replace("TFB", "FABIUS")
            Municipality = Municipality.Replace("VFB", "FABIUS")
            Municipality = Municipality.Replace("TPO", "POMPEY")
            Municipality = Municipality.Replace("TDW", "DEWITT")
            Municipality = Municipality.Replace("VES", "EAST SYRACUSE")
            Municipality = Municipality.Replace("TPO", "POMPEY")
            Municipality = Municipality.Replace("VMA", "MANLIUS")
            Municipality = Municipality.Replace("TMA", "MANLIUS")
            Municipality = Municipality.Replace("VFY", "FAYETTEVILLE")
            Municipality = Municipality.Replace("TMI", "MINOA")
            Municipality = Municipality.Replace("TCI", "CICERO")
            Municipality = Municipality.Replace("VNS", "NORTH SYRACUSE")
            Municipality = Municipality.Replace("TCL", "CLAY")
            Municipality = Municipality.Replace("TSL", "SALINA")
            Municipality = Municipality.Replace("VLV", "LIVERPOOL")
            Municipality = Municipality.Replace("OVHC", "CHITTENANGO")
            Municipality = Municipality.Replace("OVCZ", "CAZENOVIA")
            ' TON has already been expanded above, so the ONONDAGA replacement is the one that
            ' takes effect for this department.
            If FDID = "34049" Then
                Municipality = Municipality.Replace("TON", "JAMESVILLE")
                Municipality = Municipality.Replace("ONONDAGA", "JAMESVILLE")
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '2.****************************************************************************
        '  Zip Code                                                                                                 *
        '*******************************************************************************
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Area:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop
            LineLength = Line.Length
            If LineLength > 10 Then
                ' IndexOf("a:") finds the end of the label. Example: "Area: 12345" gives x = 3 and
                ' Mid(Line, 7, 6) = "12345".
                x = Line.IndexOf("a:")
                ZipCode = Trim(Mid(Line, x + 4, 6)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING ZIPCODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '3. CLOSE REPORT *******************************************************************************
        '  Dispatch Time:
        '*******************************************************************************
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Dispatch Time:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop

            ' The timestamp is cut from three characters before the first dash, 25 characters
            ' long, and parsed with Convert.ToDateTime. A parse error lands in the Catch and
            ' leaves incident_clear at DateTime.MinValue.
            If Line.Contains("-") Then
                x = Line.IndexOf("-")
                Dim DateString As String = Trim(Mid(Line, x - 2, 25)).Trim
                incident_clear = Convert.ToDateTime(DateString)
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CLOSE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        'Assigned Unit List
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            ' The create time starts at the clear time and is lowered to the earliest matching
            ' dispatch line. When no clear time was parsed it stays DateTime.MinValue, because no
            ' parsed time is earlier.
            incident_create = incident_clear 'set to close time so it can be lowered by units
            Line = RawIncidentListBox.Items(lineNum)
            'see if title has been reached
            Do Until Line.Contains("Assigned Units:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop
            Do Until lineNum >= NumberOfLines
                Line = RawIncidentListBox.Items(lineNum)
                ' Only lines containing CFC and a tab followed by DP count as dispatch entries for
                ' the create time.
                If Line.Contains("CFC") And Line.Contains(vbTab & "DP") Then
                    If Line.Contains("-") Then
                        x = Line.IndexOf("-")
                        Dim DateString As String = Trim(Mid(Line, x - 2, 25)).Trim
                        Dim DateValue As DateTime = Convert.ToDateTime(DateString)
                        If incident_create > DateValue Then incident_create = DateValue
                    End If
                End If
                lineNum += 1
            Loop


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        ' IncidentCloseReport was emptied at the start of this method, so the report holds only
        ' this file's lines.
        Try
            lineNum = 0
            Line = ""
            LineLength = 0
            x = 0
            Line = RawIncidentListBox.Items(lineNum)
            ' All lines are joined with CRLF, each one trimmed, to form the stored close report.
            Do Until lineNum >= NumberOfLines
                Line = RawIncidentListBox.Items(lineNum)
                IncidentCloseReport = IncidentCloseReport & Trim(Line) & vbCrLf
                lineNum += 1

            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        ' The lookups must finish before the display so that the listed values are the stored
        ' ones. CheckForDuplicates must run before InsertNewIncident, which reads
        ' DuplicateIncident.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()   'Update database

    End Sub
    ''' <summary>
    ''' A five-character zip code is looked up for state and city. Otherwise, or when the zip has no
    ''' row, LookupZipCode works from the municipality instead. Any error here is ignored, leaving
    ''' the parsed values in place.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then

                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()

                Dim sql As String
                sql = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"

                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
                Dim reader As MySqlDataReader
                reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    ' When several rows match, the last row read sets State and Municipality.
                    Do While reader.Read()
                        State = reader("State").ToString
                        Municipality = reader("City").ToString.ToUpper
                    Loop
                Else
                    ' LookupZipCode opens its own connection, so the reader still open here does
                    ' not get in its way.
                    LookupZipCode()
                End If
                reader.Close()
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
    ''' Needs at least two characters of municipality and matches the city name in any letter case.
    ''' When several rows match, the last one sets State and ZipCode, and no match leaves both as
    ''' they were.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then

                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()

                Dim sql As String
                sql = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"

                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                cmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality.ToLower
                Dim reader As MySqlDataReader
                reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        State = reader("State").ToString
                        ZipCode = reader("ZipCode").ToString
                    Loop
                End If
                reader.Close()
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
    ''' Replaces a parsed street type of two or more characters with its long form, matching either
    ''' the short or the long column in upper case. An unknown type is blanked, so only listed types
    ''' are stored.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then

                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()

                Dim sql As String
                sql = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"

                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                Dim reader As MySqlDataReader
                reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        StreetType = reader("LongStreetType").ToString
                    Loop
                Else
                    StreetType = ""
                End If
                reader.Close()
                conn.Close()
                cmd.Dispose()
                conn.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Any row with the same local incident number for this customer marks the incident as a
    ''' duplicate. A query error sets both flags, so the incident is not inserted and its message
    ''' stays in the mailbox.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            '------------------------- Query to Read -----------------------------------
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim Sql = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"

            Dim cmd As New MySqlCommand(Sql, conn)
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Dim reader As MySqlDataReader
            reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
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
    ''' Lists the parsed values for the user. Dates that were not found show as DateTime.MinValue.
    ''' Errors here are ignored so that the display can never stop the insert.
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
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the incident row unless it is a duplicate, then hands off to GetIncidentID for the
    ''' child rows. A duplicate is only logged and leaves IncidentStoreFailed False, so the mail
    ''' loop deletes its message.
    ''' </summary>
    Private Sub InsertNewIncident()
        '******************************************************************************
        'InsertNewIncident modules Query - Create New Incident
        '******************************************************************************
        Try

            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sql As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim cmd As New MySqlCommand(sql, conn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            ' incident_internal_id gets the computed Incident_Number, while LocalIncidentNumber
            ' keeps the case number as read and is the key the duplicate check and GetIncidentID
            ' search on.
            cmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            cmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
            cmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            cmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            cmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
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
            ' An insert error keeps the message in the mailbox and skips the location and unit
            ' rows.
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Reads back the key of the row just inserted by local number and customer, and the last row
    ''' read wins. The location and unit inserts depend on myIncidentID, so they run only after it
    ''' is set.
    ''' </summary>
    Private Sub GetIncidentID()
        Try

            '------------------------- Query to Read -----------------------------------

            myIncidentID = String.Empty
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()

            Dim sql As String
            sql = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"

            Dim cmd1 As New MySqlCommand(sql, conn)
            cmd1.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd1.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            Dim reader As MySqlDataReader
            reader = cmd1.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read()
                    myIncidentID = reader("IncidentID").ToString
                Loop
            End If
            reader.Close()
            conn.Close()
            cmd1.Dispose()
            conn.Dispose()

            ' Errors in the child inserts are shown in the list and do not set
            ' IncidentStoreFailed, so the message is still deleted.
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
    ''' Writes one civic-location row for the incident from the parsed and looked-up fields. Most
    ''' address parts besides the street fields are sent as empty text.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        '******************************************************************************
        'InsertIncidentLocation Query - Create Incident Location
        '******************************************************************************
        Try
            ' An empty street number becomes Nothing, so the parameter carries Nothing rather than
            ' an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sql As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim cmd As New MySqlCommand(sql, conn)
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
            ' The location kind, ADDRESS or INTERSECTION, is stored in nl_additional_info.
            cmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            cmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            cmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Finds the "Assigned Units:" section once, then for each apparatus in ApparatusTextBox scans
    ''' from there to the end of the report for status lines. A later matching line overwrites an
    ''' earlier time, so the last one wins.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Dim Line As String = ""
        Dim x As Integer = 0
        Dim NumberOfLines As Integer = RawIncidentListBox.Items.Count
        Dim lineNum As Integer = 1


        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ' Every unit is stored with the fixed EMERGENT response and transport modes.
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

        Try
            'Unit ID and DISPATCH INFO
            'UnitDispatchInfo *******************************************************************************
            'Dispatched Units:
            '*******************************************************************************

            lineNum = 0
            Line = ""
            x = 0

            Line = RawIncidentListBox.Items(lineNum)
            'see if description has been reached
            Do Until Line.Contains("Assigned Units:") Or lineNum >= (NumberOfLines - 1)
                Line = RawIncidentListBox.Items(lineNum)
                lineNum += 1
            Loop

            ' Each apparatus restarts its scan at this saved position.
            Dim xLineNum As Integer = lineNum

            ' Blank entries are dropped. Example: "E1, R2,,T3" gives E1, R2 and T3 after the trim
            ' below.
            Dim ApparatusArray() As String = Split(ApparatusTextBox.Text, ",", -1, CompareMethod.Binary).Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each ApparatusText As String In ApparatusArray
                ApparatusText = ApparatusText.Trim
                UnitID = ApparatusText
                lineNum = xLineNum
                'Reset data for each unit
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

                'sEARCH FOR TIME STAMP
                Do Until lineNum >= NumberOfLines
                    Line = RawIncidentListBox.Items(lineNum)
                    ' A bad timestamp on one line is logged and the scan moves on to the next
                    ' line.
                    Try
                    'FIND DISPATCHED TIMES
                    If LineHasUnit(Line, ApparatusText) And Line.Contains(vbTab & "DP") Then
                        If Line.Contains("-") Then
                            x = Line.IndexOf("-")
                            Dim DateString As String = Trim(Mid(Line, x - 2, 25)).Trim
                            UnitDispatch = Convert.ToDateTime(DateString)
                        End If
                    End If

                    'FIND ENROUTE ***********
                    If LineHasUnit(Line, ApparatusText) And Line.Contains(vbTab & "ER") Then
                        If Line.Contains("-") Then
                            x = Line.IndexOf("-")
                            Dim DateString As String = Trim(Mid(Line, x - 2, 25)).Trim
                            UnitEnroute = Convert.ToDateTime(DateString)

                        End If
                    End If

                    'FIND ONSCENE *********
                    If LineHasUnit(Line, ApparatusText) And Line.Contains(vbTab & "OS") Then
                        If Line.Contains("-") Then
                            x = Line.IndexOf("-")
                            Dim DateString As String = Trim(Mid(Line, x - 2, 25)).Trim
                            UnitOnscene = Convert.ToDateTime(DateString)
                        End If
                    End If

                    'FIND AVAILABLE ******************** "AV" OR "AM"
                    If LineHasUnit(Line, ApparatusText) And (Line.Contains(vbTab & "AV") Or Line.Contains(vbTab & "AM")) Then
                        If Line.Contains("-") Then
                            x = Line.IndexOf("-")
                            Dim DateString As String = Trim(Mid(Line, x - 2, 25)).Trim
                            UnitClear = Convert.ToDateTime(DateString)
                        End If
                    End If
                    Catch ex As Exception
                        LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
                    End Try
                    lineNum += 1
                Loop 'read line till end of unit list

                'Unit response must contain a UnitEnroute time or unit OnScene time'
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then InsertUnitResponceTimes()

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one response row for the current unit. Each time still at DateTime.MinValue is sent
    ''' as Nothing instead of that date, and the turnout and travel spans are computed from the unit
    ''' times.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        '********************************************..********************************************
        ' INSERT UnitResponce Times * INSERT UnitResponce Times * INSERT UnitResponce Times *
        '********************************************************************************************
        Try
            Dim UNKNOWN_DATE As Object = Nothing
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            If conn.State = ConnectionState.Open Then conn.Close()

            Dim sql As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"

            Dim cmd As New MySqlCommand(sql, conn)

            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If

            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If

            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = UNKNOWN_DATE
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            ' Turnout is enroute minus dispatch, and travel is on-scene minus enroute. Example:
            ' dispatch 14:02:10 and enroute 14:04:40 give 00:02:30. When either time is missing,
            ' NULL is stored.
            Dim Enroutetimespan As Object
            Try
                ' IsDate is True for any DateTime value, so the Nothing comparisons decide the
                ' branch.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    Enroutetimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    Enroutetimespan = Nothing
                End If
            Catch
                Enroutetimespan = Nothing
            End Try
            ' The TimeSpan is sent as a MySQL TIME value.
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = Enroutetimespan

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

        '******************************************* END of NERIS modules

    End Sub
    ''' <summary>
    ''' Validate commits the edit in the focused control before EndEdit and UpdateAll write the
    ''' station record to the database. Beep signals success.
    ''' </summary>
    Private Sub PicSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSave.Click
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
    ''' Applies the same Admin switch as MainForm_Load whenever it runs.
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
    ''' Manual reparse: reads whatever attachment file the last run left on disk and stores it like
    ''' an imported message, without touching the mailbox.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncident()
            If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes the NERIS incident list, if that form is open, as this form closes.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then frmNERIS_Incidents.LoadIncidentList()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Disposes the instance once the form has closed.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
