' Imports dispatch incident reports that arrive by e-mail as PDF attachments and stores them as
' incident, location and unit-response rows in MySQL. A click on the mail button connects by POP3
' or IMAP and filters each message by sender and subject. For each accepted message it writes the
' body and a PDF attachment to fixed files under Data, then calls ReadIncident, which extracts the
' PDF text line by line into RawIncidentListBox. ParseIncident scans those lines for labels and
' for the year-based incident number, fills the class fields, and hands off through the lookups, a
' duplicate check and the inserts. Unit times are read last, once the new incident's database id
' is known, and IncidentStoreFailed tells the mail loop whether to keep the message on the server.
Imports MySql.Data.MySqlClient
Imports MailBee
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail
Imports MailBee.Mime
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports iTextSharp.text.pdf.parser
Imports System.IO

Public Class frmWyoming_Importer
    ''' <summary>
    ''' These fields copy frmLogin's values once, when this form instance is created, so a later
    ''' change on the login form is not seen here until a new instance is built.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' MessageFilePath and AttachmentFilePath are single scratch files under the Data folder. Every
    ''' accepted message rewrites both, so only the latest message's body and attachment stay on
    ''' disk, and ParseIncidentButton re-reads whatever PDF is there.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.pdf"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    ''' <summary>
    ''' The fields from here down hold one incident at a time. ParseIncident resets most of them
    ''' before each report and fills them from the PDF text, and the lookup and insert methods then
    ''' read and overwrite them in turn. They are only consistent within one ReadIncident call.
    ''' </summary>
    Dim ReportYear As String = String.Empty
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    Dim incident_create As Date = Nothing
    Dim incident_clear As Date = Nothing
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' DuplicateIncident gates InsertNewIncident. IncidentStoreFailed is reset by ReadIncident and
    ''' set when the duplicate check or the base incident insert throws, and the mail loop reads it
    ''' to decide whether to delete the message.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    Dim IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' StationDispatch starts each parse as the Reported time and is replaced by the Dispatched
    ''' time when that line parses. Its calendar date is the one given to every unit time in
    ''' ReadUnitTimes.
    ''' </summary>
    Dim StationDispatch As Date = Nothing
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
    ''' IncidentCloseReport grows with +=, so the reset in ParseIncident is what keeps one report's
    ''' text from being appended to the previous report's.
    ''' </summary>
    Dim IncidentCloseReport As String = String.Empty
    Dim GpsPoint As String = String.Empty

    Dim CommandEstablished As Date = Nothing
    Dim CompletedSizeup As Date = Nothing
    Dim ExtricationComplete As Date = Nothing
    Dim SuppressionComplete As Date = Nothing
    Dim WaterOnFire As Date = Nothing
    Dim PriSearchBegin As Date = Nothing
    Dim PriSearchCompleted As Date = Nothing
    Dim FireUnderControl As Date = Nothing
    Dim FireKnockedDown As Date = Nothing

    ''' <summary>
    ''' These hold the state of one unit: ReadUnitTimes clears them for every apparatus name and
    ''' InsertUnitResponceTimes reads them, so the two must run back to back for each unit.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty
    Dim UnitDispatch As Date = Nothing
    Dim UnitEnroute As Date = Nothing
    Dim UnitOnscene As Date = Nothing
    Dim UnitClear As Date = Nothing
    Dim UnitStaging As Date = Nothing
    Dim UnitCanceled As Date = Nothing
    Dim at_patient As Date = Nothing
    Dim enroute_to_hospital As Date = Nothing
    Dim arrived_at_hospital As Date = Nothing
    Dim transfer_to_agency As Date = Nothing
    Dim transfer_to_facility As Date = Nothing
    Dim hospital_cleared As Date = Nothing
    Dim hospital_destination As String = String.Empty

    ''' <summary>
    ''' On load the list boxes are cleared, the FireStation table is filled for the current
    ''' customer, the subject filter decides which action button is shown, and the database is
    ''' probed. CInt(CustomerID) throws on a non-numeric id, and any error here only shows a Load
    ''' Error box while the form still opens.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            ' The FireStation rows are filtered by the logged-in customer. They feed the bound
            ' controls that PicSave_Click later writes back through TableAdapterManager.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(CustomerID))

            ' Typing Admin as the subject filter switches the form to manual mode. The mail button
            ' is hidden and ParseIncidentButton, which parses the PDF already on disk, is shown
            ' instead.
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
    ''' Opens and closes one connection to prove the connection string works. GetMailButton is
    ''' disabled first and enabled only after the open succeeds, so a failed probe at load leaves
    ''' mail import unavailable. This method is called only from the load handler.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
            cnLocal.Open()
            cnLocal.Close()
            cnLocal.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' This processes up to 25 messages per click from POP or IMAP. Every examined message is
    ''' deleted: accepted ones after ReadIncident unless their duplicate check or insert failed,
    ''' and the rest as an unknown sender or a wrong subject.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        ' Both clients are declared outside the Try so the Finally can still reach them and
        ' disconnect whichever one is connected after an exception.
        Dim pop3 As Pop3 = Nothing
        Dim imap As Imap = Nothing
        Try

            ' Without a network the click ends at once, before the button is disabled or any list
            ' box is cleared.
            If My.Computer.Network.IsAvailable = False Then

                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            Else
                Dim BodyText As String

                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                GetMailButton.Enabled = False
                LogListBox.Items.Clear()
                IncidentListBox.Items.Clear()
                RawIncidentListBox.Items.Clear()
                ' The processed and rejected counters start from zero on each click. They count
                ' only this run, not the whole mailbox.
                NumberOfProcessedTextBox.Text = 0
                UnknowSenderCountTextBox.Text = 0
                LogListBox.Items.Add("Import Started")
                Me.Refresh()

                LogListBox.Items.Add("Connecting to mail server........")

                Me.Refresh()

                pop3 = New Pop3
                imap = New Imap

                ' MailCount is overwritten by the server's count. ProcessMessageCount caps one
                ' click at 25 messages: 40 waiting gives 25 now and 15 on the next click, while 7
                ' waiting gives 7.
                Dim MailCount As Integer = 1
                Dim PopHost As String = PopHostTextBox.Text
                Dim UserName As String = UserNameTextBox.Text
                Dim Password As String = PasswordTextBox.Text
                Dim EmailFilter As String = AcceptEmailFromTextBox.Text
                Dim SubjectFilter As String = SubjectLineFilterTextBox.Text
                Dim PopPort As Integer = CInt(popPortNumber.Value)
                Dim SenderEmailAddress As String = String.Empty
                Dim SenderName As String = String.Empty
                Dim SenderSubject As String = String.Empty
                Dim MailInCount As Integer = 0
                Dim MailOutCount As Integer = 0
                Dim ProcessMessageCount As Integer = 25

                ' POP and IMAP sessions share this one log file, and it is cleared at the start of
                ' each run.
                Dim PopMailLogFilePath As String = ApplicationPath & "\Data\POP_log.txt"

                Dim MailBoxType As String = "POP"
                ' The protocol is chosen only from the host text: a host name containing IMAP in
                ' any case uses IMAP, and every other name uses POP3 on the port from
                ' popPortNumber.
                If PopHost.ToUpper.Contains("IMAP") = True Then
                    MailBoxType = "IMAP"
                End If

                If MailBoxType = "POP" Then
                    pop3.Log.Enabled = True
                    pop3.Log.Filename = PopMailLogFilePath
                    pop3.Log.DisableOnException = True
                    pop3.Log.Clear()

                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                    pop3.Connect(PopHost, PopPort, False)

                    pop3.Login(UserName, Password, AuthenticationMethods.Auto)

                    ' The message count is read once after login. The loop then addresses messages
                    ' by number from 1 to ProcessMessageCount.
                    MailCount = pop3.InboxMessageCount
                    InboxCountTextBox.Text = MailCount.ToString
                    LogListBox.Items.Add("Connection Successful")
                    LogListBox.Items.Add("")
                    Me.Refresh()

                    If MailCount > 0 Then
                        If MailCount <= 25 Then
                            ProcessMessageCount = MailCount
                        End If

                        ' In POP3 a deleted message is only marked during the session, and message
                        ' numbers stay fixed until the session ends. So i keeps pointing at the
                        ' right message even after earlier ones in the loop were deleted.
                        For i As Integer = 1 To ProcessMessageCount

                            SenderEmailAddress = pop3.DownloadMessageHeader(i).From.Email.Trim
                            Dim MessageRecipient = pop3.DownloadMessageHeader(i).To.AsString.Trim
                            SenderSubject = pop3.DownloadMessageHeader(i).Subject.Trim

                            LogListBox.Items.Add("From: " & SenderEmailAddress)
                            LogListBox.Items.Add("Subject: " & SenderSubject)
                            ' The sender must equal the filter exactly after Trim, while the
                            ' subject only needs to contain the subject filter, and an empty
                            ' filter accepts every value. A message failing either test is deleted
                            ' and counted in MailOutCount without being parsed.
                            If SenderEmailAddress = EmailFilter Or EmailFilter = "" Then
                                If SenderSubject.Contains(SubjectFilter) = True Or SubjectFilter = "" Then

                                    ' currentmessage is typed as Object, so bodyPlainText,
                                    ' HasAttachments and attachments are resolved at run time on
                                    ' the downloaded message.
                                    Dim currentmessage As Object = pop3.DownloadEntireMessage(i)
                                    BodyText = currentmessage.bodyPlainText.ToString

                                    Try
                                        ' FileOpen in Output mode replaces the file's content, so
                                        ' the body file holds only this message's plain text. A
                                        ' failure here is logged and does not stop the attachment
                                        ' step or ReadIncident.
                                        If Not System.IO.File.Exists(MessageFilePath) Then System.IO.File.Create(MessageFilePath).Dispose()
                                        FileOpen(3, MessageFilePath, OpenMode.Output)
                                        PrintLine(3, BodyText)
                                        FileClose(3)
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    End Try
                                    Try
                                        ' save attachments
                                        ' The file is emptied first, so a message without an
                                        ' attachment is not read from the previous message's
                                        ' file. An empty file then fails in PdfReader, and
                                        ' ReadIncident's Catch reports it.
                                        System.IO.File.Create(AttachmentFilePath).Dispose()

                                        ' does message contain any attachments?
                                        If currentmessage.HasAttachments Then
                                            ' Attachments are saved in order to the one attachment
                                            ' path, and the loop stops right after the first one
                                            ' whose file name ends in .pdf in any case. For
                                            ' example, notes.txt followed by report.pdf ends with
                                            ' report.pdf saved last. With no PDF, the last
                                            ' attachment saved is what ReadIncident passes to
                                            ' PdfReader.
                                            For Each currentattachment As Attachment In currentmessage.attachments
                                                '   save the attachment onto the disk drive
                                                currentattachment.Save(AttachmentFilePath, True)
                                                If currentattachment.Filename.ToLower.EndsWith(".pdf") Then Exit For
                                            Next
                                        End If
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                    End Try
                                    ' ReadIncident catches its own errors; the message is
                                    ' deleted below unless its duplicate check or insert failed.
                                    ReadIncident()

                                    ' MailInCount counts every accepted message, stored or not, so
                                    ' a message kept on the server still lowers the remaining
                                    ' figure shown below.
                                    If Not IncidentStoreFailed Then pop3.DeleteMessage(i)
                                    MailInCount += +1
                                    NumberOfProcessedTextBox.Text = MailInCount.ToString
                                    Me.Refresh()
                                Else
                                    ' A subject that fails the filter is deleted from the server
                                    ' straight away, so it is never offered for parsing again.
                                    pop3.DeleteMessage(i)
                                    MailOutCount += +1
                                    LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                    LogListBox.Items.Add("")
                                    UnknowSenderCountTextBox.Text = MailOutCount.ToString
                                    Me.Refresh()
                                End If
                            Else
                                pop3.DeleteMessage(i)
                                MailOutCount += +1
                                LogListBox.Items.Add("Unknown Sender..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = MailOutCount.ToString
                                Me.Refresh()
                            End If

                            ' The remaining figure is the inbox count minus the messages handled
                            ' so far. With 30 in the inbox, 20 accepted and 5 rejected, it shows
                            ' 5. DoEvents then lets the form repaint and handle input between
                            ' messages.
                            InboxCountTextBox.Text = (MailCount - MailOutCount - MailInCount).ToString
                            System.Windows.Forms.Application.DoEvents()
                        Next

                        Try
                            ' Disconnect ends the POP3 session, which is when the server applies
                            ' the deletions marked in the loop. An error here is ignored, and the
                            ' Finally tries again.
                            pop3.Disconnect()
                        Catch

                        End Try

                        ' frmIncidents is refreshed only if its default instance already has a
                        ' window handle, so this never creates or shows that form.
                        If frmIncidents.IsHandleCreated Then
                            frmIncidents.LoadIncidentList()
                        End If
                        LogListBox.Items.Add("")
                        LogListBox.Items.Add("Import Complete")
                        Me.Refresh()
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        MessageBox.Show("Incident import complete", "Data Demon",
                           MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Else
                        LogListBox.Items.Add("Mailbox is empty")
                        Me.Refresh()
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        MessageBox.Show("Mailbox is empty", "Data Demon",
                           MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Else

                    ' The IMAP branch logs to the same file and follows the same filter, save,
                    ' parse and delete steps as the POP3 branch.
                    imap.Log.Enabled = True
                    imap.Log.Filename = PopMailLogFilePath
                    imap.Log.DisableOnException = True
                    imap.Log.Clear()

                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                    imap.Connect(PopHost, PopPort)

                    imap.Login(UserName, Password, AuthenticationMethods.Auto)

                    ' Only the Inbox folder is read, and its message count sets the range of
                    ' sequence numbers used below.
                    imap.SelectFolder("Inbox")

                    MailCount = imap.MessageCount
                    InboxCountTextBox.Text = MailCount.ToString
                    LogListBox.Items.Add("Connection Successful")
                    LogListBox.Items.Add("")
                    Me.Refresh()

                    If MailCount > 0 Then

                        If MailCount <= 25 Then
                            ProcessMessageCount = MailCount
                        End If

                        ' One request fetches the headers for sequence numbers 1 through
                        ' ProcessMessageCount. The returned collection is zero-based, so message
                        ' number i is messages(i - 1).
                        Dim messages As MailMessageCollection = imap.DownloadMessageHeaders("1" & ":" & ProcessMessageCount.ToString, False)

                        For i As Integer = 1 To ProcessMessageCount

                            SenderEmailAddress = messages(i - 1).From.Email.Trim
                            Dim MessageRecipient = messages(i - 1).To.ToString.Trim
                            SenderSubject = messages(i - 1).Subject.Trim

                            LogListBox.Items.Add("From: " & SenderEmailAddress)
                            LogListBox.Items.Add("Subject: " & SenderSubject)
                            If SenderEmailAddress = EmailFilter Or EmailFilter = "" Then
                                If SenderSubject.Contains(SubjectFilter) = True Or SubjectFilter = "" Then

                                    ' The full message is fetched with the same sequence number i
                                    ' as its header, so the body and attachments match the sender
                                    ' and subject checked above.
                                    Dim currentmessage As Object = imap.DownloadEntireMessage(i, False)

                                    BodyText = currentmessage.bodyPlainText.ToString
                                    Try

                                        If Not System.IO.File.Exists(MessageFilePath) Then System.IO.File.Create(MessageFilePath).Dispose()
                                        FileOpen(3, MessageFilePath, OpenMode.Output)
                                        PrintLine(3, BodyText)
                                        FileClose(3)
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    End Try
                                    Try
                                        ' save attachments
                                        System.IO.File.Create(AttachmentFilePath).Dispose()

                                        ' does message contain any attachments?
                                        If currentmessage.HasAttachments Then
                                            For Each currentattachment As Attachment In currentmessage.attachments
                                                '   save the attachment onto the disk drive
                                                currentattachment.Save(AttachmentFilePath, True)
                                                If currentattachment.Filename.ToLower.EndsWith(".pdf") Then Exit For
                                            Next
                                        End If
                                    Catch ex As Exception
                                        LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                    End Try

                                    ReadIncident()

                                    ' As in the POP3 branch, a message whose duplicate check or
                                    ' insert failed stays on the server for a later click. Every
                                    ' other examined message is deleted by the same sequence
                                    ' number.
                                    If Not IncidentStoreFailed Then imap.DeleteMessages(i, False)
                                    MailInCount += +1
                                    NumberOfProcessedTextBox.Text = MailInCount.ToString
                                    Me.Refresh()
                                Else
                                    imap.DeleteMessages(i, False)
                                    MailOutCount += +1
                                    LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                    LogListBox.Items.Add("")
                                    UnknowSenderCountTextBox.Text = MailOutCount.ToString
                                    Me.Refresh()
                                End If
                            Else
                                imap.DeleteMessages(i, False)
                                MailOutCount += +1
                                LogListBox.Items.Add("Unknown Sender..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = MailOutCount.ToString
                                Me.Refresh()
                            End If

                            InboxCountTextBox.Text = (MailCount - MailOutCount - MailInCount).ToString
                            System.Windows.Forms.Application.DoEvents()
                        Next

                        Try
                            ' Close releases the selected Inbox before Disconnect ends the
                            ' session. Errors from either are ignored, and the Finally tries
                            ' again.
                            imap.Close()
                            imap.Disconnect()
                        Catch

                        End Try
                        If frmIncidents.IsHandleCreated Then
                            frmIncidents.LoadIncidentList()
                        End If
                        LogListBox.Items.Add("")
                        LogListBox.Items.Add("Import Complete")
                        Me.Refresh()
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        MessageBox.Show("Incident import complete", "Data Demon",
                           MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Else
                        LogListBox.Items.Add("Mailbox is empty")
                        Me.Refresh()
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        MessageBox.Show("Mailbox is empty", "Data Demon",
                           MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                End If 'IMAP

            End If

        Catch ex As Exception
            ' An error from connecting, logging in or inside the loop stops the whole run. It is
            ' only logged here, with no message box.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                ' The Finally re-enables the button on every path and drops any connection still
                ' open, for instance after an exception in the middle of the loop. Disconnect
                ' errors are ignored.
                If pop3 IsNot Nothing AndAlso pop3.IsConnected Then pop3.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Turns the saved PDF into lines of text in RawIncidentListBox, one item per line across all
    ''' pages in order, then calls ParseIncident. IncidentStoreFailed is reset first, so a failure
    ''' from the previous message does not stop this one from being deleted. A missing file is
    ''' logged without parsing, and a PDF that cannot be opened, such as the emptied attachment
    ''' file, ends in the Catch with a message box.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            If File.Exists(AttachmentFilePath) Then
                Dim reader As New PdfReader(AttachmentFilePath)
                Dim strategy As LocationTextExtractionStrategy

                Dim MyPage As String
                Dim LineCount As Integer = 1

                Dim TextLine As String = ""
                For i As Integer = 1 To reader.NumberOfPages

                    ' Each page gets its own strategy, so its text holds that page only.
                    strategy = New LocationTextExtractionStrategy()
                    MyPage = PdfTextExtractor.GetTextFromPage(reader, i, strategy)
                    LineCount = 1
                    ' Characters are scanned one at a time with 1-based Mid. For example, page
                    ' text A, line feed, B gives the items A and B. Two line feeds in a row add an
                    ' empty item, and the buffer is emptied at the end of each page, so no line
                    ' spans two pages.
                    Do Until LineCount = Len(MyPage) + 1
                        ' A line is added when its line feed is seen, and the text after the last
                        ' line feed of a page when the page ends.
                        If Microsoft.VisualBasic.Mid(MyPage, LineCount, 1) = vbLf Then
                            RawIncidentListBox.Items.Add(TextLine)
                            TextLine = ""
                            LineCount = LineCount + 1
                        Else
                            TextLine = TextLine & Microsoft.VisualBasic.Mid(MyPage, LineCount, 1)
                            LineCount = LineCount + 1
                        End If
                    Loop
                    If TextLine <> "" Then
                        RawIncidentListBox.Items.Add(TextLine)
                        TextLine = ""
                    End If

                Next i
                ' The reader is closed before parsing, so the attachment file is released before
                ' the next message rewrites it.
                reader.Close()
                reader = Nothing
                ParseIncident()
            Else
                LogListBox.Items.Add("Attachment not found")
            End If

        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Reads one incident from RawIncidentListBox by searching for labels and for the
    ''' incident-number pattern, fills the class fields, then runs the lookups, the display, the
    ''' duplicate check and the insert, in that order. Each section has its own Try, so one
    ''' unreadable value is logged and the rest still parse. The method ends early only when there
    ''' is no SUMMARY REPORT line, when that check fails, or when the local incident number section
    ''' fails, and in those cases nothing is stored.
    ''' </summary>
    Private Sub ParseIncident()
        Dim TextLine As String = ""

        Dim Istart As Integer = 0
        Dim Iend As Integer = 0
        Dim LineItems As Integer = RawIncidentListBox.Items.Count
        Dim x As Integer = 1

        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_clear = Nothing
        myIncidentID = String.Empty
        DuplicateIncident = False
        ReportYear = String.Empty
        incident_location = String.Empty
        Municipality = String.Empty
        ' County and Country are fixed for every report. State and ZipCode stay empty here and are
        ' filled later by LookupZipCode.
        County = "WYOMING"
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
            x = 0
            TextLine = ""
            Iend = 0
            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains("SUMMARY REPORT") Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop
            TextLine = RawIncidentListBox.Items(x - 1)
            ' Only a report containing SUMMARY REPORT is imported. Any other attachment is logged
            ' here and no lookup, duplicate check or insert runs for it.
            If Not TextLine.Contains("SUMMARY REPORT") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            LogListBox.Items.Add("ERROR READING INCIDENT REPORT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0

            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains("Reported:") Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop
            ' The clock time is the 8 characters starting two past the first colon, and the date
            ' is the 10 characters starting two before the first slash. A line such as Reported:
            ' 13:45:10 01/02/2024 gives 13:45:10 and 01/02/2024, joined as 01/02/2024 13:45:10 for
            ' Convert.ToDateTime, which reads it with the current culture. A line of 10 characters
            ' or fewer is skipped and leaves the time unset.
            If TextLine.Contains("Reported:") Then
                Iend = TextLine.Length
                If Iend > 10 Then
                    If TextLine.Contains(":") Then
                        Istart = TextLine.IndexOf(":")
                        Dim ADate As String = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart + 3, 8)).Trim
                        If TextLine.Contains("/") Then
                            Istart = TextLine.IndexOf("/")
                            Dim FormatedDate As String = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart - 1, 10)).Trim & " " & ADate
                            incident_create = Convert.ToDateTime(FormatedDate)
                            incident_clear = incident_create
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            LogListBox.Items.Add("ERROR READING DISPATCH TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try

            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0
            ' StationDispatch defaults to the reported time, so a report without a usable
            ' Dispatched line still gives ReadUnitTimes a date. The Dispatched line is then parsed
            ' the same way as the Reported line.
            StationDispatch = incident_create
            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains("Dispatched:") Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop
            If TextLine.Contains("Dispatched:") Then
                Iend = TextLine.Length
                If Iend > 10 Then
                    If TextLine.Contains(":") Then
                        Istart = TextLine.IndexOf(":")
                        Dim ADate As String = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart + 3, 8)).Trim
                        If TextLine.Contains("/") Then
                            Istart = TextLine.IndexOf("/")
                            Dim FormatedDate As String = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart - 1, 10)).Trim & " " & ADate
                            StationDispatch = Convert.ToDateTime(FormatedDate)
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            LogListBox.Items.Add("ERROR READING DISPATCH TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
        Try

            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0
            ' The cleared time defaults to the reported time, so an incident with no usable
            ' Cleared line is stored as closing when it was reported.
            incident_clear = incident_create
            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains("Cleared:") Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop
            If TextLine.Contains("Cleared:") Then
                Iend = TextLine.Length
                If Iend > 10 Then
                    If TextLine.Contains(":") Then
                        Istart = TextLine.IndexOf(":")
                        Dim ADate As String = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart + 3, 8)).Trim
                        If TextLine.Contains("/") Then
                            Istart = TextLine.IndexOf("/")
                            Dim FormatedDate As String = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart - 1, 10)).Trim & " " & ADate
                            incident_clear = Convert.ToDateTime(FormatedDate)
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            LogListBox.Items.Add("ERROR READING CLEARED TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Read incident description and local incident number
        Try

            ' The local incident number is found by the two-digit year of the reported time plus
            ' -00, so a 2024 report searches for 24-00. If the Reported line did not parse,
            ' incident_create is the unset Date and the search text uses 01 as its year.
            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0
            'Local Incident Number in Station Dispatch Raw Text
            Dim search As String = incident_create.ToString("yy") & "-00"

            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains(search) Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop

            ' The matching line is Items(x - 1), found by the same loop as the SUMMARY REPORT
            ' search.
            TextLine = RawIncidentListBox.Items(x - 1)

            Iend = TextLine.Length

            If Iend > 10 Then

                ' The first 10 characters are the local number. For example, 24-0001234 loses its
                ' -0 to give the internal number 24001234, which InsertNewIncident stores as
                ' incident_internal_id.
                LocalIncidentNumber = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, 10)).Trim
                Incident_Number = LocalIncidentNumber.Replace("-0", "")

                ' Extract all of incident description
                Try
                    If TextLine.Contains(" ") Then
                        Istart = TextLine.IndexOf(" ")
                        ' The description is up to 50 characters after the first space, minus its
                        ' last 3 characters, so 24-0001234 STRUCTURE FIRE WAR gives STRUCTURE
                        ' FIRE. A remainder shorter than 3 characters makes Mid throw, which the
                        ' inner Catch logs while the incident number is kept.
                        Description = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart + 2, 50)).Trim
                        Description = Trim(Microsoft.VisualBasic.Mid(Description, 1, Description.Length - 3)).Trim
                    End If

                Catch ex As Exception
                    LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                End Try

            End If

        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        ' Read incident site name
        Try

            ' The same search runs again, and Site1 is taken from Items(x + 1). Since x already
            ' points one past the match, a number line at k gives the site from line k + 2, while
            ' the address read in the next section comes from line k + 1.
            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0


            'Local Incident Number in Station Dispatch Raw Text
            Dim search As String = incident_create.ToString("yy") & "-00"

            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains(search) Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop

            Site1 = RawIncidentListBox.Items(x + 1)

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING SITE NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            ' reset position in case of error
            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0


            'Local Incident Number in Station Dispatch Raw Text
            Dim search As String = incident_create.ToString("yy") & "-00"

            TextLine = RawIncidentListBox.Items(x)
            Do Until TextLine.Contains(search) Or x >= LineItems - 1
                TextLine = RawIncidentListBox.Items(x)
                x += 1
            Loop
            'ADDRESS
            TextLine = RawIncidentListBox.Items(x)
            ' TextLine now holds the line right after the number line, which is read as the
            ' address followed by a town code.
            Iend = TextLine.Length

            If Iend > 10 Then
                ' The last word is the town code. In 123 MAIN ST WAR, LastIndexOf gives 11, Mid
                ' from 13 takes WAR, and TextLine is cut to its first 11 characters, 123 MAIN ST.
                ' Only the first 3 characters of that last word are kept.
                Istart = TextLine.LastIndexOf(" ")
                Municipality = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart + 2, 3)).Trim
                TextLine = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, Istart)).Trim
                ' The code is expanded by a chain of substring replacements, and no expanded name
                ' contains a code tested after it, so a code is replaced once. A code not in the
                ' list stays as its three letters, and LookupZipCode then searches the city table
                ' with that text.
                Municipality = Municipality.Replace("ARC", "ARCADE")
                Municipality = Municipality.Replace("ATT", "ATICA")
                Municipality = Municipality.Replace("BEN", "BENNINGTON")
                Municipality = Municipality.Replace("CAS", "CASTILE")
                Municipality = Municipality.Replace("COV", "COVINGTON")
                Municipality = Municipality.Replace("EAG", "EAGLE")
                Municipality = Municipality.Replace("FRE", "FREEDOM")
                Municipality = Municipality.Replace("GAI", "GAINESVILLE")
                Municipality = Municipality.Replace("GEN", "GENESSE FALLS")
                Municipality = Municipality.Replace("JAV", "JAVA")
                Municipality = Municipality.Replace("MID", "MIDDLEBURY")
                Municipality = Municipality.Replace("ORA", "ORANGEVILLE")
                Municipality = Municipality.Replace("PER", "PERRY")
                Municipality = Municipality.Replace("PIK", "PIKE")
                Municipality = Municipality.Replace("SHE", "SHELDON")
                Municipality = Municipality.Replace("SSV", "SILVER SPRINGS")
                Municipality = Municipality.Replace("STR", "STRYKERSVILLE")
                Municipality = Municipality.Replace("WAR", "WARSAW")
                Municipality = Municipality.Replace("WET", "WETHERSFIELD")
                Municipality = Municipality.Replace("WYO", "WYOMING")
            End If

            ' An "@" marks an intersection. The text before "@" is the street, and up to 25
            ' characters after it form the cross street. "MAIN ST @ ELM ST" gives "MAIN ST" and
            ' "ELM ST".
            If TextLine.Contains("@") Then
                Istart = TextLine.IndexOf("@")
                StreetName = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, Istart)).Trim
                CrossStreet = Trim(Microsoft.VisualBasic.Mid(TextLine, Istart + 2, 25)).Trim
                StreetNumber = ""
                incident_location = "INTERSECTION"
            Else
                incident_location = "ADDRESS"
                CrossStreet = ""
                ' Otherwise the first word is the house number, so "123 MAIN ST" gives "123" and
                ' "MAIN ST". A line with no space makes IndexOf return -1, and the whole line is
                ' the street name. A first word that is not numeric leaves StreetNumber empty.
                Istart = TextLine.IndexOf(" ")
                StreetNumber = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, Math.Max(Istart, 0))).Trim
                StreetName = Trim(Microsoft.VisualBasic.Mid(TextLine, Math.Max(Istart, 0) + 1, 50)).Trim
                ' A first word that contains a digit among other characters, such as 12A in 12A
                ' MAIN ST, is dropped from the name and the number stays empty. A first word with
                ' no digit, as in RT 20, keeps the whole line as the street name.
                If Not IsNumeric(StreetNumber) Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, 50)).Trim
                    StreetNumber = ""
                End If
            End If
            ' These are leading direction prefixes. The first two characters must be the letter
            ' plus a space, so a name such as "NORTH RD" is not cut.
            If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("N ") Then
                StreetPrefix = "N"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
            End If

            If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("S ") Then
                StreetPrefix = "S"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
            End If

            If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("E ") Then
                StreetPrefix = "E"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
            End If

            If Microsoft.VisualBasic.Mid(StreetName, 1, 2).Contains("W ") Then
                StreetPrefix = "W"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 3).Trim
            End If

            ' Each prefix test runs on the result of the tests before it. NE MAIN passes the
            ' single-letter tests because its first two characters are N and E, and this test then
            ' cuts it to MAIN with prefix NE.
            If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("NE ") Then
                StreetPrefix = "NE"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
            End If

            If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("NW ") Then
                StreetPrefix = "NW"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
            End If

            If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("SE ") Then
                StreetPrefix = "SE"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
            End If

            If Microsoft.VisualBasic.Mid(StreetName, 1, 3).Contains("SW ") Then
                StreetPrefix = "SW"
                StreetName = Microsoft.VisualBasic.Mid(StreetName, 4).Trim
            End If

            ' RT 278
            Iend = StreetName.Length
            ' Trailing direction suffixes are tested against the end of the name, a space first,
            ' using the length measured before any suffix was removed. "MAIN ST NE" (length 10)
            ' has " NE" at position 8, and Mid(1, 7) leaves "MAIN ST". A single-letter suffix drops
            ' the letter and its space, so "MAIN ST N" becomes "MAIN ST".
            If Iend >= 4 Then
                If Microsoft.VisualBasic.Mid(StreetName, Iend - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 3).Trim
                End If

                If Microsoft.VisualBasic.Mid(StreetName, Iend - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 3).Trim
                End If

                If Microsoft.VisualBasic.Mid(StreetName, Iend - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 3).Trim
                End If

                If Microsoft.VisualBasic.Mid(StreetName, Iend - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 3).Trim
                End If

                ' After a two-letter suffix is removed, the name is shorter than Iend - 1, so Mid
                ' returns empty and none of the single-letter tests can also match.
                If Microsoft.VisualBasic.Mid(StreetName, Iend - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 2).Trim
                End If

                If Microsoft.VisualBasic.Mid(StreetName, Iend - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 2).Trim
                End If

                If Microsoft.VisualBasic.Mid(StreetName, Iend - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 2).Trim
                End If

                If Microsoft.VisualBasic.Mid(StreetName, Iend - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 2).Trim
                End If

                ' Iend is measured again after any suffix is gone. The type is a last word of 2, 3
                ' or 4 characters, found by where the last space sits: MAIN ST gives ST and MAIN,
                ' ELM AVE gives AVE and ELM, and OAK BLVD gives BLVD and OAK. A longer last word
                ' stays in the name with no type.
                Iend = StreetName.Length
                If Iend >= 4 Then
                    'Street Type in STREETNAME
                    If Microsoft.VisualBasic.Mid(StreetName, Iend - 2, 1).Contains(" ") Then
                        StreetType = Microsoft.VisualBasic.Mid(StreetName, Iend - 1, 2).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 3).Trim
                    ElseIf Microsoft.VisualBasic.Mid(StreetName, Iend - 3, 1).Contains(" ") Then
                        StreetType = Microsoft.VisualBasic.Mid(StreetName, Iend - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 4).Trim
                    ElseIf Iend >= 5 AndAlso Microsoft.VisualBasic.Mid(StreetName, Iend - 4, 1).Contains(" ") Then
                        StreetType = Microsoft.VisualBasic.Mid(StreetName, Iend - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Microsoft.VisualBasic.Mid(StreetName, 1, Iend - 5).Trim
                    End If
                End If

                ' A numeric type means the last word was a number, as in RT 278, whose name was
                ' left whole above. The type is cleared so that LookupStreetType skips it.
                If IsNumeric(StreetType) Then StreetType = ""

            End If


        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try


        ' Read Incident close report
        Try
            ' Every raw line, trimmed, is joined with a line break into IncidentCloseReport, which
            ' is stored as the full report text of the incident.
            x = 0
            TextLine = ""
            Iend = 0
            Istart = 0

            TextLine = RawIncidentListBox.Items(x)
            Do Until x >= LineItems
                TextLine = RawIncidentListBox.Items(x)
                IncidentCloseReport += Trim(TextLine) & vbNewLine
                x += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order matters. The lookups fill State, ZipCode, Municipality and StreetType before
        ' they are shown and stored, CheckForDuplicates sets the flag that InsertNewIncident
        ' tests, and the insert then reaches the location and unit inserts through GetIncidentID.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub
    ''' <summary>
    ''' Builds the next internal number for ReportYear. The default is the year followed by 00001,
    ''' so 24 gives 2400001. When the customer already has ids starting with that year, the highest
    ''' one is incremented, so 24000017 becomes 24000018. The query runs once for the IsNumeric test
    ''' and again for the value, and any failure is logged and leaves the default.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            Incident_Number = ReportYear & "00001"

            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim FieldName As String

            cnLocal.Open()
            FieldName = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim LastNumberCmd As New MySqlCommand(FieldName, cnLocal)
            LastNumberCmd.Parameters.Add("@ReportYear", MySqlDbType.VarChar).Value = ReportYear
            LastNumberCmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID

            If IsNumeric(LastNumberCmd.ExecuteScalar()) Then
                Dim LastIncidentNumber As Integer = CInt(LastNumberCmd.ExecuteScalar())
                LastIncidentNumber += 1
                Incident_Number = LastIncidentNumber.ToString
            End If

            cnLocal.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' With a 5-character ZipCode, the customer's City_ZipCodeList row for that code supplies State
    ''' and an upper-case Municipality, and the last row wins if several match. Otherwise, or when
    ''' no row matches, LookupZipCode works the other way from the town name. When called from
    ''' ParseIncident, ZipCode has just been cleared, so the town-name path runs. Errors raised in
    ''' this method itself are discarded without a log entry.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                'Check database
                Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
                cnLocal.Open()
                Dim strsql As String
                strsql = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"

                Dim SearchDB As New MySqlCommand(strsql, cnLocal)
                SearchDB.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                SearchDB.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
                Dim drLocal As MySqlDataReader
                drLocal = SearchDB.ExecuteReader(CommandBehavior.CloseConnection)
                If drLocal.HasRows Then
                    While drLocal.Read()
                        State = drLocal("State").ToString
                        Municipality = drLocal("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If

                drLocal.Close()
                cnLocal.Close()
                SearchDB.Dispose()
                cnLocal.Dispose()
            Else
                LookupZipCode()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Matches the town name without regard to case by lowering both sides, then copies State and
    ''' ZipCode from the last matching row for this customer. A name shorter than 2 characters, or
    ''' no matching row, leaves both fields as they were, which is empty after ParseIncident.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                'Check database
                Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
                cnLocal.Open()
                Dim strsql As String
                strsql = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"

                Dim SearchDB As New MySqlCommand(strsql, cnLocal)
                SearchDB.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                SearchDB.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality.ToLower
                Dim drLocal As MySqlDataReader
                drLocal = SearchDB.ExecuteReader(CommandBehavior.CloseConnection)
                If drLocal.HasRows Then
                    While drLocal.Read()
                        State = drLocal("State").ToString
                        ZipCode = drLocal("ZipCode").ToString
                    End While
                End If

                drLocal.Close()
                cnLocal.Close()
                SearchDB.Dispose()
                cnLocal.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Replaces an abbreviation or full street type with the table's long form, comparing
    ''' upper-cased values against both columns, and the table is not filtered by customer. A type
    ''' with no matching row is cleared, and because ParseIncident already cut it from StreetName,
    ''' it is dropped from the parsed address. A type shorter than 2 characters is left as it is. A
    ''' failure shows a modal box that pauses the mail loop until it is dismissed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then

                Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
                cnLocal.Open()

                Dim strsql As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @ShortStreetType OR UCASE(StreetTypeList.LongStreetType) = @LongStreetType"


                Dim SearchDB As New MySqlCommand(strsql, cnLocal)
                SearchDB.Parameters.Add("@ShortStreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                SearchDB.Parameters.Add("@LongStreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                Dim drLocal As MySqlDataReader
                drLocal = SearchDB.ExecuteReader(CommandBehavior.CloseConnection)
                If drLocal.HasRows Then
                    While drLocal.Read()
                        StreetType = drLocal("LongStreetType").ToString
                    End While

                Else
                    StreetType = "" 'Move invalid streettypes to street name


                End If

                drLocal.Close()
                cnLocal.Close()
                SearchDB.Dispose()
                cnLocal.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' An incident counts as a duplicate when this customer already has a row with the same
    ''' LocalIncidentNumber. If the check cannot run, both flags are set, so nothing is inserted and
    ''' the mail loop keeps the message for a later click. The error box is modal and pauses the
    ''' loop until dismissed.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
            cnLocal.Open()
            Dim strsql As String
            strsql = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"

            Dim SearchDB As New MySqlCommand(strsql, cnLocal)
            SearchDB.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            SearchDB.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            Dim drLocal As MySqlDataReader
            drLocal = SearchDB.ExecuteReader(CommandBehavior.CloseConnection)
            If drLocal.HasRows Then
                DuplicateIncident = True

            Else
                DuplicateIncident = False
            End If
            cnLocal.Close()
            SearchDB.Dispose()
            cnLocal.Dispose()

        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the parsed and looked-up fields in IncidentListBox after the lookups and before any
    ''' insert, so a duplicate still appears here. Dates use their default string form, so an unset
    ''' one shows the minimum Date value, and any error is ignored.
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
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Writes the base incident row unless it is a duplicate, with ImportedFromDispatch set.
    ''' GpsPoint is only ever cleared in this class, so the point goes in empty. GetIncidentID runs
    ''' only after the insert succeeds, so a failed insert stores no location or unit rows and sets
    ''' IncidentStoreFailed. Errors inside GetIncidentID and the methods it calls are caught there
    ''' and do not set the flag.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)

            Dim strsql As String
            strsql = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim cmdDBLocal As New MySqlCommand(strsql, cnLocal)

            cmdDBLocal.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmdDBLocal.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmdDBLocal.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmdDBLocal.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            cmdDBLocal.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
            cmdDBLocal.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            cmdDBLocal.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            cmdDBLocal.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            cmdDBLocal.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            ' The connection opens only after every parameter is bound, and the inner Finally
            ' closes it whether or not the statement succeeds.
            cnLocal.Open()
            Try
                cmdDBLocal.ExecuteNonQuery()
            Finally
                cnLocal.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            GetIncidentID()
        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Finds the database IncidentID of the row just inserted, by customer and local number, taking
    ''' the last row read. It then adds the location row and the unit rows, which both key on that
    ''' id. If no row comes back, myIncidentID stays empty and the child inserts still run with it.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
            cnLocal.Open()
            Dim strsql As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim SearchDB As New MySqlCommand(strsql, cnLocal)
            SearchDB.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            SearchDB.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            Dim drLocal As MySqlDataReader
            drLocal = SearchDB.ExecuteReader(CommandBehavior.CloseConnection)
            If drLocal.HasRows Then
                While drLocal.Read()
                    myIncidentID = drLocal("IncidentID").ToString
                End While
            End If
            drLocal.Close()
            cnLocal.Close()
            SearchDB.Dispose()
            cnLocal.Dispose()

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
            ' An empty street number, as every intersection has, is replaced by Nothing before it
            ' is bound.
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)

            Dim strsql As String
            ' Parameter names do not all match their columns. @UnitType carries UnitPrefix, @place
            ' carries PlaceType, and @Location carries incident_location, either ADDRESS or
            ' INTERSECTION, into nl_additional_info. PlaceType, StructureName, Subsite1,
            ' UnitPrefix, UnitValue, DirOfTravel and DistanceMarker are only ever cleared in this
            ' class, so they go in empty.
            strsql = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim cmdDBLocal As New MySqlCommand(strsql, cnLocal)

            cmdDBLocal.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmdDBLocal.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmdDBLocal.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            cmdDBLocal.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            cmdDBLocal.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            cmdDBLocal.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            cmdDBLocal.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            cmdDBLocal.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            cmdDBLocal.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            cmdDBLocal.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            cmdDBLocal.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            cmdDBLocal.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            cmdDBLocal.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            cmdDBLocal.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            cmdDBLocal.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            cmdDBLocal.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            cmdDBLocal.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            cmdDBLocal.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            cmdDBLocal.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            cmdDBLocal.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            cmdDBLocal.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            cmdDBLocal.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            cnLocal.Open()
            Try
                cmdDBLocal.ExecuteNonQuery()
            Finally
                cnLocal.Close()
            End Try
        Catch ex As Exception
            ' A failed location insert is only logged. GetIncidentID still goes on to read and
            ' insert the unit times for the same incident.
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' For each name in ApparatusTextBox, searches every raw line for that unit's Dispatched,
    ''' Enroute and On Scene entries, and inserts a response row when at least one is found. The
    ''' apparatus list comes from the form rather than the PDF, so a listed unit that is absent from
    ''' the report gets no row.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Dim TextLine As String = ""
        Dim LineItems As Integer = RawIncidentListBox.Items.Count
        Dim x As Integer = 1
        Dim search As String = ""

        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ' Response and transport modes are fixed at EMERGENT for every unit row written by this
        ' import.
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

            x = 0
            TextLine = ""
            search = ""

            TextLine = RawIncidentListBox.Items(x)

            ' The text is split on commas, and entries that are blank after trimming are dropped.
            ' For example, E1, ,L2 gives E1 and L2, and each name is trimmed again in the loop.
            Dim IncidentApparatusList() As String = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            For Each UnitName As String In IncidentApparatusList
                UnitName = UnitName.Trim
                UnitID = UnitName

                search = ""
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

                x = 0
                ' Every unit time takes the station dispatch date in MM/dd/yyyy form, and only the
                ' clock part comes from the report line.
                search = StationDispatch.ToString("MM/dd/yyyy")
                Do Until x >= LineItems
                    TextLine = RawIncidentListBox.Items(x)
                    ' Hyphens become spaces before matching, so 14:02:33 UNT E-1 Dispatched
                    ' becomes 14:02:33 UNT E 1 Dispatched. A line must pass LineHasUnit for this
                    ' unit and contain UNT and the status word, and its first 8 characters give
                    ' the time. The first matching line wins, and a line whose time fails to
                    ' convert is skipped while the search goes on.
                    TextLine = TextLine.Replace("-", " ")
                    Try
                        If LineHasUnit(TextLine, UnitName) And TextLine.Contains("UNT") And TextLine.Contains("Dispatched") Then
                            Dim UnitTime As String = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, 8)).Trim
                            Dim FormatedDate As String = search & " " & UnitTime
                            UnitDispatch = Convert.ToDateTime(FormatedDate)
                            Exit Do
                        End If
                    Catch
                        ' ignore error
                    End Try
                    x += 1
                Loop

                x = 0
                UnitEnroute = Nothing
                Do Until x >= LineItems
                    TextLine = RawIncidentListBox.Items(x)
                    TextLine = TextLine.Replace("-", " ")
                    Try
                        If LineHasUnit(TextLine, UnitName) And TextLine.Contains("UNT") And TextLine.Contains("Enroute") Then
                            Dim UnitTime As String = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, 8)).Trim
                            Dim FormatedDate As String = search & " " & UnitTime

                            UnitEnroute = Convert.ToDateTime(FormatedDate)
                            Exit Do
                        End If
                    Catch
                        ' ignore error
                    End Try
                    x += 1
                Loop

                x = 0
                UnitOnscene = Nothing
                Do Until x >= LineItems
                    TextLine = RawIncidentListBox.Items(x)
                    TextLine = TextLine.Replace("-", " ")
                    Try
                        If LineHasUnit(TextLine, UnitName) And TextLine.Contains("UNT") And TextLine.Contains("On Scene") Then
                            Dim UnitTime As String = Trim(Microsoft.VisualBasic.Mid(TextLine, 1, 8)).Trim
                            Dim FormatedDate As String = search & " " & UnitTime
                            UnitOnscene = Convert.ToDateTime(FormatedDate)
                            Exit Do
                        End If
                    Catch
                        ' ignore error
                    End Try
                    x += 1
                Loop
                ' use incident close time as unit clear time
                UnitClear = incident_clear
                ' Only insert the unit if a response time data exist
                If UnitDispatch <> Nothing Or UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then
                    ' A unit with none of the three times found writes no row, because the clear
                    ' time copied from the incident does not count on its own.
                    InsertUnitResponceTimes()
                End If
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Adds one NERIS_mod_unit_response row from the unit fields. Each Date still equal to Nothing,
    ''' the value of an unset Date, is bound as nullDate instead. The staging, canceled and hospital
    ''' times, UnitNerisID and hospital_destination are only ever cleared in this class, so the
    ''' times always take the nullDate branch.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            Dim nullDate As Object = Nothing
            Dim cnLocal As New MySqlConnection(MysqlDatabaseConnectionString)
            If cnLocal.State = ConnectionState.Open Then cnLocal.Close()
            Dim strsql As String
            strsql = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim cmdDBLocal As New MySqlCommand(strsql, cnLocal)

            cmdDBLocal.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmdDBLocal.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmdDBLocal.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmdDBLocal.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmdDBLocal.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmdDBLocal.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmdDBLocal.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination
            If UnitDispatch = Nothing Then
                cmdDBLocal.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If
            If UnitEnroute = Nothing Then
                cmdDBLocal.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If
            If UnitOnscene = Nothing Then
                cmdDBLocal.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If
            If UnitClear = Nothing Then
                cmdDBLocal.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If
            If UnitStaging = Nothing Then
                cmdDBLocal.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If
            If UnitCanceled = Nothing Then
                cmdDBLocal.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If
            If at_patient = Nothing Then
                cmdDBLocal.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                cmdDBLocal.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                cmdDBLocal.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                cmdDBLocal.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                cmdDBLocal.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                cmdDBLocal.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = nullDate
            Else
                cmdDBLocal.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            ' Turnout is enroute minus dispatch, as a TimeSpan bound to a Time parameter. Dispatch
            ' at 14:02:33 and enroute at 14:04:03 give 00:01:30.
            Dim Differnce As Object
            Try
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    Differnce = UnitEnroute.Subtract(UnitDispatch)
                Else
                    ' When a time is missing, NULL is stored, as for the date columns.
                    Differnce = Nothing
                End If
            Catch
                Differnce = Nothing
                ' ignore error
            End Try
            cmdDBLocal.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = Differnce

            ' Travel time is on scene minus enroute, so enroute at 14:04:03 and on scene at
            ' 14:09:33 give 00:05:30. It is left as Nothing when either time is missing.
            Dim ArrivedDifferent As Object
            Try
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedDifferent = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedDifferent = Nothing
                End If
            Catch
                ArrivedDifferent = Nothing
                ' ignore error
            End Try
            cmdDBLocal.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedDifferent

            ' The inner Finally closes the connection after the insert. A failure is logged in
            ' IncidentListBox, and ReadUnitTimes still goes on to the next unit.
            cnLocal.Open()
            Try
                cmdDBLocal.ExecuteNonQuery()
            Finally
                cnLocal.Close()
            End Try
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Commits pending edits in the bound FireStation controls and writes all DataDemonDataSet
    ''' changes through TableAdapterManager. A beep confirms success, and an error shows a Save
    ''' Error box.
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
    ''' Applies the same Admin toggle as the load handler, switching between the mail button and the
    ''' manual parse button.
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
    ''' Manual mode parses the PDF already saved at AttachmentFilePath, with no mail connection,
    ''' after clearing the three list boxes. It runs the full parse and insert chain, so the same
    ''' report is checked for duplicates before it is stored again.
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
            ' ignore errors
        End Try
    End Sub

    ''' <summary>
    ''' This handler runs on FormClosing despite its name. It refreshes frmNERIS_Incidents, not the
    ''' frmIncidents list that the import refreshes, and only if that form's window already exists.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        ' refresh the incident list on closing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then

                frmNERIS_Incidents.LoadIncidentList()

            End If
        Catch
            ' ignore closing errors
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form after it closes. The field initializers that copy frmLogin's values run
    ''' again only in a new instance.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

End Class
