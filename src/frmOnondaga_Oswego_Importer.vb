Imports MailBee.ImapMail
Imports System.IO
Imports MySql.Data.MySqlClient
Imports MailBee
''' <summary>
''' Pulls incident e-mails from a POP3 mailbox, routes each one by sender or subject to one of two
''' parsers, and writes one row per incident into the Incidents table. Parsing state lives in the
''' form-level fields below. Each Parse method resets them, fills them from the lines held in
''' RawIncidentListBox, and hands them to the lookup, display, duplicate-check and insert steps,
''' which all read the same fields. Settings such as host, filters, apparatus lists and offsets are
''' read straight from the form's controls.
''' </summary>
Public Class frmOnondaga_Oswego_Importer
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' These values are copied from frmLogin when this form instance is constructed, so a later
    ''' change on the login form is not seen until a new instance is created. GlobalCustomerID
    ''' scopes every query and insert below to one customer.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Scratch files in the Data folder under the start-up path. Each accepted message overwrites
    ''' them, the Read methods parse whatever they hold, and the manual parse buttons reparse them
    ''' as they stand on disk.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' Kept as a String but given numeric values: the parsers build a number, add the offset, and
    ''' let Visual Basic turn the sum back into text for the IncidentNFIRS column and the duplicate
    ''' check.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' Only the date part is used: each parser round-trips through ToShortDateString, so the time
    ''' of day is midnight, and the matching Time string carries the clock time as text such as
    ''' 14:32. Assigning Nothing gives the default DateTime, meaning no date was found.
    ''' </summary>
    Friend DispatchDate As DateTime
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As DateTime
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As DateTime
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As DateTime
    Friend CloseTime As String = String.Empty
    Friend Municipality As String
    Friend State As String
    Friend ZipCode As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    ''' <summary>
    ''' Receives the whole message, each line trimmed and joined with CR LF, and is stored in the
    ''' RipAndRun column.
    ''' </summary>
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' Set to "1" when the address was split into a number and a street, and to "2" when it was
    ''' read as an intersection of two streets. Both parsers start from "1".
    ''' </summary>
    Friend Direction As String = String.Empty
    ''' <summary>
    ''' Also read from frmLogin at construction time, and stored as MyFDIDNumber with every insert.
    ''' </summary>
    Friend FDID As String = frmLogin.DepartmentFDID
    Friend BusinessName As String = String.Empty
    ''' <summary>
    ''' DuplicateIncident is written by CheckForDuplicates and read by UpdateDatabase.
    ''' IncidentStoreFailed is cleared by each Read method and set only by a database error in
    ''' CheckForDuplicates or UpdateDatabase. GetMailButton_Click deletes a message only while it is
    ''' False, so a parse that exits early or a skipped duplicate leaves it False and the message is
    ''' removed.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    Friend IncidentStoreFailed As Boolean = False

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' The library key is set once here, ahead of any Pop3 object being created in
            ' GetMailButton_Click.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            ' Fills the FireStation table only with rows for the logged-in customer. PicSave_Click
            ' later writes edits of this table back through TableAdapterManager.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, GlobalCustomerID)
            ' Typing exactly "Admin" (case-sensitive) in the subject filter switches the form into
            ' manual mode. Mail retrieval is hidden, and the two parse buttons appear; they
            ' reparse the scratch files without touching the mailbox.
            If SubjectLineFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
                ParseIncidentButton2.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
                ParseIncidentButton2.Visible = False
            End If
            ' Runs last so that GetMailButton stays disabled whenever the database cannot be
            ' opened.
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens and closes one connection only to prove that the connection string works. The button
    ''' is disabled first and re-enabled only after Open succeeds, so a failure leaves mail
    ''' retrieval disabled.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim DatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            DatabaseConnection.Close()
            DatabaseConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Handles one mail run: connect, walk up to 25 messages from the top of the inbox, parse the
    ''' accepted ones, and mark the rest for deletion. Message numbers are 1-based. Under POP3,
    ''' deletions take effect only when the session ends, so index i keeps pointing at the same
    ''' message after DeleteMessage inside this loop. Messages beyond the 25th wait for the next
    ''' click.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim Pop As MailBee.Pop3Mail.Pop3 = Nothing
        Try
            ' Checked before anything on the form is reset, so an offline exit leaves the previous
            ' run's log and counters visible.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Text is assigned the Integer 0, which Visual Basic converts to "0".
            ' ParseIncidentOswego later adds 1 to UnknowSenderCountTextBox.Text numerically, so
            ' that box must hold a number.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            Pop = New MailBee.Pop3Mail.Pop3

            Dim NumberOfEmails As Int32 = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim Username As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectLineFilterTextBox.Text
            Dim AcceptFrom3 As String = AcceptEmailFromTextBox3.Text
            Dim SubjectFilter3 As String = SubjectFilterTextBox3.Text
            Dim PopPort As Int32 = popPortNumber.Value
            Dim SenderEmail As String = String.Empty
            Dim SenderSubject As String = String.Empty
            Dim NewMessageNumber As Integer = 0
            Dim DeletedMessageNumber As Integer = 0
            Dim DownLoadCount As Integer = 25
            ' POP3 session logging for this run goes to POP_log.txt in the Data folder.
            Dim LogFile As String = ApplicationPath & "\Data\POP_log.txt"
            Pop.Log.Enabled = True
            Pop.Log.Filename = LogFile
            Pop.Log.DisableOnException = True
            Pop.Log.Clear()
            Cursor = Cursors.WaitCursor
            Pop.Connect(PopHost, PopPort, False)
            Pop.Login(Username, Password, AuthenticationMethods.Auto)
            ' InboxMessageCount is the total at login. It drives both the 25-message cap and the
            ' remaining-count display.
            NumberOfEmails = Pop.InboxMessageCount
            InboxCountTextBox.Text = NumberOfEmails.ToString
            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Me.Refresh()


            If NumberOfEmails > 0 Then
                ' DownLoadCount stays 25 for larger inboxes, so at most 25 messages are handled
                ' per click. Example: 40 waiting gives 25 this run, while 7 waiting gives 7.
                If NumberOfEmails <= 25 Then DownLoadCount = NumberOfEmails
                For i As Integer = 1 To DownLoadCount '<--------------------------BEGIN LOOP

                    ' Each of these three calls downloads the header of message i again; sender,
                    ' recipients and subject all come from that same message.
                    SenderEmail = Pop.DownloadMessageHeader(i).From.Email.Trim
                    Dim SenderTo As String = Pop.DownloadMessageHeader(i).To.AsString.Trim
                    SenderSubject = Pop.DownloadMessageHeader(i).Subject.Trim
                    LogListBox.Items.Add("From: " & SenderEmail)
                    LogListBox.Items.Add("Subject: " & SenderSubject)

                    ' First route: the sender matches AcceptFrom ignoring case, or the subject
                    ' contains a non-empty SubjectFilter. It is tested before the second route, so
                    ' a message meeting both conditions goes here, and its body is parsed as the
                    ' incident text. The non-empty guard matters because Contains("") is always
                    ' True, so an empty filter would otherwise accept every subject.
                    If SenderEmail.ToLower = AcceptFrom.ToLower Or (SubjectFilter <> "" AndAlso SenderSubject.Contains(SubjectFilter)) Then 'OSWEGO COUNTY
                        Dim OswegoMsg = Pop.DownloadEntireMessage(i)
                        ' An HTML-only message gets plain text generated from its HTML, so the
                        ' line parser always has text to read.
                        If String.IsNullOrEmpty(OswegoMsg.bodyPlainText) Then OswegoMsg.MakePlainBodyFromHtmlBody()
                        Dim OnondagaCounty As String = OswegoMsg.bodyPlainText.ToString
                        Try ' WRITE EMAIL BODY TO FILE
                            If Not System.IO.File.Exists(MessageFilePath) Then
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If
                            ' File number 3 in OpenMode.Output truncates the scratch file, so it
                            ' holds only this message's body. PrintLine writes that body followed
                            ' by a line break.
                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, OnondagaCounty)
                            FileClose(3)
                        Catch exD As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & ControlChars.Cr & exD.Message)
                            ' A body that cannot be saved skips the rest of this iteration. The
                            ' message is neither parsed nor deleted, the counters and the
                            ' remaining-inbox box are not updated, and it is seen again on the
                            ' next run.
                            Continue For
                        End Try ' WRITE EMAIL BODY TO FILE
                        ReadIncidentOswego()
                        ' Deletion depends only on IncidentStoreFailed. A message is removed after
                        ' a successful insert, after a skipped duplicate, or after a parse that
                        ' stopped early without touching the database; only a database error keeps
                        ' it for a later run. NewMessageNumber counts it as processed either way.
                        If Not IncidentStoreFailed Then Pop.DeleteMessage(i)
                        NewMessageNumber += 1
                        NumberOfProcessedTextBox.Text = NewMessageNumber.ToString
                        Me.Refresh()
                    ElseIf SenderEmail = AcceptFrom3 Then 'ONONDAGA COUNTY
                        If SenderSubject.Contains(SubjectFilter3) Or SubjectFilter3 = "" Then
                            Dim Msg = Pop.DownloadEntireMessage(i)
                            ' The body is saved to the message file, but the incident on this
                            ' route is parsed from the attachment file written next. Unlike the
                            ' first route, a failed body write does not skip the message.
                            Dim OswegoCounty As String = Msg.bodyPlainText.ToString
                            Try ' WRITE EMAIL BODY TO FILE
                                If Not System.IO.File.Exists(MessageFilePath) Then
                                    System.IO.File.Create(MessageFilePath).Dispose()
                                End If
                                FileOpen(3, MessageFilePath, OpenMode.Output)
                                PrintLine(3, OswegoCounty)
                                FileClose(3)
                            Catch exD As Exception
                                LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & ControlChars.Cr & exD.Message)
                            End Try ' WRITE EMAIL BODY TO FILE
                            Try ' WRITE EMAIL ATTACHMENT TO FILE
                                ' The attachment file is recreated empty for every message. A
                                ' message with no attachments, or whose attachments fail to save,
                                ' is parsed from an empty file: the parser logs a
                                ' local-incident-number read error and stores nothing,
                                ' IncidentStoreFailed stays False, and the message is deleted.
                                ' Each attachment is saved to the same path with overwrite set, so
                                ' the file ends up holding the last one saved.
                                System.IO.File.Create(AttachmentFilePath).Dispose()
                                If Msg.HasAttachments Then
                                    For Each attachment As MailBee.Mime.Attachment In Msg.attachments
                                        attachment.Save(AttachmentFilePath, True)
                                    Next
                                End If
                            Catch exd As Exception
                                LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & ControlChars.Cr & exd.Message)
                            End Try ' WRITE EMAIL ATTACHMENT TO FILE
                            ReadIncidentAttachmentOnondaga()
                            If Not IncidentStoreFailed Then Pop.DeleteMessage(i)
                            NewMessageNumber += 1
                            NumberOfProcessedTextBox.Text = NewMessageNumber.ToString
                            Me.Refresh()

                        Else 'Email subject filter does not match the specified subject filter
                            ' Known sender but wrong subject: the message is deleted and counted
                            ' with the unknown senders, not parsed.
                            Pop.DeleteMessage(i)
                            DeletedMessageNumber += 1
                            LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedMessageNumber.ToString
                            Me.Refresh()
                        End If

                    Else  'This email is not from one of our customers, delete from imbox

                        ' Any message that matches neither route is marked for deletion. Of the
                        ' messages handled in a run, only those whose first-route body could not
                        ' be saved, or whose database work failed, remain in the mailbox.
                        Pop.DeleteMessage(i)
                        DeletedMessageNumber += 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")
                        UnknowSenderCountTextBox.Text = DeletedMessageNumber.ToString
                        Me.Refresh()
                    End If
                    ' Remaining = total at login minus deleted minus processed. Processed messages
                    ' kept after a store failure are still subtracted. Example: 30 at login, with
                    ' 4 deleted and 6 processed so far, shows 20.
                    InboxCountTextBox.Text = (NumberOfEmails - DeletedMessageNumber - NewMessageNumber).ToString
                    ' DoEvents lets the form repaint and handle input between messages while this
                    ' handler runs on the UI thread.
                    Application.DoEvents()
                Next   '<----------------------------------END LOOP
                Try 'disconnect from server
                    ' Disconnecting ends the session, which is when a POP3 server applies the
                    ' deletions marked above. Errors here are ignored.
                    Pop.Disconnect()
                Catch
                End Try
                ' Reloads the incident list on frmIncidents only when that form already has a
                ' window handle.
                If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
                LogListBox.Items.Add("")
                LogListBox.Items.Add("Import Complete")
                Me.Refresh()
                Cursor = Cursors.Default
                MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                LogListBox.Items.Add("Mailbox is empty")
                Me.Refresh()
                Cursor = Cursors.Default
                MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR" & ControlChars.Cr & ex.Message)
            Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                ' The normal path has already disconnected, so this only acts after an exception
                ' left the session open. GetMailButton is re-enabled here on every exit path.
                If Pop IsNot Nothing AndAlso Pop.IsConnected Then Pop.Disconnect()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Loads the first-route message file line by line into RawIncidentListBox, which serves as the
    ''' line array that every parse step indexes, then runs ParseIncidentOswego. IncidentStoreFailed
    ''' is cleared first so a previous message's failure does not keep this one in the mailbox. A
    ''' read error shows a message box and skips parsing.
    ''' </summary>
    Private Sub ReadIncidentOswego()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim SourceReader As New IO.StreamReader(MessageFilePath)
            Do While SourceReader.EndOfStream = False  'cycle through the lines of the file until the End is reached
                RawIncidentListBox.Items.Add(SourceReader.ReadLine)
            Loop
            SourceReader.Close()
            SourceReader.Dispose()
            ParseIncidentOswego()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & ControlChars.Cr & ex.Message)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Works like ReadIncidentOswego, but reads the attachment file and hands the lines to
    ''' ParseIncidentOnondaga.
    ''' </summary>
    Private Sub ReadIncidentAttachmentOnondaga()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim SourceReader As New IO.StreamReader(AttachmentFilePath)
            Do While SourceReader.EndOfStream = False  'cycle through the lines of the file until the End is reached
                RawIncidentListBox.Items.Add(SourceReader.ReadLine)
            Loop
            SourceReader.Close()
            SourceReader.Dispose()
            ParseIncidentOnondaga()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & ControlChars.Cr & ex.Message)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Parses the first-route message held in RawIncidentListBox. Every field is reset first so
    ''' values from the previous message cannot leak in. Each section finds its label with the same
    ''' scan, then cuts fixed-width text with Mid, which is 1-based, at positions measured by
    ''' IndexOf, which is 0-based. A failure in the Unit RunTimes, date, local-number or
    ''' incident-number sections exits without storing; later failures are logged and leave blank
    ''' fields.
    ''' </summary>
    Private Sub ParseIncidentOswego()
        Dim LineString As String = ""
        Dim IndexInt As Int32 = 0
        Dim LineLength As Int32 = 0
        Dim NumberOfLines As Int32 = RawIncidentListBox.Items.Count
        Dim LineNumber As Int32 = 1
        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        Description = String.Empty
        LocationName = String.Empty
        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Municipality = String.Empty
        State = String.Empty
        ZipCode = String.Empty
        CrossStreet = String.Empty
        Apt = String.Empty
        Direction = "1"
        DispatchDate = Nothing
        DispatchTime = String.Empty
        EnrouteDate = Nothing
        EnrouteTime = String.Empty
        OnsceneDate = Nothing
        OnsceneTime = String.Empty
        CloseDate = Nothing
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty
        BusinessName = String.Empty

        'LOOKUP LOCAL INCIDENT UNIT RUNTIMES-------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Unit RunTimes") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' Only messages containing a Unit RunTimes block are imported. Anything else is logged
            ' and counted with the rejected mail, the += adding 1 numerically to the box's value.
            ' No database work runs, IncidentStoreFailed stays False, and the caller still deletes
            ' the message.
            If LineString.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text += 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'LOOKUP INCIDENT DISPATCH TM DT-------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Date/Time:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' For "Date/Time: 14:32:10 03/05/24" the first colon is at index 9, so Mid from
            ' position 11 gives " 14:32" and the time is "14:32". The last slash is at index 25,
            ' and Mid from 21 for 8 characters gives "03/05/24". LineLength > 10 is the only
            ' guard, so a missing label parses whatever line the scan stopped on.
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                DispatchTime = Trim(Mid(LineString, IndexInt + 2, 6)).Trim
                IndexInt = LineString.LastIndexOf("/")
                ' The text becomes a DateTime by Visual Basic's implicit conversion, which follows
                ' the current culture, and ToShortDateString drops any time part. The enroute,
                ' on-scene and close dates start equal to it and change only if unit lines supply
                ' their own.
                DispatchDate = Trim(Mid(LineString, IndexInt - 4, 8)).Trim
                DispatchDate = DispatchDate.ToShortDateString
                EnrouteDate = DispatchDate
                OnsceneDate = DispatchDate
                CloseDate = DispatchDate
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'LOOKUP LOCAL INCIDENT NUMBER---------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Incident #:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            ' The agency code must be exactly two characters. It is both the marker searched for
            ' and the fixed anchor the local number is cut around.
            If AgencyCodeTextBox.Text.Length <> 2 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your 2 letter Agency Code can not be blank" & ControlChars.CrLf & "Call us for your Agency Code 555-555-0100", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            LineLength = LineString.Length
            ' The local number is nine characters starting two before the agency code. Example: in
            ' "Incident #: 24XY86001" with code XY, IndexOf gives 14, so Mid from 13 returns
            ' "24XY86001". The code is matched in upper case, so the box may be typed in either
            ' case. A line lacking the code rejects the message without storing.
            If LineLength >= 7 And LineString.Contains(AgencyCodeTextBox.Text.ToUpper) Then
                IndexInt = LineString.IndexOf(AgencyCodeTextBox.Text.ToUpper)
                LocalIncidentNumber = Trim(Mid(LineString, IndexInt - 1, 9)).Trim
            Else
                LogListBox.Items.Add("INCIDENT DOES NOT CONTAIN AGENCY CODE")
                LogListBox.Items.Add("")
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'CREATE INCIDENT NUMBER___________________________________________________________________________________
        Try
            ' Builds the NFIRS number from the local number: its first two characters, then
            ' characters 5 onward (after the agency code) left-padded with zeros to five digits,
            ' made numeric with CInt, plus NfirsIncidentNumberOffset. Example: "24XY86001" gives
            ' "24" and "86001", so 2486001, and with an offset of 100 the stored value is 2486101.
            ' "24XY861" pads to 2400861. Non-numeric text makes CInt throw, which exits without
            ' storing.
            Dim CountyString As String = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            Dim IncidentNumberString As String = Trim(Mid(LocalIncidentNumber, 5, 6)).Trim '86001
            If IncidentNumberString.Length = 5 Then IncidentNumberString = "" + IncidentNumberString
            If IncidentNumberString.Length = 4 Then IncidentNumberString = "0" + IncidentNumberString
            If IncidentNumberString.Length = 3 Then IncidentNumberString = "00" + IncidentNumberString
            If IncidentNumberString.Length = 2 Then IncidentNumberString = "000" + IncidentNumberString
            If IncidentNumberString.Length = 1 Then IncidentNumberString = "0000" + IncidentNumberString
            Dim NumberString As String = CountyString + IncidentNumberString
            IncidentNumber = CInt(NumberString)
            IncidentNumber = CDbl(IncidentNumber) + CDbl(NfirsIncidentNumberOffset.Value) ' ADD INCIDENT OFFSET GIVEN ABOVE
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'LOOKUP INCIDENT NAME ADDRESS-------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Address:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' The address is up to 75 characters starting right after the colon of "Address:",
            ' since IndexOf + 9 is that position in 1-based Mid terms. It is then peeled in order:
            ' apartment, business name after a semicolon, then either an intersection or a number
            ' and street, then prefix, suffix and street type. Each step shortens LineString or
            ' StreetName for the next.
            If LineLength > 10 AndAlso LineString.Contains("Address:") Then
                IndexInt = LineString.IndexOf("Address:")
                LineString = Trim(Mid(LineString, IndexInt + 9, 75)).Trim
                LineLength = LineString.Length
                ' Uses only Success and Index from FindUnitWord's result for APT. The apartment is
                ' up to 8 characters after the three letters, and the address keeps only the text
                ' before the word. Example: "12 MAIN ST APT 3B" with Index 11 gives Apt "3B" and
                ' address "12 MAIN ST".
                Dim AptMatch = FindUnitWord(LineString, "APT")
                If LineLength > 10 AndAlso AptMatch.Success Then
                    IndexInt = AptMatch.Index
                    Apt = Trim(Mid(LineString, IndexInt + 4, 8)).Trim
                    LineString = Trim(Mid(LineString, 1, IndexInt)).Trim
                End If
                ' Text after a semicolon becomes BusinessName (up to 20 characters) and is removed
                ' from the address. It is kept only when it matches the special case checked after
                ' the description. LineLength here is still the length measured before the
                ' apartment was removed.
                If LineString.Contains(";") AndAlso LineLength > 10 Then
                    IndexInt = LineString.IndexOf(";")
                    BusinessName = Trim(Mid(LineString, IndexInt + 2, 20)).Trim
                    LineString = Trim(Mid(LineString, 1, IndexInt)).Trim
                End If
                ' An ampersand marks an intersection. The text before it becomes StreetName, up to
                ' 25 characters after it become CrossStreet, there is no street number, and
                ' Direction is "2".
                If LineString.Contains("&") Then '19-44 & UTICA ST - UTIC ST, OSWE HILL RD & HARNESS LN
                    IndexInt = LineString.IndexOf("&")
                    StreetName = Trim(Mid(LineString, 1, IndexInt)).Trim
                    CrossStreet = Trim(Mid(LineString, IndexInt + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    ' Otherwise the first space splits the number from the street. With no space,
                    ' IndexOf is -1, Math.Max turns it into 0, and the whole text becomes the
                    ' street with an empty number. Example: "123 MAIN ST" gives 123 and "MAIN ST".
                    ' A non-numeric first word is not kept as a number: if it has no digit (Like
                    ' "*#*" tests for one), the whole text is the street, so "OLD MILL RD" stays
                    ' whole, while "12A MAIN ST" keeps only "MAIN ST".
                    IndexInt = LineString.IndexOf(" ")
                    StreetNumber = Trim(Mid(LineString, 1, Math.Max(IndexInt, 0))).Trim
                    StreetName = Trim(Mid(LineString, Math.Max(IndexInt, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    Direction = "1"
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(LineString, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If
                ' Expands these abbreviations wherever they occur in either street, before the
                ' prefix, suffix and type are split off.
                StreetName = StreetName.Replace("STRT", "STATE ROUTE")
                CrossStreet = CrossStreet.Replace("STRT", "STATE ROUTE")
                StreetName = StreetName.Replace("CORT", "COUNTY ROUTE")
                CrossStreet = CrossStreet.Replace("CORT", "COUNTY ROUTE")
                ' Directional prefixes are tested one after another on the shrinking name. A
                ' one-letter test needs that letter followed by a space in the first two
                ' characters, so "NE MAIN ST" is not caught as N and falls through to the
                ' three-character NE test, leaving "MAIN ST".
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
                ' Suffixes are compared against the last three or two characters of the name.
                ' LineLength is measured once, so after one suffix is removed, later Mid calls
                ' start past the new end and return empty text, and at most one suffix is taken.
                ' Example: "MAIN ST N" (length 9) has " N" at positions 8–9, giving suffix N and
                ' name "MAIN ST".
                LineLength = StreetName.Length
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
                    ' The street type is the last word when it is 2, 3 or 4 characters long,
                    ' detected by a space at position L-2, L-3 or L-4. Example: "MAIN ST" (L=7)
                    ' has a space at 5, giving ST and MAIN; "OAK AVE" has it at 4, giving AVE and
                    ' OAK. A numeric last word, such as 48 in "STATE ROUTE 48", stays in the name,
                    ' and the check after this block clears the type.
                    LineLength = StreetName.Length
                    If LineLength >= 4 Then
                        If Mid(StreetName, LineLength - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                        ElseIf Mid(StreetName, LineLength - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, LineLength - 4).Trim
                        ElseIf LineLength >= 5 AndAlso Mid(StreetName, LineLength - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                        End If
                    End If
                End If
                If IsNumeric(StreetType) Then StreetType = ""
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'LOOKUP MANICIPALITY--------------------------------------------------------------------------------------------------   
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("City:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' The city is up to 20 characters after the first colon. One municipality name is then
            ' rewritten to another before LookupZipCode searches City_ZipCodeList with it.
            If LineLength > 8 AndAlso LineString.Contains("City:") Then
                IndexInt = LineString.IndexOf(":")
                Municipality = Trim(Mid(LineString, IndexInt + 2, 20)).Trim
            End If
            Municipality = Municipality.Replace("SCRIBA", "OSWEGO")
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP INCIDENT DESCRIPTION---------------------------------------------------------------------------------

        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Nature Description:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' The description is up to 50 characters starting two after the first colon on the
            ' Nature Description line.
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                Description = Trim(Mid(LineString, IndexInt + 2, 50)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'LOOKUP CALLER INFORMATION------------------------------------------------------------------------------------
        If BusinessName.Contains("NOVELIS") Then
            StreetNumber = "448"
            StreetName = "COUNTY ROUTE 1A"
            Municipality = "OSWEGO"
            State = "NY"
            ZipCode = "13126"
            StreetType = ""
            StreetPrefix = ""
            StreetSuffix = ""
            CrossStreet = ""
            Direction = "1"
        Else
            BusinessName = ""
        End If

        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Complainant Name:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' The caller name is cut at 25 characters and, in the next section, the phone at 14,
            ' both starting after the first colon.
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                CallerName = Trim(Mid(LineString, IndexInt + 2, 25)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'LOOKUP CALLER PHONE NUMBER'--------------------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Complainant Phone:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                CallerPhone = Trim(Mid(LineString, IndexInt + 2, 14)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'LOOKUP APPARATUS TIMES------------------------------------------------------------------------------------
        Try
            ' Apparatus codes come from the comma-separated list in ApparatusTextBox; Split does
            ' not trim the entries. The scan leaves LineNumber one past the Unit RunTimes line,
            ' and the loop below then reads every following line through the last one.
            Dim ApparatusArray() As String = Split(ApparatusTextBox.Text, ",", , CompareMethod.Binary)  '  Loads array from apparatus list 
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0
            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Unit RunTimes") = True Or LineNumber >= NumberOfLines - 1 'find the dispatch line in the 'incident information array'
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            Do Until LineNumber >= NumberOfLines 'check for apparatus on dispatch line
                LineString = RawIncidentListBox.Items(LineNumber)
                Try ' get Company dispatch time
                    For Each Apparatus As String In ApparatusArray
                        ' For a matched DISP line, the time is six characters starting two before
                        ' the first colon, and the date is nine characters starting two before the
                        ' first slash. Example: "E1 DISP 14:32:10 03/05/24" gives 14:32 and
                        ' 03/05/24. A later dispatch line overwrites an earlier one, so the last
                        ' one listed wins. Both And operands are evaluated, because And does not
                        ' short-circuit.
                        If LineStartsWithUnit(LineString, Apparatus) And LineString.Contains("DISP") Then
                            IndexInt = LineString.IndexOf(":")
                            DispatchTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("/")
                            DispatchDate = Trim(Mid(LineString, IndexInt - 2, 9)).Trim
                            DispatchDate = DispatchDate.ToShortDateString
                        End If
                    Next
                    ' These run for every line after the dispatch test, so any date whose time is
                    ' still blank tracks the latest dispatch date.
                    If EnrouteTime = "" Then EnrouteDate = DispatchDate
                    If OnsceneTime = "" Then OnsceneDate = DispatchDate
                    If CloseTime = "" Then CloseDate = DispatchDate
                Catch Exdt As Exception
                End Try
                Try 'get company enroute time
                    For Each Apparatus As String In ApparatusArray
                        If LineStartsWithUnit(LineString, Apparatus) And (LineString.Contains("RESP") Or LineString.Contains("ENRT")) Then
                            IndexInt = LineString.IndexOf(":")
                            ' Across all RESP or ENRT lines the earliest time is kept, compared as
                            ' text. Zero-padded HH:MM strings on one day sort the same way as the
                            ' times, so "09:05" beats "14:32". The date comes from the last
                            ' matching line read.
                            If EnrouteTime > Trim(Mid(LineString, IndexInt - 2, 6)).Trim Or EnrouteTime = "" Then EnrouteTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("/")
                            EnrouteDate = Trim(Mid(LineString, IndexInt - 2, 9)).Trim
                            EnrouteDate = EnrouteDate.ToShortDateString
                        End If
                    Next
                Catch exet1 As Exception
                    EnrouteDate = DispatchDate  ' <--- if no enroute time given use dispatch date
                End Try
                Try 'get company onscene time
                    For Each Apparatus As String In ApparatusArray
                        If LineStartsWithUnit(LineString, Apparatus) And LineString.Contains("ARRVD") Then
                            IndexInt = LineString.IndexOf(":")
                            ' On scene uses the same earliest-time rule for ARRVD lines.
                            If OnsceneTime > Trim(Mid(LineString, IndexInt - 2, 6)).Trim Or OnsceneTime = "" Then OnsceneTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("/")
                            OnsceneDate = Trim(Mid(LineString, IndexInt - 2, 9)).Trim
                            OnsceneDate = OnsceneDate.ToShortDateString
                        End If
                    Next
                Catch exot2 As Exception
                    OnsceneDate = EnrouteDate ' <--- if no onsite time given use enroute date
                End Try
                Try 'get company close time 
                    For Each Apparatus As String In ApparatusArray
                        If LineStartsWithUnit(LineString, Apparatus) And LineString.Contains("CLEAR") Then
                            IndexInt = LineString.IndexOf(":")
                            ' Close keeps the latest CLEAR time, using the reverse comparison to
                            ' the two above.
                            If CloseTime < Trim(Mid(LineString, IndexInt - 2, 6)).Trim Or CloseTime = "" Then CloseTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("/")
                            CloseDate = Trim(Mid(LineString, IndexInt - 2, 9)).Trim
                            CloseDate = CloseDate.ToShortDateString
                        End If
                    Next
                Catch exct2 As Exception
                    CloseDate = OnsceneDate  ' <--- if no close time given use onscene date
                End Try
                LineNumber += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'LOOKUP INCIDENT NOTES------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            ' The narrative is the entire message, headers included, not just a notes section.
            Do Until LineNumber >= NumberOfLines
                LineString = RawIncidentListBox.Items(LineNumber)
                Naritive = Naritive & Trim(LineString) & ControlChars.CrLf
                LineNumber += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order matters. The lookup fills State and ZipCode before they are shown and stored,
        ' and CheckForDuplicates must set DuplicateIncident before UpdateDatabase reads it. The
        ' summary is displayed and logged as imported even when the insert is then skipped as a
        ' duplicate.
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()
    End Sub

    ''' <summary>
    ''' Fills State and ZipCode from City_ZipCodeList for the parsed municipality within the current
    ''' customer. Names shorter than two characters are not looked up. With several matching rows
    ''' each Read overwrites the last, so the final row wins; with none, both fields stay blank.
    ''' CloseConnection closes the connection when the reader closes.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim DatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                DatabaseConnection.Open()
                Dim LookUpCityZipCodeString As String = "SELECT State, ZipCode FROM City_ZipCodeList " &
                                                         "WHERE Customers_CustomerID = @CustomerID " &
                                                                "AND City_ZipCodeList.City = @City"
                Dim LookUpCityZipCodeDBCommand As MySqlCommand = New MySqlCommand(LookUpCityZipCodeString, DatabaseConnection)
                LookUpCityZipCodeDBCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                LookUpCityZipCodeDBCommand.Parameters.AddWithValue("@City", Municipality)
                Dim LookUpCityZipCodeReader As MySqlDataReader
                LookUpCityZipCodeReader = LookUpCityZipCodeDBCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If LookUpCityZipCodeReader.HasRows Then
                    Do While LookUpCityZipCodeReader.Read
                        State = LookUpCityZipCodeReader("State").ToString
                        ZipCode = LookUpCityZipCodeReader("ZipCode").ToString
                    Loop
                End If
                LookUpCityZipCodeReader.Close()
                DatabaseConnection.Close()
                LookUpCityZipCodeDBCommand.Dispose()
                DatabaseConnection.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Parses the attachment text of a second-route message with the same scan-and-cut approach as
    ''' ParseIncidentOswego, but with different labels and offsets. It needs no Unit RunTimes block,
    ''' takes the close time from the Dispatch Time line, and reads unit dispatch, enroute and
    ''' on-scene times after Assigned Units. Only the two incident-number sections exit on failure.
    ''' BusinessName is not reset here.
    ''' </summary>
    Private Sub ParseIncidentOnondaga()
        Dim LineString As String = ""
        Dim IndexInt As Int32 = 0
        Dim LineLength As Int32 = 0
        Dim NumberOfLines As Int32 = RawIncidentListBox.Items.Count
        Dim LineNumber As Int32 = 1
        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        Description = String.Empty
        LocationName = String.Empty
        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Municipality = String.Empty
        State = String.Empty
        ZipCode = String.Empty
        CrossStreet = String.Empty
        Apt = String.Empty
        Direction = "1"
        DispatchDate = Nothing
        DispatchTime = String.Empty
        EnrouteDate = Nothing
        EnrouteTime = String.Empty
        OnsceneDate = Nothing
        OnsceneTime = String.Empty
        CloseDate = Nothing
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty

        'LOOKUP LOCAL INCIDENT NUMBER------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Case Number:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            ' The local number is the case number as written, up to 20 characters after the first
            ' colon. It is stored unchanged and used in the duplicate check.
            If LineLength > 10 Then ' CREATE NEW INCIDENT NUMBER
                IndexInt = LineString.IndexOf(":")
                LocalIncidentNumber = Trim(Mid(LineString, IndexInt + 2, 20)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'LOOKUP INCIDENT NUMBER------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            '2022-NT037861
            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Case Number:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then ' CREATE NEW INCIDENT NUMBER
                IndexInt = LineString.IndexOf(":")
                ' The NFIRS number comes from fixed positions after the colon: characters 5–6, a
                ' literal 0, then characters 10–13. CDbl then makes it numeric and
                ' NfirsIncidentNumberOffset3 is added. Anything non-numeric in those positions
                ' makes CDbl throw, which exits without storing.
                IncidentNumber = Trim(Mid(LineString, IndexInt + 6, 2)).Trim & "0" & Trim(Mid(LineString, IndexInt + 11, 4)).Trim
                IncidentNumber = CDbl(IncidentNumber) + CDbl(NfirsIncidentNumberOffset3.Value) ' ADD INCIDENT OFFSET GIVEN ABOVE
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NUMBER" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

        'LOOKUP INCIDENT NAME ADDRESS-------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Address:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineNumber += 1
            LineString = RawIncidentListBox.Items(LineNumber)
            LineLength = LineString.Length
            If LineLength > 10 Then
                LineString = Trim(Mid(LineString, 1, 50)).Trim
                ' On this route a slash marks an intersection, where the first route uses an
                ' ampersand.
                If LineString.Contains("/") Then
                    IndexInt = LineString.IndexOf("/")
                    StreetName = Trim(Mid(LineString, 1, IndexInt)).Trim
                    CrossStreet = Trim(Mid(LineString, IndexInt + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    IndexInt = LineString.IndexOf(" ")
                    StreetNumber = Trim(Mid(LineString, 1, Math.Max(IndexInt, 0))).Trim
                    StreetName = Trim(Mid(LineString, Math.Max(IndexInt, 0) + 1, 50)).Trim
                    Direction = "1"
                    CrossStreet = ""
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(LineString, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If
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
                LineLength = StreetName.Length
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
                    LineLength = StreetName.Length
                    If LineLength >= 4 Then
                        If Mid(StreetName, LineLength - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, LineLength - 3).Trim
                        ElseIf Mid(StreetName, LineLength - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 2, 3).Trim
                            ' A three-character last word equal to this exact value is cleared as
                            ' a type and left in the street name, the same way a numeric word is
                            ' handled.
                            If Mid(StreetType, 1, 3).Trim = "31F" Then
                                StreetType = ""
                            ElseIf Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, LineLength - 4).Trim
                            End If
                        ElseIf LineLength >= 5 AndAlso Mid(StreetName, LineLength - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, LineLength - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, LineLength - 5).Trim
                        End If
                    End If
                End If
                If IsNumeric(StreetType) Then StreetType = ""
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP INCIDENT DESCRIPTION---------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Event Type Code:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                ' Mid starts at the sixth character after the colon, so the first five characters
                ' after the label are skipped; up to 50 characters follow.
                Description = Trim(Mid(LineString, IndexInt + 7, 50)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP CALLER NAME'--------------------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Caller Name:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                CallerName = Trim(Mid(LineString, IndexInt + 2, 25)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP CALLER PHONE NUMBER'--------------------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Caller Phone Number:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then
                IndexInt = LineString.IndexOf(":")
                CallerPhone = Trim(Mid(LineString, IndexInt + 2, 20)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP MUNICIPALITY'-------------------------------------------------------------------------------------------------- 
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Municipality:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 AndAlso LineString.Contains("Municipality:") Then
                IndexInt = LineString.IndexOf(":")
                ' Only five characters are taken after the colon. The city is replaced by the
                ' stored name when LookupMunicipalityOnondaga finds the ZIP code.
                Municipality = Trim(Mid(LineString, IndexInt + 2, 5)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP ZIPCODE---------------------------------------------------------------------------------------------------- 
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Area:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then
                ' The marker is the first occurrence of "a:" in the line. The ZIP is up to six
                ' characters starting at the second character after that colon.
                IndexInt = LineString.IndexOf("a:")
                ZipCode = Trim(Mid(LineString, IndexInt + 4, 6)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING ZIPCODE" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP INCIDENT DATE AND TIMES----------------------------------------------------------------------------*****
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineString.Contains("Dispatch Time:") = True Or LineNumber >= NumberOfLines - 1
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            LineLength = LineString.Length
            If LineLength > 10 Then
                ' The time is six characters ending three before the end of the line, so a line
                ' ending in " 14:32:10" yields "14:32". The date is eleven characters starting two
                ' before the first hyphen. These set the close time and date, and the dispatch,
                ' enroute and on-scene dates start equal to that date until unit lines replace
                ' them.
                CloseTime = Trim(Mid(LineString, LineLength - 8, 6)).Trim
                IndexInt = LineString.IndexOf("-")
                CloseDate = Trim(Mid(LineString, IndexInt - 2, 11)).Trim
                CloseDate = CloseDate.ToShortDateString
            End If
            DispatchDate = CloseDate
            EnrouteDate = CloseDate
            OnsceneDate = CloseDate
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CLOSE DATE & TIME" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP APPARATUS TIMES------------------------------------------------------------------------------------
        Try
            Dim ApparatusArray() As String = Split(ApparatusTextBox3.Text, ",", , CompareMethod.Binary)  '  Loads array from apparatus list
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            ' Unit lines are read from just after Assigned Units to the end, matched against the
            ' ApparatusTextBox3 list. Status is found by substring: DP for dispatch, ER for
            ' enroute, OS for on scene. Each keeps its earliest time by text comparison and the
            ' date of the last matching line, cut as eleven characters around the first hyphen.
            ' Unit lines supply no close time.
            Do Until LineString.Contains("Assigned Units:") = True Or LineNumber >= NumberOfLines - 1 'find the dispatch line in the 'incident information array'
                LineString = RawIncidentListBox.Items(LineNumber)
                LineNumber += 1
            Loop
            Do Until LineNumber >= NumberOfLines 'check for apparatus on dispatch line
                LineString = RawIncidentListBox.Items(LineNumber)
                Try ' get Company dispatch time
                    For Each Apparatus As String In ApparatusArray
                        If LineHasUnit(LineString, Apparatus) And LineString.Contains("DP") Then
                            IndexInt = LineString.IndexOf(":")
                            ' Unlike the first route, dispatch here also keeps the earliest time
                            ' rather than the last one listed.
                            If DispatchTime > Trim(Mid(LineString, IndexInt - 2, 6)).Trim Or DispatchTime = "" Then DispatchTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("-")
                            DispatchDate = Trim(Mid(LineString, IndexInt - 2, 11)).Trim
                            DispatchDate = DispatchDate.ToShortDateString
                        End If
                    Next
                Catch exdp As Exception
                End Try
                Try 'get company enroute time
                    For Each Apparatus As String In ApparatusArray
                        If LineHasUnit(LineString, Apparatus) And LineString.Contains("ER") Then
                            IndexInt = LineString.IndexOf(":")
                            If EnrouteTime > Trim(Mid(LineString, IndexInt - 2, 6)).Trim Or EnrouteTime = "" Then EnrouteTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("-")
                            EnrouteDate = Trim(Mid(LineString, IndexInt - 2, 11)).Trim
                            EnrouteDate = EnrouteDate.ToShortDateString
                        End If
                    Next
                Catch exer As Exception
                    EnrouteDate = DispatchDate  ' <--- if no enroute time given use dispatch date
                End Try
                Try 'get company onscene time
                    For Each Apparatus As String In ApparatusArray
                        If LineHasUnit(LineString, Apparatus) And LineString.Contains("OS") Then
                            IndexInt = LineString.IndexOf(":")
                            If OnsceneTime > Trim(Mid(LineString, IndexInt - 2, 6)).Trim Or OnsceneTime = "" Then OnsceneTime = Trim(Mid(LineString, IndexInt - 2, 6)).Trim
                            IndexInt = LineString.IndexOf("-")
                            OnsceneDate = Trim(Mid(LineString, IndexInt - 2, 11)).Trim
                            OnsceneDate = OnsceneDate.ToShortDateString
                        End If
                    Next
                Catch exons As Exception
                    OnsceneDate = EnrouteDate ' <--- if no onsite time given use enroute date
                End Try
                LineNumber += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        'LOOKUP INCIDENT NOTES------------------------------------------------------------------------------------
        Try
            LineNumber = 0
            LineString = ""
            LineLength = 0
            IndexInt = 0

            LineString = RawIncidentListBox.Items(LineNumber)
            Do Until LineNumber >= NumberOfLines
                LineString = RawIncidentListBox.Items(LineNumber)
                Naritive = Naritive & Trim(LineString) & ControlChars.CrLf
                LineNumber += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The ZIP code is looked up first. The five-character city text serves only as the
        ' fallback key.
        LookupMunicipalityOnondaga()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()
    End Sub

    ''' <summary>
    ''' Looks up State and City by the parsed ZIP code within the current customer and overwrites
    ''' Municipality with the stored city; the last matching row wins. With no row it falls back to
    ''' LookupZipCodeOnondaga, which searches by the parsed municipality while this reader is still
    ''' open. A ZIP code that is not exactly five characters gets no lookup at all, and any error
    ''' here is swallowed, leaving the parsed values.
    ''' </summary>
    Private Sub LookupMunicipalityOnondaga()
        Try
            If ZipCode.Length = 5 Then
                Dim DatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                DatabaseConnection.Open()
                Dim LookUpCityZipCodeString As String = "SELECT State, City FROM City_ZipCodeList " &
                                                         "WHERE Customers_CustomerID = @CustomerID " &
                                                                "AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim LookUpCityZipCodeDBCommand As MySqlCommand = New MySqlCommand(LookUpCityZipCodeString, DatabaseConnection)
                LookUpCityZipCodeDBCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                LookUpCityZipCodeDBCommand.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim LookUpCityZipCodeReader As MySqlDataReader
                LookUpCityZipCodeReader = LookUpCityZipCodeDBCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If LookUpCityZipCodeReader.HasRows Then
                    Do While LookUpCityZipCodeReader.Read
                        State = LookUpCityZipCodeReader("State").ToString
                        Municipality = LookUpCityZipCodeReader("City").ToString
                    Loop
                Else
                    LookupZipCodeOnondaga()
                End If
                LookUpCityZipCodeReader.Close()
                DatabaseConnection.Close()
                LookUpCityZipCodeDBCommand.Dispose()
                DatabaseConnection.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query as LookupZipCode, called only as the fallback when the ZIP code matched
    ''' nothing. A match replaces the parsed ZIP code and state with the stored ones.
    ''' </summary>
    Private Sub LookupZipCodeOnondaga()
        Try
            If Municipality.Length >= 2 Then
                Dim DatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                DatabaseConnection.Open()
                Dim LookUpCityZipCodeString As String = "SELECT State, ZipCode FROM City_ZipCodeList " &
                                                         "WHERE Customers_CustomerID = @CustomerID " &
                                                                "AND City_ZipCodeList.City = @City"
                Dim LookUpCityZipCodeDBCommand As MySqlCommand = New MySqlCommand(LookUpCityZipCodeString, DatabaseConnection)
                LookUpCityZipCodeDBCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                LookUpCityZipCodeDBCommand.Parameters.AddWithValue("@City", Municipality)
                Dim LookUpCityZipCodeReader As MySqlDataReader
                LookUpCityZipCodeReader = LookUpCityZipCodeDBCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If LookUpCityZipCodeReader.HasRows Then
                    Do While LookUpCityZipCodeReader.Read
                        State = LookUpCityZipCodeReader("State").ToString
                        ZipCode = LookUpCityZipCodeReader("ZipCode").ToString
                    Loop
                End If
                LookUpCityZipCodeReader.Close()
                DatabaseConnection.Close()
                LookUpCityZipCodeDBCommand.Dispose()
                DatabaseConnection.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Flags a duplicate when any Incidents row of this customer has the same local number or the
    ''' same NFIRS number; either match is enough. A local number shorter than two characters skips
    ''' the check and leaves the flag False. A database error sets IncidentStoreFailed so the
    ''' message stays in the mailbox. The flag was reset to False first, so UpdateDatabase still
    ''' attempts the insert after such an error.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            DuplicateIncident = False
            If LocalIncidentNumber.Length >= 2 Then
                Dim DatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                DatabaseConnection.Open()
                Dim LookUpDuplicateString As String = "SELECT LocalIncidentNumber, IncidentNFIRS " &
                                                        " FROM Incidents WHERE (LocalIncidentNumber = @LocalIncidentNumber" &
                                                        " OR IncidentNFIRS = @IncidentNFIRS)" &
                                                        " AND Customers_CustomerID = @CustomerID"
                Dim LookUpMayorScale As MySqlCommand = New MySqlCommand(LookUpDuplicateString, DatabaseConnection)
                LookUpMayorScale.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                LookUpMayorScale.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                LookUpMayorScale.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim CheckDuplicateReader As MySqlDataReader
                CheckDuplicateReader = LookUpMayorScale.ExecuteReader(CommandBehavior.CloseConnection)
                If CheckDuplicateReader.HasRows Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If
                DatabaseConnection.Close()
                LookUpMayorScale.Dispose()
                DatabaseConnection.Dispose()
            End If
        Catch ex As Exception
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Appends one block of labelled fields per incident to IncidentListBox, so a run lists every
    ''' parsed message in turn; any error is ignored. Dates are concatenated using Visual Basic's
    ''' default date formatting.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("Incident Number: " & IncidentNumber)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " & StreetName)
            IncidentListBox.Items.Add("Street Type: " & StreetType)
            IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            IncidentListBox.Items.Add("Municipality: " & Municipality)
            IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            IncidentListBox.Items.Add("Caller Name: " & CallerName)
            IncidentListBox.Items.Add("Caller Phone Number: " & CallerPhone)
            IncidentListBox.Items.Add("Dispatch: " & DispatchDate & "  " & DispatchTime)
            IncidentListBox.Items.Add("Enroute: " & EnrouteDate & "  " & EnrouteTime)
            IncidentListBox.Items.Add("Onscene: " & OnsceneDate & "  " & OnsceneTime)
            IncidentListBox.Items.Add("Close: " & CloseDate & "  " & CloseTime)
            IncidentListBox.Items.Add("")
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Imported")
            Me.Refresh()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the fields unless CheckForDuplicates marked a duplicate; in
    ''' that case only a log line is written, and IncidentStoreFailed stays False. Dates go in as
    ''' DATE parameters and times as text, the narrative goes to RipAndRun as long text, and MyState
    ''' is always "NY". Any error sets IncidentStoreFailed, so GetMailButton_Click keeps the message
    ''' for another run.
    ''' </summary>
    Private Sub UpdateDatabase()
        Try
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            Dim DatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim InsertAccidentString As String = "INSERT INTO Incidents " &
                "(Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber, DispatchDateNFIRS, DispatchTimeNFIRS, " &
                "EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS, OnsceneTimeNFIRS, CloseDateNFIRS, " &
                "CloseTimeNFIRS, LocNumberPost, LocPrefix, LocStreetName, LocSuffix, " &
                "LocStreetType, LocCrossStreet, IncidentDescription, Name, Phone, " &
                "City, State, ZipCode, Appartment, RipAndRun, Direction, " &
                "MyFDIDNumber, MyState) VALUES  " &
                "(@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, @DispatchDate, @DispatchTime, " &
                "@EnrouteDate, @EnrouteTime , @OnSceneDate, @OnsceneTime, @CloseDate, @CloseTime, " &
                "@StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, " &
                "@StreetType, @CrossStreet, @IncidentDescription, @CallerName, @CallerPhoneNumber, " &
                "@City, @State, @ZipCode, @Appartment, @RipAndRun, @Direction, @MyFDIDNumber, @MyState)"
            Dim NewIncidentCommand As MySqlCommand = New MySqlCommand(InsertAccidentString, DatabaseConnection)
            NewIncidentCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            NewIncidentCommand.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            NewIncidentCommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            NewIncidentCommand.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            NewIncidentCommand.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            NewIncidentCommand.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            NewIncidentCommand.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            NewIncidentCommand.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            NewIncidentCommand.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            NewIncidentCommand.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            NewIncidentCommand.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            NewIncidentCommand.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            NewIncidentCommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            NewIncidentCommand.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            NewIncidentCommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            NewIncidentCommand.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            NewIncidentCommand.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            NewIncidentCommand.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            NewIncidentCommand.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            NewIncidentCommand.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            NewIncidentCommand.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            NewIncidentCommand.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            NewIncidentCommand.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            NewIncidentCommand.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            NewIncidentCommand.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            NewIncidentCommand.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            NewIncidentCommand.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            NewIncidentCommand.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"
            DatabaseConnection.Open()
            ' The inner Finally closes the connection even when ExecuteNonQuery throws, before the
            ' outer Catch logs the error.
            Try
                NewIncidentCommand.ExecuteNonQuery()
            Finally
                DatabaseConnection.Close()
            End Try

            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch ex As Exception
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & ControlChars.Cr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Commits pending edits on the FireStation binding source and writes every changed table in
    ''' DataDemonDataSet back through TableAdapterManager. Beep signals success.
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
    ''' Repeats the Admin switch from MainForm_Load for GetMailButton and ParseIncidentButton;
    ''' ParseIncidentButton2 is not changed here.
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
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reparses whatever the message file holds from the last run, without contacting the mailbox,
    ''' so IncidentStoreFailed has no effect here. Duplicate checking still applies, so reparsing an
    ''' incident that was already stored does not insert it again, as long as its local number has
    ''' at least two characters.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ReadIncidentOswego()
            If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as the button above for the attachment file, using the second-route parser.
    ''' </summary>
    Private Sub ParseIncidentButton2_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton2.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ReadIncidentAttachmentOnondaga()
            If frmIncidents.IsHandleCreated Then frmIncidents.LoadIncidentList()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on FormClosing, before the form goes away, and re-enables and shows frmIncidents if
    ''' that form already has a handle.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Disposes the form once it has closed, releasing its controls and data components.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
