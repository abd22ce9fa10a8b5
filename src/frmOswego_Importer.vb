' Imports dispatch close reports that arrive by mail into the MySQL incident tables for the
' logged-in customer. A click connects over POP3 or IMAP, filters up to 25 messages by sender and
' subject, and writes each accepted body to a text file. ReadIncident loads that file, one list
' item per line, into RawIncidentListBox, and ParseIncident scans those lines by label into the
' form-level fields. LookupMunicipality, LookupStreetType, CheckForDuplicates and
' InsertNewIncident then read those fields. The insert chain adds a location row and one response
' row per configured apparatus, all keyed by the incident ID read back after the insert. The
' fields and the IncidentStoreFailed flag are shared state reset for each message, so messages are
' handled one at a time in this order.
Imports MailBee
Imports MailBee.Global
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail
Imports MailBee.SmtpMail
Imports MailBee.Mime
Imports MySql.Data.MySqlClient


Public Class frmOswego_Importer

    ''' <summary>
    ''' These initializers run once, when the form instance is created. The customer ID, connection
    ''' string, user and FDID are therefore copies of the login form's values at that moment and do
    ''' not follow later changes there.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Base folder for the message body file, the attachment file and the mail session log, all
    ''' kept in its Data subfolder.
    ''' </summary>
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' One fixed file shared by every message. Each accepted body replaces it, and ReadIncident
    ''' reads it back, so the admin parse button always re-parses whichever body was written last.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\" & "Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every message is saved to this one path with overwrite on, so after a
    ''' message with several attachments only the last one is left in the file.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\" & "Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"
#Region "Fire Variables"
    ''' <summary>
    ''' Per-message incident values. ParseIncident resets them, setting County and Country to fixed
    ''' defaults, before scanning. The display, lookup and insert methods read them afterwards, so
    ''' their values always belong to the message parsed last.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A DateTime set to Nothing holds DateTime.MinValue. The "= Nothing" and "&lt;&gt; Nothing"
    ''' tests elsewhere in this form compare against that value.
    ''' </summary>
    Dim incident_create As DateTime = Nothing
    Dim incident_close As DateTime = Nothing
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' Set by CheckForDuplicates, and forced to True when that check throws. InsertNewIncident
    ''' skips the whole insert chain whenever it is True.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Cleared at the start of ReadIncident and set only in the catch blocks of CheckForDuplicates
    ''' and InsertNewIncident. GetMailButton_Click reads it to keep such a message on the server.
    ''' Every other parse or insert failure leaves it False, so those messages are still deleted.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' Filled during the close-time pass from a unit-section line that contains both STA and DISP.
    ''' ReadUnitTimes copies it into every unit's dispatch time.
    ''' </summary>
    Dim StationDispatch As DateTime = Nothing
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
    ''' Holds the whole message body, each line trimmed and ended with CRLF, and is stored with the
    ''' base incident row.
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
#End Region
#Region "Unit Variables"
    ''' <summary>
    ''' Per-unit values. ReadUnitTimes resets them before each apparatus entry, and
    ''' InsertUnitResponceTimes writes them as one row per unit.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty
    Dim UnitDispatch As DateTime = Nothing
    Dim UnitEnroute As DateTime = Nothing 'time enroute 
    Dim UnitOnscene As DateTime = Nothing 'time_arrived
    Dim UnitClear As DateTime = Nothing
    Dim UnitStaging As DateTime = Nothing
    Dim UnitCanceled As DateTime = Nothing
#End Region
#Region "Patient Variables"
    ''' <summary>
    ''' Patient and hospital times are reset per unit by ReadUnitTimes. The parsing code here does
    ''' not fill them, so they reach the insert still unset.
    ''' </summary>
    Dim at_patient As DateTime = Nothing
    Dim enroute_to_hospital As DateTime = Nothing
    Dim arrived_at_hospital As DateTime = Nothing
    Dim transfer_to_agency As DateTime = Nothing
    Dim transfer_to_facility As DateTime = Nothing
    Dim hospital_cleared As DateTime = Nothing
    Dim hospital_destination As String = String.Empty
#End Region

    ''' <summary>
    ''' Clears the three lists, loads the customer's fire stations, picks which button to show, then
    ''' tests the database. CInt(CustomerID) throws on a non-numeric ID; the catch then shows the
    ''' error and the connection test is skipped.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.Global.LicenseKey = "YOUR_MAILBEE_LICENSE_KEY"
            FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(CustomerID))
            ' The subject filter text doubles as a mode switch. Exactly "Admin" hides mail
            ' fetching and shows the button that re-parses the saved body file instead.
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
    ''' Opens and closes one connection only to prove the connection string works. The fetch button
    ''' is disabled first and re-enabled only on success, so a failed test leaves mail fetching
    ''' unavailable on this form instance.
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
            ' Only the cursor is reset here; the fetch button stays disabled.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles at most 25 messages per click. Every message examined is deleted from the server:
    ''' imported ones, wrong-subject ones and unknown senders alike, except a report whose duplicate
    ''' check or insert failed. The protocol is chosen only from the host name.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        ' Both clients are declared outside the Try so that the Finally block can disconnect
        ' whichever one is still connected after an error.
        Dim pop As Pop3 = Nothing
        Dim imap As MailBee.ImapMail.Imap = Nothing
        Try
            ' This checks only that a network interface is up, not that the mail server can be
            ' reached.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                GetMailButton.Enabled = False
                LogListBox.Items.Clear()
                IncidentListBox.Items.Clear()
                RawIncidentListBox.Items.Clear()
                ' These counters show processed messages and messages deleted for a wrong sender
                ' or subject. ParseIncident also adds to the second box for reports that are not
                ' close reports.
                NumberOfProcessedTextBox.Text = 0
                UnknowSenderCountTextBox.Text = 0
                LogListBox.Items.Add("Import Started")
                Me.Refresh()
                LogListBox.Items.Add("Connecting to mail server........")
                Me.Refresh()
                pop = New Pop3
                imap = New MailBee.ImapMail.Imap
                Dim TotalEmails As Integer = 1
                Dim MailServer As String = PopHostTextBox.Text 'address of the mail server
                Dim MailServerUserName As String = UserNameTextBox.Text 'server user name
                Dim MailServerPassword As String = PasswordTextBox.Text 'server password
                Dim EmailFrom As String = AcceptEmailFromTextBox.Text
                Dim SubjectFilter As String = SubjectLineFilterTextBox.Text
                Dim LocalPort As Integer = popPortNumber.Value
                Dim FromString As String = String.Empty
                Dim ToString As String = String.Empty
                Dim SubjectString As String = String.Empty
                ' MessageCounter counts messages handed to ReadIncident. DeleteCounter counts
                ' messages deleted unread because of their sender or subject.
                Dim MessageCounter As Integer = 0
                Dim DeleteCounter As Integer = 0
                ' Batch cap: only this many messages, from the top of the inbox, are examined per
                ' click; the rest wait for the next click. Example: 40 waiting messages give
                ' messages 1 to 25, and 7 waiting messages give 1 to 7.
                Dim RecordsToImport As Integer = 25
                Dim POP_LogFilePath As String = ApplicationPath & "\Data\POP_log.txt"

                ' Any host name containing IMAP, in any letter case, selects IMAP. Every other
                ' host, including a blank one, uses POP3 on the chosen port.
                Dim Protocol As String = "POP"
                If MailServer.ToUpper.Contains("IMAP") = True Then
                    Protocol = "IMAP"
                End If

                If Protocol = "POP" Then
                    ' Both protocols log to the same file, and it is cleared at each click, so it
                    ' only holds the latest run.
                    pop.Log.Enabled = True
                    pop.Log.Filename = POP_LogFilePath
                    pop.Log.DisableOnException = True
                    pop.Log.Clear()
                    Me.Cursor = Cursors.WaitCursor
                    pop.Connect(MailServer, LocalPort)
                    pop.Login(MailServerUserName, MailServerPassword)
                    TotalEmails = pop.InboxMessageCount
                    InboxCountTextBox.Text = TotalEmails.ToString
                    LogListBox.Items.Add("Connection Successful")
                    LogListBox.Items.Add("")
                    Me.Refresh()
                    If TotalEmails > 0 Then
                        If TotalEmails <= RecordsToImport Then RecordsToImport = TotalEmails
                        ' Under POP3 a deleted message is only marked until the session ends, so
                        ' message numbers 1 to N stay valid while this loop deletes some of them.
                        For Item As Integer = 1 To RecordsToImport
                            ' The header is downloaded again for each of the three fields read.
                            ' From.Email holds only the address part, which is what the sender
                            ' test below compares.
                            FromString = pop.DownloadMessageHeader(Item).From.Email.Trim
                            ToString = pop.DownloadMessageHeader(Item).To.AsString.Trim
                            SubjectString = pop.DownloadMessageHeader(Item).Subject.Trim
                            LogListBox.Items.Add("From: " & FromString)
                            LogListBox.Items.Add("Subject: " & SubjectString)
                            ' A blank accepted-sender setting lets every sender through; otherwise
                            ' the address must equal the setting exactly. The subject test is a
                            ' substring test, and a blank subject filter likewise accepts every
                            ' subject.
                            If FromString = EmailFrom Or EmailFrom = "" Then
                                If SubjectString.Contains(SubjectFilter) Or SubjectFilter = "" Then
                                    ' msg is declared As Object, so bodyPlainText,
                                    ' MakePlainBodyFromHtmlBody, HasAttachments and attachments
                                    ' are resolved by late binding at run time. In this branch a
                                    ' plain body is built from the HTML body only when no plain
                                    ' part exists.
                                    Dim msg As Object = pop.DownloadEntireMessage(Item)
                                    If String.IsNullOrEmpty(msg.bodyPlainText) Then msg.MakePlainBodyFromHtmlBody()
                                    Dim MsgBody As String = msg.bodyPlainText.ToString()

                                    Try 'Save Msg Body
                                        If Not System.IO.File.Exists(MessageFilePath) Then
                                            System.IO.File.Create(MessageFilePath).Dispose()
                                        End If
                                        ' OpenMode.Output truncates the file, so each message body
                                        ' fully replaces the previous one. File number 3 is opened
                                        ' and closed within these three lines.
                                        FileOpen(3, MessageFilePath, OpenMode.Output)
                                        PrintLine(3, MsgBody)
                                        FileClose(3)
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                        ' When the body cannot be saved, the message is skipped:
                                        ' it is not parsed, not counted and not deleted, so the
                                        ' next click sees it again.
                                        Continue For
                                    End Try
                                    ' Attachment failures are only logged. Parsing still goes
                                    ' ahead with the body already saved.
                                    Try 'Save Msg Attachments 
                                        If Not System.IO.File.Exists(AttachmentFilePath) Then
                                            System.IO.File.Create(AttachmentFilePath).Dispose()
                                        End If

                                        If msg.HasAttachments = True Then
                                            For Each a As Attachment In msg.attachments
                                                a.Save(AttachmentFilePath, True)
                                            Next
                                        End If
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                    End Try
                                    ' Parse and insert errors are caught and logged inside
                                    ' ReadIncident and its callees. The delete below is skipped
                                    ' only when the duplicate check or the insert failed.
                                    ReadIncident()
                                    If Not IncidentStoreFailed Then pop.DeleteMessage(Item)
                                    ' A message counts as processed even when ReadIncident
                                    ' rejected it or could not store it.
                                    MessageCounter += 1
                                    NumberOfProcessedTextBox.Text = MessageCounter.ToString
                                    Me.Refresh()
                                Else
                                    ' A message from an accepted sender with the wrong subject is
                                    ' deleted unread and counted in the same box as unknown
                                    ' senders.
                                    pop.DeleteMessage(Item)
                                    DeleteCounter += 1
                                    LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                    LogListBox.Items.Add("")
                                    UnknowSenderCountTextBox.Text = DeleteCounter.ToString
                                    Me.Refresh()
                                End If
                            Else
                                pop.DeleteMessage(Item)
                                DeleteCounter += 1
                                LogListBox.Items.Add("Unknown Sender..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeleteCounter.ToString
                                Me.Refresh()
                            End If
                            ' Remaining-inbox estimate. Example: 30 messages with 3 deleted and 5
                            ' processed shows 22. Messages kept on the server after a failed store
                            ' are still subtracted here.
                            InboxCountTextBox.Text = (TotalEmails - DeleteCounter - MessageCounter).ToString
                            ' Lets the form repaint and handle input between messages. A second
                            ' click cannot start another run because the button was disabled
                            ' before the loop.
                            Application.DoEvents()
                        Next

                        ' Disconnect errors are ignored. The batch is reported complete whatever
                        ' happened to the individual messages.
                        Try
                            pop.Disconnect()
                        Catch
                        End Try
                        ' The incidents list form is refreshed only when its window already
                        ' exists.
                        If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
                        LogListBox.Items.Add("")
                        LogListBox.Items.Add("Import Complete")
                        Me.Refresh()
                        Me.Cursor = Cursors.Default
                        ' This dialog appears after every non-empty batch, including one in which
                        ' every message was rejected.
                        MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        LogListBox.Items.Add("Mailbox is empty")
                        Me.Refresh()
                        Me.Cursor = Cursors.Default
                        MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    ' IMAP branch: the same filtering and deletion rules as the POP3 branch,
                    ' working only on the folder named Inbox.
                    imap.Log.Enabled = True
                    imap.Log.Filename = POP_LogFilePath
                    imap.Log.DisableOnException = True
                    imap.Log.Clear()
                    Me.Cursor = Cursors.WaitCursor
                    imap.Connect(MailServer, LocalPort)
                    imap.Login(MailServerUserName, MailServerPassword)
                    imap.SelectFolder("Inbox")
                    TotalEmails = imap.MessageCount
                    InboxCountTextBox.Text = TotalEmails.ToString
                    LogListBox.Items.Add("Connection Successful")
                    LogListBox.Items.Add("")
                    Me.Refresh()
                    If TotalEmails > 0 Then
                        If TotalEmails <= RecordsToImport Then RecordsToImport = TotalEmails
                        ' Headers for messages 1 to N are fetched in one request using an IMAP
                        ' sequence range such as "1:25". The returned collection is zero-based,
                        ' hence Item - 1 below, while the message numbers passed to the server
                        ' stay one-based.
                        Dim messageHeaders As MailMessageCollection = imap.DownloadMessageHeaders("1:" & RecordsToImport.ToString)
                        For Item As Integer = 1 To RecordsToImport
                            FromString = messageHeaders(Item - 1).From.Email.Trim
                            ToString = messageHeaders(Item - 1).To.ToString.Trim
                            SubjectString = messageHeaders(Item - 1).Subject.Trim
                            LogListBox.Items.Add("From: " & FromString)
                            LogListBox.Items.Add("Subject: " & SubjectString)
                            If FromString = EmailFrom Or EmailFrom = "" Then
                                If SubjectString.Contains(SubjectFilter) Or SubjectFilter = "" Then
                                    ' Unlike the POP3 branch, the plain body is always requested
                                    ' from the HTML body here, whether or not a plain part exists.
                                    Dim msg As Object = imap.DownloadEntireMessage(Item)
                                    msg.MakePlainBodyFromHtmlBody()
                                    Dim MsgBody As String = msg.bodyPlainText.ToString()

                                    Try 'Save Msg Body
                                        If Not System.IO.File.Exists(MessageFilePath) Then
                                            System.IO.File.Create(MessageFilePath).Dispose()
                                        End If
                                        FileOpen(3, MessageFilePath, OpenMode.Output)
                                        PrintLine(3, MsgBody)
                                        FileClose(3)
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                        Continue For
                                    End Try
                                    Try 'Save Msg Attachments 
                                        If Not System.IO.File.Exists(AttachmentFilePath) Then
                                            System.IO.File.Create(AttachmentFilePath).Dispose()
                                        End If

                                        If msg.HasAttachments = True Then
                                            For Each a As Attachment In msg.attachments
                                                a.Save(AttachmentFilePath, True)
                                            Next
                                        End If
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                    End Try
                                    ReadIncident()
                                    ' The same keep-on-failure rule as the POP3 branch: only a
                                    ' failed duplicate check or insert leaves the message on the
                                    ' server.
                                    If Not IncidentStoreFailed Then imap.DeleteMessages(Item)
                                    MessageCounter += 1
                                    NumberOfProcessedTextBox.Text = MessageCounter.ToString
                                    Me.Refresh()
                                Else
                                    imap.DeleteMessages(Item)
                                    DeleteCounter += 1
                                    LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                    LogListBox.Items.Add("")
                                    UnknowSenderCountTextBox.Text = DeleteCounter.ToString
                                    Me.Refresh()
                                End If
                            Else
                                imap.DeleteMessages(Item)
                                DeleteCounter += 1
                                LogListBox.Items.Add("Unknown Sender..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = DeleteCounter.ToString
                                Me.Refresh()
                            End If
                            InboxCountTextBox.Text = (TotalEmails - DeleteCounter - MessageCounter).ToString
                            Application.DoEvents()
                        Next
                        Try
                            imap.Close()
                            imap.Disconnect()
                        Catch
                        End Try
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

            End If
        Catch ex As Exception
            ' Any connection, login or download error ends the rest of the batch here, after
            ' logging the message.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' This runs on every path, including an empty mailbox, a missing network and errors.
            ' The button is re-enabled each time, and any session still connected is closed.
            GetMailButton.Enabled = True
            Try
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Loads the saved body file into RawIncidentListBox, one item per line, which is the only
    ''' input ParseIncident reads. The store-failure flag is cleared first, so the caller's delete
    ''' decision reflects only this message.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim MsgBodyReader As New System.IO.StreamReader(MessageFilePath)
            While MsgBodyReader.EndOfStream = False
                RawIncidentListBox.Items.Add(MsgBodyReader.ReadLine())
            End While
            MsgBodyReader.Close()
            MsgBodyReader.Dispose()
            ParseIncident()
        Catch ex As Exception
            ' A file that cannot be read shows a dialog, which blocks the batch loop until it is
            ' dismissed.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Scans the raw lines in labelled passes, each pass starting again from the first line, and
    ''' fills the shared fields. It then runs the lookups, the display, the duplicate check and the
    ''' insert chain, in that order. Any Exit Sub before that chain means nothing is stored for this
    ''' message.
    ''' </summary>
    Private Sub ParseIncident()
        Dim Line As String = ""
        Dim APos As Integer = 0
        Dim LineLength As Integer = 0

        Dim ListLenght As Integer = RawIncidentListBox.Items.Count
        ' Every search below resets i to 0 before use, so this starting value of 1 is never used
        ' as an index.
        Dim i As Integer = 1 'index for item in Listbox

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
        ' County and Country start from fixed values, and no later step of the parse changes them.
        County = "OSWEGO"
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


#Region "Check for Incident Close"
        ' Close-report gate: the body must contain a "Unit RunTimes" heading, otherwise the
        ' message is counted with the deleted ones and nothing is stored. An empty body throws on
        ' Items(0) and leaves through the catch.
        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            Do Until Line.Contains("Unit RunTimes") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            LineLength = Line.Length
            If Not Line.Contains("Unit RunTimes") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Text + 1 converts the box text to a number and back, so "3" becomes "4".
                UnknowSenderCountTextBox.Text += 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
#End Region
#Region "Get Incident Create Time"
        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            Line = RawIncidentListBox.Items(i)
            Do Until Line.Contains("Date/Time:") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            LineLength = Line.Length
            ' Takes eight characters starting five before the last colon, and eight starting five
            ' before the last slash, which fits an mm/dd/yy date and an hh:mm:ss time. Example: a
            ' line ending "03/15/24 14:32:10" gives "03/15/24 14:32:10". Convert.ToDateTime parses
            ' it with the machine's current culture.
            If LineLength > 10 AndAlso Line.Contains(":") Then
                APos = Line.LastIndexOf(":")
                Dim IncdentTime As String = Trim(Mid(Line, APos - 4, 8)).Trim
                If Line.Contains("/") Then
                    APos = Line.LastIndexOf("/")
                    Dim IncdentDate As String = Trim(Mid(Line, APos - 4, 8)).Trim & " " & IncdentTime
                    incident_create = Convert.ToDateTime(IncdentDate)
                    ' The close time starts equal to the create time. The close-time pass later
                    ' raises it to the latest clear time of a configured unit.
                    incident_close = incident_create
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
#End Region
#Region "Get Incindent Number"
        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            ' Either label form is accepted. The agency-code test below follows the search and
            ' runs even when neither label was found.
            Do Until Line.Contains("Incident #:") Or Line.Contains("Incident:") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' The agency code must be exactly two characters long. Otherwise the parse stops with
            ' a dialog; nothing is stored, and the caller still deletes the message.
            If AgencyCodeTextBox.Text.Length <> 2 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your 2 letter Agency Code can not be blank" & vbCrLf & "Call us for your Agency Code 555-555-0123", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            LineLength = Line.Length
            ' The local number is nine characters starting two before the first occurrence of the
            ' upper-cased agency code. Example with code XY: in "Incident #: 24XY00123", XY sits
            ' at index 14, so Mid starts at position 13 and yields "24XY00123".
            If LineLength >= 7 And Line.Contains(AgencyCodeTextBox.Text.ToUpper) Then
                APos = Line.IndexOf(AgencyCodeTextBox.Text.ToUpper)
                LocalIncidentNumber = Trim(Mid(Line, APos - 1, 9)).Trim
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

        Try 'Translate incident with agency PREFIX in numbers
            ' Builds a numeric incident number from the two characters before the agency code and
            ' the digits after it, left-padded to five. Example: "24XY00123" gives "24" and
            ' "00123", so "2400123"; a part of "123" would first be padded to "00123".
            Dim Prefix As String = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            Dim DptIncident As String = Trim(Mid(LocalIncidentNumber, 5, 6)).Trim
            If DptIncident.Length = 5 Then DptIncident = DptIncident & ""
            If DptIncident.Length = 4 Then DptIncident = "0" & DptIncident
            If DptIncident.Length = 3 Then DptIncident = "00" & DptIncident
            If DptIncident.Length = 2 Then DptIncident = "000" & DptIncident
            If DptIncident.Length = 1 Then DptIncident = "0000" & DptIncident
            Dim IncidentNumber = Prefix & DptIncident
            ' Converting to Integer throws on any non-digit, which ends the parse through the
            ' catch. Leading zeros in the prefix are dropped at this step.
            Incident_Number = CType(IncidentNumber, Integer).ToString
            ' String + Double makes VB add the two numerically and store the sum back as text.
            ' Example: an offset of 100 turns "2400123" into "2400223".
            Incident_Number = Incident_Number + Convert.ToDouble(NfirsIncidentNumberOffset.Value)
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
#End Region
#Region "Get Incident Address"

        ' Address pass: takes the text after "Address:", strips an apartment or room unit and a
        ' ";" site name, then splits the rest into a number and street or into an intersection. It
        ' then peels the direction prefix, the suffix and the street type off the street name. A
        ' failure here is logged, and parsing continues with whatever has been set so far.
        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            Do Until Line.Contains("Address:") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            LineLength = Line.Length
            ' The label itself is required here. A body without it leaves every address field at
            ' its reset value.
            If LineLength > 10 AndAlso Line.Contains("Address:") Then
                APos = Line.IndexOf("Address:")
                ' "Address:" is eight characters long, so position APos + 9 is the first character
                ' after the colon. Example: "Address: 123 N MAIN ST APT 4" leaves "123 N MAIN ST
                ' APT 4".
                Line = Trim(Mid(Line, APos + 9, 75)).Trim
                LineLength = Line.Length
                ' Unit stripping is skipped for address text of four characters or fewer.
                If LineLength > 4 Then
                    ' APT or RM starts a word and runs into no letter (APT5 and APT#5 count, APTS and RMC
                    ' don't); the unit text is cut off the address.
                    Dim UnitMatch = FindUnitWord(Line, "APT")
                    If UnitMatch.Success Then
                        APos = UnitMatch.Index
                        ' Position APos + 4 is the character right after APT, so "APT 4" gives "4"
                        ' and "APT#5" gives "#5". The address keeps only the text before APT.
                        UnitValue = Trim(Mid(Line, APos + 4, 8)).Trim
                        Line = Trim(Mid(Line, 1, APos)).Trim
                    End If
                    ' Checked on the text left before APT, so the RM value wins only when RM comes first.
                    UnitMatch = FindUnitWord(Line, "RM")
                    If UnitMatch.Success Then
                        APos = UnitMatch.Index
                        UnitValue = Trim(Mid(Line, APos + 3, 8)).Trim
                        Line = Trim(Mid(Line, 1, APos)).Trim
                    End If
                End If
                ' LineLength still holds the length measured before any unit text was cut off. The
                ' site name is up to 20 characters after the ";", and the address keeps the part
                ' before it.
                If Line.Contains(";") AndAlso LineLength > 10 Then
                    APos = Line.IndexOf(";")
                    Site1 = Trim(Mid(Line, APos + 2, 20)).Trim
                    Line = Trim(Mid(Line, 1, APos)).Trim
                End If
                ' Example: "MAIN ST & OAK AVE" gives the street "MAIN ST", the cross street "OAK
                ' AVE", no number, and the location kind INTERSECTION.
                If Line.Contains("&") Then
                    APos = Line.IndexOf("&")
                    ' The street is the text before "&". The cross street starts just after it,
                    ' up to 25 characters.
                    StreetName = Trim(Mid(Line, 1, APos)).Trim
                    CrossStreet = Trim(Mid(Line, APos + 2, 25)).Trim
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' The first word is taken as the number. A line with no space is all street
                    ' name.
                    APos = Line.IndexOf(" ")
                    StreetNumber = Trim(Mid(Line, 1, Math.Max(APos, 0))).Trim
                    StreetName = Trim(Mid(Line, Math.Max(APos, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                    ' Examples: "123 N MAIN ST" keeps the number 123. "12B MAIN ST" contains a
                    ' digit, so the number is dropped and the name stays "MAIN ST". "MAIN ST" has
                    ' no digit, so the whole text becomes the name.
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(Line, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If

                ' These are plain substring replacements, made anywhere in the text, including
                ' inside longer words.
                StreetName = StreetName.Replace("STRT", "STATE ROUTE")
                CrossStreet = CrossStreet.Replace("STRT", "STATE ROUTE")
                StreetName = StreetName.Replace("CORT", "COUNTY ROUTE")
                CrossStreet = CrossStreet.Replace("CORT", "COUNTY ROUTE")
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

                'Get Suffix
                Dim EndOfString As Integer = StreetName.Length
                If EndOfString >= 4 Then
                    If Mid(StreetName, EndOfString - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, EndOfString - 3).Trim
                    End If
                    If Mid(StreetName, EndOfString - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, EndOfString - 3).Trim
                    End If
                    If Mid(StreetName, EndOfString - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, EndOfString - 3).Trim
                    End If
                    If Mid(StreetName, EndOfString - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, EndOfString - 3).Trim
                    End If

                    If Mid(StreetName, EndOfString - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, EndOfString - 2).Trim
                    End If
                    If Mid(StreetName, EndOfString - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, EndOfString - 2).Trim
                    End If
                    If Mid(StreetName, EndOfString - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, EndOfString - 2).Trim
                    End If
                    If Mid(StreetName, EndOfString - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, EndOfString - 2).Trim
                    End If

                    'get Street Type
                    EndOfString = StreetName.Length
                    ' The street type is the last word when it is two to four characters long,
                    ' found by the space in front of it. Examples: "MAIN ST" gives ST, "MAIN AVE"
                    ' gives AVE and "MAIN BLVD" gives BLVD, each leaving the name "MAIN". A
                    ' numeric last word, as in "COUNTY ROUTE 57", keeps the name whole and is
                    ' cleared below.
                    If EndOfString >= 4 Then
                        If Mid(StreetName, EndOfString - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, EndOfString - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, EndOfString - 3).Trim
                        ElseIf Mid(StreetName, EndOfString - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, EndOfString - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, EndOfString - 4).Trim
                        ElseIf EndOfString >= 5 AndAlso Mid(StreetName, EndOfString - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, EndOfString - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, EndOfString - 5).Trim
                        End If
                    End If
                End If
                If IsNumeric(StreetType) Then StreetType = ""
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
#End Region
#Region "Get Manicipality"

        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            ' The municipality pass takes up to 20 characters after the first colon and its
            ' following space. Example: "City: LAKE VILLAGE" gives "LAKE" after the replacements
            ' below, which are substring edits applied even when no City line was found.
            Do Until Line.Contains("City:") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            LineLength = Line.Length
            If LineLength > 8 AndAlso Line.Contains("City:") Then
                APos = Line.IndexOf(":")
                Municipality = Trim(Mid(Line, APos + 2, 20)).Trim
            End If
            Municipality = Municipality.Replace("SCRIBA", "OSWEGO")
            Municipality = Municipality.Replace("VILLAGE", "").Trim
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
#End Region
#Region "Read Incident Type"
        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            Do Until Line.Contains("Nature Description:") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            LineLength = Line.Length
            ' Takes up to 50 characters after the first colon on the line and the space that
            ' follows it.
            If LineLength > 10 Then
                APos = Line.IndexOf(":")
                Description = Trim(Mid(Line, APos + 2, 50)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
#End Region

        ' One site name selects a fixed set of location values that replace the parsed address;
        ' any other site name is discarded, so Site1 is stored only for that site. ZipCode is set
        ' nowhere else in the parse, so this is the only case in which LookupMunicipality queries
        ' by zip code.
        If Site1.Contains("NOVELIS") Then
            StreetNumber = "448"
            StreetName = "COUNTY ROUTE 1A"
            Municipality = "OSWEGO"
            State = "NY"
            ZipCode = "13126"
            StreetType = ""
            StreetPrefix = ""
            StreetSuffix = ""
            CrossStreet = ""
            incident_location = "ADDRESS"
        Else
            Site1 = ""
        End If

#Region "Get Incident Close Time"
        ' Close-time pass over the unit section: for each line after the heading and each
        ' configured apparatus entry, it picks up the station dispatch time and raises
        ' incident_close to the latest clear time of a configured unit.
        Try
            ' Empty entries, such as the one an empty apparatus list splits into, are left out.
            Dim FilterApparatus() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            Do Until Line.Contains("Unit RunTimes") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Starts from i as the heading search left it, one line past the heading when the
            ' heading was found inside the loop.
            Do Until i >= ListLenght
                ' Each line is trimmed, so the unit ID test sees the ID at the very start of the
                ' line.
                Line = RawIncidentListBox.Items(i).trim
                For Each Item In FilterApparatus
                    Item = Item.Trim
                    'Get Dispatch
                    If Line.Contains("STA") And Line.Contains("DISP") Then
                        LineLength = Line.Length
                        If LineLength > 10 AndAlso Line.Contains(":") Then
                            APos = Line.IndexOf(":")
                            ' Uses the first colon and the first slash, taking nine characters
                            ' starting three before each, then trims. Example: "... 03/15/24
                            ' 14:30:05 ..." yields "03/15/24" and "14:30:05" when a space comes
                            ' before each.
                            Dim DispatchTime As String = Trim(Mid(Line, APos - 2, 9)).Trim
                            If Line.Contains("/") Then
                                APos = Line.IndexOf("/")
                                Dim DispatchDate As String = Trim(Mid(Line, APos - 2, 9)).Trim & " " & DispatchTime
                                StationDispatch = Convert.ToDateTime(DispatchDate)
                            End If
                        End If
                    End If

                    ' The line must begin with the entry as a whole unit ID, so "200" does not match
                    ' "2001".
                    If LineStartsWithUnit(Line, Item) And Line.Contains("CLEAR") Then
                        LineLength = Line.Length
                        If LineLength > 10 AndAlso Line.Contains(":") Then
                            ' Here the last colon and the last slash are used, with nine
                            ' characters taken from five before each, so the time and date
                            ' furthest right on the line are read. Example: clear lines at 15:10
                            ' and 15:45 for configured units leave incident_close at 15:45, and it
                            ' never drops below the create time.
                            APos = Line.LastIndexOf(":")
                            Dim ClearTime As String = Trim(Mid(Line, APos - 4, 9)).Trim
                            If Line.Contains("/") Then
                                APos = Line.LastIndexOf("/")
                                ' A date that fails to parse throws into the outer catch, which
                                ' ends the whole pass and leaves the remaining lines unread.
                                Dim ClearDate As Date = Convert.ToDateTime(Trim(Mid(Line, APos - 4, 9)).Trim & " " & ClearTime)
                                If incident_close < ClearDate Then incident_close = ClearDate
                            End If
                        End If
                    End If

                Next
                i += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
#End Region
#Region "Get Incindent Notes"
        Try
            i = 0
            Line = ""
            APos = 0
            LineLength = 0
            Line = RawIncidentListBox.Items(i)
            ' Every line is trimmed and joined with CRLF. The result is stored as the close report.
            Do Until i >= ListLenght
                Line = RawIncidentListBox.Items(i)
                IncidentCloseReport += Trim(Line) & vbCrLf
                i += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
#End Region

        ' Order matters here. The lookups fill State, ZipCode and the long street type before the
        ' display, and the duplicate check must set DuplicateIncident before InsertNewIncident
        ' reads it.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' With a five-character zip code, State and Municipality are replaced from the customer's
    ''' matching City_ZipCodeList row; the last row read wins if several match. With no zip code or
    ''' no row, it falls back to LookupZipCode. Errors here are swallowed without any message.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim sqlstring As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim comm As New MySqlCommand(sqlstring, conn)
                comm.Parameters.AddWithValue("@CustomerID", CustomerID)
                comm.Parameters.AddWithValue("@ZipCode", ZipCode)
                ' CommandBehavior.CloseConnection ties the connection to the reader, so closing
                ' the reader also closes the connection.
                Dim reader As MySqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read
                        State = reader("State").ToString
                        Municipality = reader("City").ToString.ToUpper
                    Loop
                Else
                    ' LookupZipCode runs while this reader still holds its connection open, and it
                    ' opens a second connection of its own.
                    LookupZipCode()
                End If
                reader.Close()
                conn.Close()
                comm.Dispose()
                conn.Dispose()
            Else
                LookupZipCode()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reverse lookup by city name, compared lower-cased on both sides, filling State and ZipCode
    ''' from the last matching row. Names shorter than two characters are skipped, as is a city with
    ''' no matching row; both leave State and ZipCode unchanged.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim sqlstring As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim comm As New MySqlCommand(sqlstring, conn)
                comm.Parameters.AddWithValue("@CustomerID", CustomerID)
                comm.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim reader As MySqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read
                        State = reader("State").ToString
                        ZipCode = reader("ZipCode").ToString
                    Loop
                End If
                reader.Close()
                conn.Close()
                comm.Dispose()
                conn.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Turns the parsed type into its long form by matching it, upper-cased, against either the
    ''' short or the long column; with no match, the type is cleared. Example: "ST" and "STREET"
    ''' both become the stored long form. The query has no customer filter. Errors show a dialog
    ''' that blocks the batch until dismissed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then

                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim sqlstring As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim comm As New MySqlCommand(sqlstring, conn)
                comm.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim reader As MySqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read
                        StreetType = reader("LongStreetType").ToString
                    Loop
                Else
                    StreetType = ""
                End If
                reader.Close()
                conn.Close()
                comm.Dispose()
                conn.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A report counts as a duplicate when a row already exists with the same local incident number
    ''' for this customer, so re-importing the same close report stores nothing. Only whether a row
    ''' exists is tested; the selected ID is not read.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim sqlstring As String = "SELECT incidentid " & _
                         " FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim comm As New MySqlCommand(sqlstring, conn)
            comm.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            comm.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim reader As MySqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            conn.Close()
            comm.Dispose()
            conn.Dispose()
        Catch ex As Exception
            ' Both flags are set: DuplicateIncident stops InsertNewIncident, and
            ' IncidentStoreFailed keeps the mail on the server for the next click.
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Appends a block of the parsed values for the operator to review. It runs before the
    ''' duplicate check, so duplicates are listed too. Any error here is ignored.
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
    ''' Inserts the base incident row and, on success, goes on to GetIncidentID, which adds the
    ''' location and unit rows. A create or close time that was never parsed is passed as
    ''' DateTime.MinValue, not as a null value.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            Dim connectionstring As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sqlstring As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim comm As New MySqlCommand(sqlstring, connectionstring)
            comm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            comm.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            comm.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            comm.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            comm.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            comm.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            comm.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            comm.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            comm.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            ' The inner Finally closes the connection even when the insert throws. The outer catch
            ' then marks the store as failed, so the caller keeps the message.
            connectionstring.Open()
            Try
                comm.ExecuteNonQuery()
            Finally
                connectionstring.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' Reached only after a successful insert, so location and unit rows are never written
            ' for a duplicate or for a failed base insert.
            GetIncidentID()
        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the generated IncidentID by customer and local number, the same pair the
    ''' duplicate check uses; with several rows, the last one read wins. An error here is listed but
    ''' does not set IncidentStoreFailed, so the message is still deleted.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim sqlstring As String = "Select IncidentID FROM NERIS_core_mod_incident" &
                                      " WHERE Customers_CustomerID = @CustomerID" &
                                      " AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim comm As New MySqlCommand(sqlstring, conn)
            comm.Parameters.AddWithValue("@CustomerID", CustomerID)
            comm.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim reader As MySqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    myIncidentID = reader("IncidentID").ToString
                Loop
            End If
            reader.Close()
            conn.Close()
            comm.Dispose()
            conn.Dispose()
            ' Both child inserts use myIncidentID as their link to the incident, and they run even
            ' when the read-back found no row, in which case that value is empty.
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
    ''' Writes one civic-location row from the parsed address fields; incident_location carries
    ''' INTERSECTION or ADDRESS into the additional-info column. A failure here is listed but does
    ''' not stop the unit rows or keep the message.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try
            ' An empty number, as for an intersection or a name-only address, is bound as Nothing
            ' instead of an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing
            Dim connectionstring As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim sqlstring As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim comm As New MySqlCommand(sqlstring, connectionstring)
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
            comm.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            comm.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            comm.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            connectionstring.Open()
            Try
                comm.ExecuteNonQuery()
            Finally
                connectionstring.Close()
            End Try
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' For each configured apparatus entry, rescans the unit section and collects that unit's
    ''' enroute, on-scene and clear times, then writes a row. Later matching lines overwrite earlier
    ''' ones, so the last RESP, ARRVD or CLEAR line for a unit wins.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Dim Line As String = ""
        Dim APos As Integer = 0
        Dim ListLenght As Integer = RawIncidentListBox.Items.Count
        Dim i As Integer = 1 'index for item in Listbox
        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ' Both modes get the fixed value EMERGENT once, here, and are not reset per unit, so every
        ' row carries it.
        ResponseMode = "EMERGENT"
        UnitTransportMode = "EMERGENT"
        UnitDispatch = Nothing
        UnitEnroute = Nothing 'time enroute 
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
            i = 0
            Line = ""
            APos = 0
            Line = RawIncidentListBox.Items(i)
            ' The heading exists at this point, because ParseIncident stops before storing
            ' anything when it is missing. i therefore ends one line past the heading, or at 0
            ' when the heading is the first line.
            Do Until Line.Contains("Unit RunTimes") Or i >= ListLenght - 1
                Line = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Saved so that each apparatus entry restarts its scan at the same line instead of
            ' where the previous entry stopped.
            Dim starti As Integer = i
            Dim FilterApparatus() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each Item In FilterApparatus
                Item = Item.Trim
                UnitID = Item
                i = starti
                ' Every unit receives the one station dispatch time found by ParseIncident, not a
                ' time of its own.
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

                ' Scans to the end of the body, so lines past the unit section that begin with the
                ' unit ID and contain a keyword are read as well.
                Do Until i >= ListLenght
                    Line = RawIncidentListBox.Items(i).trim
                    ' The per-line Try logs a badly formed time on one line and moves on to the
                    ' next line instead of ending the scan.
                    Try
                    'Get Enroute
                    If LineStartsWithUnit(Line, Item) And Line.Contains("RESP") AndAlso Line.Length > 10 AndAlso Line.Contains(":") Then
                        ' The same cut as the dispatch time in ParseIncident: nine characters
                        ' starting three before the first colon and the first slash, then trimmed.
                        APos = Line.IndexOf(":")
                        Dim EnrouteTime As String = Trim(Mid(Line, APos - 2, 9)).Trim
                        If Line.Contains("/") Then
                            APos = Line.IndexOf("/")
                            Dim EnrouteDate As String = Trim(Mid(Line, APos - 2, 9)).Trim & " " & EnrouteTime
                            UnitEnroute = Convert.ToDateTime(EnrouteDate)
                        End If
                    End If
                    'Get On Scene
                    If LineStartsWithUnit(Line, Item) And Line.Contains("ARRVD") AndAlso Line.Length > 10 AndAlso Line.Contains(":") Then
                        APos = Line.IndexOf(":")
                        Dim OnSceneTime As String = Trim(Mid(Line, APos - 2, 9)).Trim
                        If Line.Contains("/") Then
                            APos = Line.IndexOf("/")
                            Dim OnsceneDate As String = Trim(Mid(Line, APos - 2, 9)).Trim & " " & OnSceneTime
                            UnitOnscene = Convert.ToDateTime(OnsceneDate)
                        End If
                    End If

                    ' Unlike the close-time pass, this test uses the first colon and slash on the
                    ' line, and incident_close is not changed here.
                    If LineStartsWithUnit(Line, Item) And Line.Contains("CLEAR") AndAlso Line.Length > 10 AndAlso Line.Contains(":") Then
                        APos = Line.IndexOf(":")
                        Dim ClearTime As String = Trim(Mid(Line, APos - 2, 9)).Trim
                        If Line.Contains("/") Then
                            APos = Line.IndexOf("/")
                            Dim ClearDate As String = Trim(Mid(Line, APos - 2, 9)).Trim & " " & ClearTime
                            UnitClear = Convert.ToDateTime(ClearDate)
                        End If
                    End If
                    Catch ex As Exception
                        LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
                    End Try

                    i += 1
                Loop
                ' Units with only a clear time, or with no times at all, get no row. Example:
                ' entries "21, 22" where only 21 has RESP and ARRVD lines write a single row, for
                ' 21.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then InsertUnitResponceTimes()

            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes one response row from the current unit fields and derives the turnout time (enroute
    ''' minus dispatch) and the travel time (on scene minus enroute) as TIME parameters. A failure
    ''' is listed without setting IncidentStoreFailed, and ReadUnitTimes goes on to the next unit.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            Dim NULLDataTime As Object = Nothing
            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            If conn.State = ConnectionState.Open Then conn.Close()
            Dim sqlstring As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim comm As New MySqlCommand(sqlstring, conn)
            comm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            comm.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            comm.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            comm.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            comm.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            comm.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            comm.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            ' Each optional time is compared with Nothing, that is DateTime.MinValue. An unset
            ' time gets the Nothing object, and any other value is bound as the DateTime itself.
            If UnitDispatch = Nothing Then
                comm.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                comm.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                comm.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                comm.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                comm.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                comm.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                comm.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                comm.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                comm.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                comm.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                comm.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                comm.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NULLDataTime
            Else
                comm.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Dim EnrouteTimespan As Object
            Try
                ' Example: a dispatch at 14:30:00 and an enroute at 14:31:30 give a turnout of
                ' 00:01:30.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    ' A missing time is stored as NULL.
                    EnrouteTimespan = Nothing
                End If
            Catch
                EnrouteTimespan = Nothing
            End Try
            comm.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan

            ' Example: an enroute at 14:31:30 and an arrival on scene at 14:38:00 give a travel
            ' time of 00:06:30.
            Dim ArrivedTimespan As Object
            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ' Travel = on scene − enroute, with the same NULL rule when either is missing.
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If
            Catch
                ArrivedTimespan = Nothing
            End Try
            comm.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            ' The connection opens only after every parameter is bound, and the Finally closes it
            ' even if the insert fails.
            conn.Open()
            Try
                comm.ExecuteNonQuery()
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
    ''' Saves edits to the fire station data. Validate and EndEdit push pending control edits into
    ''' the dataset before UpdateAll writes every changed table, and a beep confirms success.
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
    ''' Applies the same Admin toggle as the load handler, based on the subject filter text.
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
    ''' Re-parses the last saved message body without contacting the mail server, then refreshes the
    ''' incidents list if its window exists. The duplicate check still prevents storing the same
    ''' report twice.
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
    ''' Runs on FormClosing and refreshes the NERIS incidents list when that form's window exists.
    ''' Any error is ignored, so closing always goes ahead.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then frmNERIS_Incidents.LoadIncidentList()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed. The field initializers, with their copies of the login
    ''' values, run again only for a new instance.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
