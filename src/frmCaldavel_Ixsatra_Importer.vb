' Imports incident e-mails from a POP3 mailbox into the MySQL Incidents table. GetMailButton_Click
' downloads up to 25 messages and writes each body to a fixed text file. It routes each message by
' sender and subject to ReadIncident, which loads the file into RawIncidentListBox and hands it to
' one of two parsers. Each parser resets and fills the shared Friend fields, then calls
' GetMaxIncidentNumber, PopulateIncidentListBox, CheckForDuplicates and UpdateDatabase in that
' order; the Ixsatra parser also calls LookupZipCode after numbering. IncidentStoreFailed, set
' only by the database steps, tells the mail loop whether to delete the message from the server.
Imports System.IO
Imports MySql.Data.MySqlClient

Public Class frmCaldavel_Ixsatra_Importer
    'global data fields
    Friend ApplicationPath As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' These values are copied from frmLogin once, when this form is constructed, so a later change
    ''' on the login form is not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Both files are rewritten for every message, so they only ever hold the current one.
    ''' ReadIncident reads MessageFilePath back, and nothing in this form reads the attachment file.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' Parser output. Each parser resets these fields at its start and fills them from the message
    ''' lines, and UpdateDatabase sends them as insert parameters. A field a parser cannot read
    ''' keeps its reset value.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    Friend ReportYear As String = String.Empty
    ''' <summary>
    ''' A date left unparsed stays at the Date default (Nothing), and that value is what the insert
    ''' receives.
    ''' </summary>
    Friend DispatchDate As Date
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    Friend Municipality As String
    Friend State As String = String.Empty
    Friend ZipCode As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty
    ''' <summary>
    ''' No parser assigns Apt, so the insert sends this empty string for every incident.
    ''' </summary>
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    Friend Naritive As String = String.Empty
    Friend Direction As String = String.Empty
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Set by CheckForDuplicates for the current incident and read by UpdateDatabase, which skips
    ''' the insert when it is True.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' True when the duplicate check or the insert threw. GetMailButton_Click then leaves the
    ''' message on the server. It is cleared at the start of ReadIncident and before the
    ''' second-county branch in the mail loop.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' If Fill throws, for example on a customer id that CInt cannot convert, the catch below is
    ''' reached and the Admin switch and connection test never run.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            ' The MailBee license key is set globally here, before GetMailButton_Click creates any
            ' Pop3 object.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            'query the customer data and load the correct settings
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(GlobalCustomerID))

            ' The filters come from the FireStation row loaded just above. A Caldavel subject filter
            ' of exactly "Admin" hides the import button and shows the parse buttons.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
                ParseIncidentButton2.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
                ParseIncidentButton2.Visible = False
            End If

            ' Runs last, so GetMailButton is enabled only when the settings loaded and the
            ' database answered.
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens and closes one connection as a probe. GetMailButton stays disabled unless the open
    ''' succeeds, so an import cannot start without a reachable database.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        'create the connection
        Try
            GetMailButton.Enabled = False
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)

            'open and close the database
            MysqlConn.Open()
            MysqlConn.Close()
            MysqlConn.Dispose()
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
    ''' Runs one import pass: connect, log in, process messages 1 to MaxBufer in order, then
    ''' disconnect. Only the head of the inbox is handled, so with more than 25 waiting a later
    ''' click starts again from message 1. After deletions, that is the next unprocessed message.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        ' Declared outside the Try so the catch can still disconnect it.
        Dim Pop3 As MailBee.Pop3Mail.Pop3 = Nothing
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
            ' Counters start at 0 each run. ParseIncidentIxsatra adds to UnknowSenderCountTextBox
            ' for second-county messages that are not close reports.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Refresh()

            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()
            Pop3 = New MailBee.Pop3Mail.Pop3
            Dim InBoxMessageCount As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim PopUsername As String = UserNameTextBox.Text
            Dim PopPassword As String = PasswordTextBox.Text
            Dim PopEmailFilter As String = AcceptEmailFromTextBox.Text
            Dim PopSubjectFilter As String = SubjectFilterTextBox.Text
            Dim PopEmailFilter2 As String = AcceptEmailFromTextBox3.Text
            Dim PopSubjectFilter2 As String = SubjectFilterTextBox3.Text
            Dim PopPort As Integer = popPortNumber.Value
            Dim FromAddress As String = String.Empty
            Dim MailText As String = String.Empty
            Dim Subject As String = String.Empty
            Dim ProcessedEmailCount As Integer = 0
            Dim UnknowSender As Integer = 0
            ' Upper bound on messages handled per click. It is lowered to the inbox count when
            ' that is 25 or fewer, so 7 waiting messages give 7 passes and 40 give 25.
            Dim MaxBufer As Integer = 25
            Dim PopLogPath As String = ApplicationPath & "\Data\POP_log.txt"

            ' MailBee writes a session log to POP_log.txt, and Clear empties it so the file covers
            ' only this run.
            Pop3.Log.Enabled = True
            Pop3.Log.Filename = PopLogPath
            Pop3.Log.DisableOnException = True
            Pop3.Log.Clear()
            Me.Cursor = Cursors.WaitCursor

            Pop3.Connect(PopHost, PopPort, False)
            Pop3.Login(PopUsername, PopPassword, MailBee.AuthenticationMethods.Auto)
            ' The count is read once after login. The loop bound and the remaining-count display
            ' both use this figure.
            InBoxMessageCount = Pop3.InboxMessageCount
            InboxCountTextBox.Text = InBoxMessageCount.ToString
            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Me.Refresh()

            If InBoxMessageCount > 0 Then
                'we have email to download

                'we only operate on 25 at a time
                If InBoxMessageCount <= 25 Then
                    MaxBufer = InBoxMessageCount
                End If

                Dim X As Integer
                ' POP3 message numbers start at 1. Under POP3, DELE only marks a message, and the
                ' server removes it when the session ends, so these indexes stay valid while
                ' messages are deleted inside the loop.
                For X = 1 To MaxBufer
                    'read the header info
                    FromAddress = Pop3.DownloadMessageHeader(X).From.Email.Trim
                    Dim ToAddress As String = Pop3.DownloadMessageHeader(X).To.AsString.Trim
                    Subject = Pop3.DownloadMessageHeader(X).Subject.Trim

                    ' The test below routes the message. Contains on an empty subject filter is
                    ' True, so with SubjectFilterTextBox empty every message not from the second
                    ' sender goes to the Caldavel parser. With a filter set, only subjects
                    ' containing it go there, whatever the sender.
                    LogListBox.Items.Add("From: " & FromAddress)
                    LogListBox.Items.Add("Subject: " & Subject)

                    'process only the correct emails
                    If Subject.Contains(PopSubjectFilter) And (PopSubjectFilter <> "" Or FromAddress <> PopEmailFilter2) Then
                        'process file

                        Dim message As Object = Pop3.DownloadEntireMessage(X)
                        ' message is declared as Object, so these members are resolved at run
                        ' time. When the plain-text body is empty it is built from the HTML body,
                        ' so HTML-only mail still yields lines to parse.
                        If String.IsNullOrEmpty(message.bodyPlainText) Then message.MakePlainBodyFromHtmlBody()
                        Dim message_Content As String = message.bodyPlainText.ToString

                        'Save message
                        Try
                            'ensure a NEW text file
                            If System.IO.File.Exists(MessageFilePath) = False Then
                                ' File.Create returns an open stream. Disposing it at once
                                ' releases the file before FileOpen opens it.
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If

                            ' OpenMode.Output truncates the file, so it holds only this message's
                            ' body. FileClose frees file number 3 before the next message reuses
                            ' it.
                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, message_Content)
                            FileClose(3)
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                            ' A body that cannot be saved skips parsing, deletion and counting.
                            ' The message stays on the server, and the remaining-count update at
                            ' the end of the loop is skipped for it.
                            Continue For
                        End Try

                        'Save attachments
                        Try
                            'ensure a NEW text file
                            If System.IO.File.Exists(AttachmentFilePath) = False Then
                                System.IO.File.Create(AttachmentFilePath).Dispose()
                            End If

                            If message.HasAttachments Then
                                For Each a As MailBee.Mime.Attachment In message.attachments
                                    ' Every attachment is saved to the same path with overwrite
                                    ' on, so after the loop the file holds only the last one.
                                    a.Save(AttachmentFilePath, True)
                                Next
                            End If

                        Catch ex As Exception
                            ' An attachment failure is only logged; the body already saved is
                            ' still parsed.
                            LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                        End Try
                        ' ReadIncident clears IncidentStoreFailed first, so only this message's
                        ' database steps can set it.
                        ReadIncident()

                        ' Deletion depends on the store result alone. Duplicates, reports that are
                        ' not clear reports, and field-level parse errors all leave the flag
                        ' False, so those messages are deleted as well.
                        If Not IncidentStoreFailed Then Pop3.DeleteMessage(X)
                        ProcessedEmailCount += 1
                        NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                        Me.Refresh()

                    Else
                        'process other email files
                        Dim message As Object = Pop3.DownloadEntireMessage(X)
                        If String.IsNullOrEmpty(message.bodyPlainText) Then message.MakePlainBodyFromHtmlBody()
                        Dim message_Content As String = message.bodyPlainText.ToString

                        'Save message
                        Try
                            'ensure a NEW text file
                            If System.IO.File.Exists(MessageFilePath) = False Then
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If

                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, message_Content)
                            FileClose(3)
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                            Continue For
                        End Try
                        ' Cleared here because ReadIncident, which would clear it, runs only when
                        ' both second-county filters match. Otherwise the value left by the
                        ' previous message would decide the deletion below.
                        IncidentStoreFailed = False
                        ' The sender must equal AcceptEmailFromTextBox3 and the subject must
                        ' contain SubjectFilterTextBox3. An empty second subject filter matches
                        ' every subject from that sender.
                        If FromAddress = PopEmailFilter2 And Subject.Contains(PopSubjectFilter2) Then ReadIncident(True)

                        ' Messages that fail both counties' filters are saved and deleted too.
                        If Not IncidentStoreFailed Then Pop3.DeleteMessage(X)
                        ProcessedEmailCount += 1
                        NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                        Me.Refresh()
                    End If

                    ' UnknowSender stays 0 in this method, so this shows the inbox count minus
                    ' processed messages. For example, 30 waiting with 10 processed shows 20.
                    InboxCountTextBox.Text = (InBoxMessageCount - UnknowSender - ProcessedEmailCount).ToString
                    ' Lets the form repaint and handle input between messages while this click
                    ' handler runs.
                    Application.DoEvents()
                Next

                Try
                    ' Disconnect ends the POP3 session, which is when the server removes the
                    ' messages marked for deletion. An error here is ignored so the completion
                    ' steps still run.
                    Pop3.Disconnect()
                Catch ex As Exception
                End Try

                ' Reloads frmIncidents only if its window exists, so new rows appear there without
                ' creating that form.
                If frmIncidents.IsHandleCreated = True Then
                    frmIncidents.LoadIncidentList()
                End If

                LogListBox.Items.Add("")
                LogListBox.Items.Add("Import Complete")
                Me.Refresh()
                Me.Cursor = Cursors.Default
                MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                ' no email to download
                LogListBox.Items.Add("Mailbox is empty")
                Me.Refresh()
                Me.Cursor = Cursors.Default
                MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            ' After a mid-run failure the session is still closed when connected, so deletions
            ' marked earlier in this run are committed.
            If Pop3 IsNot Nothing AndAlso Pop3.IsConnected Then
                Try
                    Pop3.Disconnect()
                Catch
                End Try
            End If
        Finally
            ' Runs on every exit path, including the early return after the network check, so the
            ' button is enabled again.
            GetMailButton.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Loads the saved message file line by line into RawIncidentListBox, which both parsers read
    ''' by index. It then calls the Ixsatra parser when Ixsatra is True and the Caldavel parser
    ''' otherwise. An exception that escapes here shows a message box but leaves IncidentStoreFailed
    ''' False, so the message is still deleted.
    ''' </summary>
    Private Sub ReadIncident(Optional Ixsatra As Boolean = False)
        IncidentStoreFailed = False
        'read the raw file in
        Try
            RawIncidentListBox.Items.Clear()
            Dim MessageFileReader As New StreamReader(MessageFilePath)

            While Not MessageFileReader.EndOfStream
                ' ReadLine strips line endings, so each item is one line of text without CR or LF.
                RawIncidentListBox.Items.Add(MessageFileReader.ReadLine)
            End While

            MessageFileReader.Close()
            MessageFileReader.Dispose()

            If Ixsatra Then ParseIncidentIxsatra() Else ParseIncident()

        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Parses one Caldavel County clear report into the form fields, which are reset first, then
    ''' numbers it, shows it and inserts it.
    ''' </summary>
    Private Sub ParseIncident()
        'parse the email into its requisit fields for inserting into the database
        Dim Temp As String = ""
        Dim Position As Integer = 0
        Dim Length As Integer = 0
        ' Count is taken once; the list box does not change while parsing.
        Dim Count As Integer = RawIncidentListBox.Items.Count
        Dim N As Integer = 1
        ' Assigning 0 to this String field stores the text 0. GetMaxIncidentNumber replaces it
        ' later.
        IncidentNumber = 0
        LocalIncidentNumber = String.Empty
        ReportYear = String.Empty
        Description = String.Empty
        LocationName = String.Empty
        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Municipality = String.Empty
        ZipCode = String.Empty
        CrossStreet = String.Empty
        ' Direction starts at 1, the value kept for a plain street address. The address step sets
        ' 2 for an intersection.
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

        'read report title
        Try
            N = 0
            Temp = ""

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Fire Station Clear Report") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            ' Only a clear report is stored. Anything else is logged and left unparsed, and with
            ' IncidentStoreFailed still False the mail loop deletes it.
            If Temp.Contains("Fire Station Clear Report") = False Then
                LogListBox.Items.Add("Dispatch Report")
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT TITLE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            ' An empty message makes the first Items lookup throw, which lands here and ends the
            ' parse.
            Exit Sub
        End Try

        'read close date and time
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Clear Time:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                ' For a line ending ' 12-31-2023 14:35:22', Length - 8 is the space before the
                ' hour, so the six characters are ' 14:35' and CloseTime is 14:35. Mid is 1-based
                ' and IndexOf 0-based, so Position - 2 starts three characters before the first
                ' hyphen, here the space before 12. The eleven characters trim to 12-31-2023.
                CloseTime = Trim(Mid(Temp, Length - 8, 6)).Trim
                Position = Temp.IndexOf("-")
                CloseDate = CDate(Trim(Mid(Temp, Position - 2, 11)).Trim)
                ' Converting to a short date string and back drops any time part, leaving midnight
                ' of that day.
                CloseDate = CloseDate.ToShortDateString
                ' The two-digit year, e.g. 23, becomes the prefix GetMaxIncidentNumber uses for
                ' the NFIRS number.
                ReportYear = CloseDate.ToString("yy")
            End If

            ' Dispatch, enroute and onscene dates start as the clear date. The unit scan below
            ' replaces each one when a matching status line is read.
            DispatchDate = CloseDate
            EnrouteDate = CloseDate
            OnsceneDate = CloseDate

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CLOSE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read local incident number
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Event:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                ' LastIndexOf takes the text after the final colon. Up to 20 characters are kept,
                ' starting with the character right after that colon.
                Position = Temp.LastIndexOf(":")
                LocalIncidentNumber = Trim(Mid(Temp, Position + 2, 20)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            ' The local number feeds the duplicate check, so failing to read it ends the parse
            ' before anything is stored.
            Exit Sub
        End Try

        'read Incident Address
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Address:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            N = N + 1
            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Length = Temp.Length

            ' Lines of 5 characters or fewer leave every address field at its reset value.
            If Length > 5 Then

                'street number
                Temp = Trim(Mid(Temp, 1, 50)).Trim
                ' A slash marks an intersection. In 'MAIN ST / OAK AVE' the slash is at index 8,
                ' so the text before it trims to MAIN ST, and Mid from Position + 2, the character
                ' after the slash, gives OAK AVE.
                If Temp.Contains("/") Then
                    Position = Temp.IndexOf("/")
                    StreetName = Trim(Mid(Temp, 1, Position)).Trim
                    CrossStreet = Trim(Mid(Temp, Position + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    ' Splits at the first space, e.g. "123 MAIN ST" gives number "123" and name
                    ' "MAIN ST". With no space, IndexOf is -1 and the whole text is the name.
                    Position = Temp.IndexOf(" ")
                    StreetNumber = Trim(Mid(Temp, 1, Math.Max(Position, 0))).Trim
                    StreetName = Trim(Mid(Temp, Math.Max(Position, 0) + 1, 50)).Trim
                    Direction = "1"
                    CrossStreet = ""
                    ' '12A MAIN ST' keeps the name MAIN ST and drops 12A, because 12A holds a
                    ' digit. 'OLD MILL RD' has no digit, so the whole text becomes the name. Both
                    ' cases clear StreetNumber.
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(Temp, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If

                'street prefix
                If Mid(StreetName, 1, 2).Contains("N ") = True Then
                    ' The prefix tests run in sequence on the shortened name, so the last match
                    ' wins. For example, 'N E MAIN' loses N here and then E below, ending with
                    ' prefix E and name MAIN. The two-character window must equal the letter plus
                    ' a space, so NORTH RD is untouched.
                    StreetPrefix = "N"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("S ") = True Then
                    StreetPrefix = "S"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("E ") = True Then
                    StreetPrefix = "E"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("W ") = True Then
                    StreetPrefix = "W"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NE ") = True Then
                    ' Two-letter prefixes need their own tests, because the two-character window
                    ' of 'NE MAIN' is NE, which no single-letter test matches.
                    StreetPrefix = "NE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NW ") = True Then
                    StreetPrefix = "NW"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SE ") = True Then
                    StreetPrefix = "SE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SW ") = True Then
                    StreetPrefix = "SW"
                    StreetName = Mid(StreetName, 4).Trim
                End If

                'street suffix and street TYPE
                Length = StreetName.Length
                ' Length is measured once for all eight suffix tests. After one of them shortens
                ' the name, the later tests start past its new end, where Mid returns an empty
                ' string, so at most one suffix is removed. 'MAIN ST NE' (10 characters) reads '
                ' NE' at position 8, giving suffix NE and name MAIN ST.
                If Length >= 4 Then
                    If Mid(StreetName, Length - 2, 3) = " NE" Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If
                    If Mid(StreetName, Length - 2, 3) = " NW" Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If
                    If Mid(StreetName, Length - 2, 3) = " SE" Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If
                    If Mid(StreetName, Length - 2, 3) = " SW" Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If

                    If Mid(StreetName, Length - 1, 2).Contains(" N") = True Then
                        ' A single-letter suffix needs a space before it, so 'MAIN ST N' gives
                        ' suffix N and name MAIN ST.
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If
                    If Mid(StreetName, Length - 1, 2).Contains(" S") = True Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If
                    If Mid(StreetName, Length - 1, 2).Contains(" E") = True Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If
                    If Mid(StreetName, Length - 1, 2).Contains(" W") = True Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If

                    ' Length is read again so the type tests see the name after suffix removal.
                    Length = StreetName.Length
                    If Length >= 4 Then
                        ' The last word becomes the type when it has two, three or four
                        ' characters, found by where the last space sits. 'MAIN ST' gives ST, 'OAK
                        ' AVE' gives AVE and 'MAIN BLVD' gives BLVD, each leaving the name before
                        ' the space. A numeric last word such as 22 in 'ROUTE 22' stays in the
                        ' name.
                        If Mid(StreetName, Length - 2, 1).Contains(" ") = True Then
                            StreetType = Mid(StreetName, Length - 1, 2).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, Length - 3).Trim
                            End If
                        ElseIf Mid(StreetName, Length - 3, 1).Contains(" ") = True Then
                            StreetType = Mid(StreetName, Length - 2, 3).Trim
                            ' A three-character type of exactly 31F is cleared and stays in the
                            ' name.
                            If Mid(StreetType, 1, 3).Trim = "31F" Then
                                StreetType = ""
                            ElseIf IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, Length - 4).Trim
                            End If
                        ElseIf Length >= 5 AndAlso Mid(StreetName, Length - 4, 1).Contains(" ") = True Then
                            ' The Length >= 5 guard keeps the Mid start at 1 or more, because Mid
                            ' throws for a start below 1.
                            StreetType = Mid(StreetName, Length - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, Length - 5).Trim
                            End If
                        End If

                    End If
                End If

                ' Clears a numeric type left by the tests above, such as 22, while the number
                ' stays part of StreetName.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read incident description
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Event Type Code:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                ' The first colon ends the label, and up to 50 characters after it form the
                ' description.
                Position = Temp.IndexOf(":")
                Description = Trim(Mid(Temp, Position + 2, 50)).Trim
            End If

            Length = Description.Length
            If Length > 5 AndAlso Description.Contains(vbTab) = True Then
                ' With six or more characters before the first tab, only that leading text is
                ' kept, so 'FIRE ALARM', a tab and a code give FIRE ALARM. With five or fewer, Mid
                ' starts at the tab itself and the trim drops it, so 'AB', a tab and 'FIRE ALARM'
                ' give FIRE ALARM.
                Position = Description.IndexOf(vbTab)
                If Position > 5 Then
                    Description = Trim(Mid(Description, 1, Position)).Trim
                Else
                    Description = Trim(Mid(Description, Position + 1, 50)).Trim
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read caller name
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Caller Name:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                Position = Temp.IndexOf(":")
                ' Up to 25 characters after the first colon, trimmed.
                CallerName = Trim(Mid(Temp, Position + 2, 25)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read caller number
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Caller Phone Number:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                Position = Temp.IndexOf(":")
                ' Up to 20 characters after the first colon, trimmed.
                CallerPhone = Trim(Mid(Temp, Position + 2, 20)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read municipality
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Municipality:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            ' The extra Contains test keeps a non-matching fallback line from being read as the
            ' municipality. In that case Municipality stays empty.
            If Length > 10 AndAlso Temp.Contains("Municipality:") Then
                Position = Temp.IndexOf(":")
                Municipality = Trim(Mid(Temp, Position + 2, 20)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read close time
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Clear Time:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            ' This second read of the clear line repeats the time and date parse but leaves
            ' ReportYear as set by the first one. Its dates seed the dispatch, enroute and onscene
            ' dates again right before the unit scan.
            If Length > 10 Then
                CloseTime = Trim(Mid(Temp, Length - 8, 6)).Trim
                Position = Temp.IndexOf("-")
                CloseDate = CDate(Trim(Mid(Temp, Position - 2, 11)).Trim)
                CloseDate = CloseDate.ToShortDateString
            End If

            DispatchDate = CloseDate
            EnrouteDate = CloseDate
            OnsceneDate = CloseDate

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CLOSE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read Dispatch / enroute / onscene times
        Try
            ' Split keeps spaces, so "46T5, 46E1" yields " 46E1", and only text with that leading
            ' space matches. An empty list yields one empty string, which matches only where no
            ' letter or digit stands on either side, e.g. between two tabs.
            Dim ApparatusList As String() = Split(ApparatusTextBox.Text, ",")
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Assigned Units:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            ' Scans every line after Assigned Units: to the end of the message, testing each line
            ' for all three statuses.
            Do Until N >= Count
                Temp = CStr(RawIncidentListBox.Items.Item(N))

                'read Dispatch time
                Try
                    For Each Apparatus In ApparatusList
                        ' The status code must follow a tab, e.g. a tab then DP. A line is used
                        ' only when LineHasUnit accepts it for one of the configured units. A read
                        ' failure in this block is ignored, and DispatchDate keeps its last value.
                        If LineHasUnit(Temp, Apparatus) = True And Temp.Contains(vbTab + "DP") = True Then
                            Position = Temp.IndexOf(":")
                            ' String comparison keeps the earliest time across matching lines,
                            ' because zero-padded HH:MM text orders like the clock: 09:05 sorts
                            ' before 14:35. Mid at Position - 2 starts three characters before the
                            ' first colon, giving ' 14:35' from a time written 14:35:22.
                            If DispatchTime > Trim(Mid(Temp, Position - 2, 6)).Trim = True Or DispatchTime = "" Then
                                DispatchTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            End If

                            ' The date is replaced by every matching line, so it comes from the
                            ' last such line even though the time is the earliest.
                            Position = Temp.IndexOf("-")
                            DispatchDate = CDate(Trim(Mid(Temp, Position - 2, 11)).Trim)
                            DispatchDate = DispatchDate.ToShortDateString
                        End If
                    Next
                Catch
                End Try

                'read enroute time
                Try
                    For Each Apparatus In ApparatusList
                        If LineHasUnit(Temp, Apparatus) = True And Temp.Contains(vbTab + "ER") = True Then
                            Position = Temp.IndexOf(":")
                            If EnrouteTime > Trim(Mid(Temp, Position - 2, 6)).Trim = True Or EnrouteTime = "" Then
                                EnrouteTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            End If

                            Position = Temp.IndexOf("-")
                            EnrouteDate = CDate(Trim(Mid(Temp, Position - 2, 11)).Trim)
                            EnrouteDate = EnrouteDate.ToShortDateString
                        End If
                    Next
                Catch
                    ' When a date or time cannot be read, the enroute date falls back to the
                    ' dispatch date. A time set before the failure is kept.
                    EnrouteDate = DispatchDate
                End Try

                'read onscene time
                Try
                    For Each Apparatus In ApparatusList
                        If LineHasUnit(Temp, Apparatus) = True And Temp.Contains(vbTab + "AR") = True Then
                            Position = Temp.IndexOf(":")
                            If OnsceneTime > Trim(Mid(Temp, Position - 2, 6)).Trim = True Or OnsceneTime = "" Then
                                OnsceneTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            End If

                            Position = Temp.IndexOf("-")
                            OnsceneDate = CDate(Trim(Mid(Temp, Position - 2, 11)).Trim)
                            OnsceneDate = OnsceneDate.ToShortDateString
                        End If
                    Next
                Catch
                    ' When a date or time cannot be read, the onscene date falls back to the
                    ' enroute date.
                    OnsceneDate = EnrouteDate
                End Try

                N = N + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        'read incident notes
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            ' The whole message, each line trimmed and joined with CRLF. It is stored in RipAndRun.
            Do Until N >= Count
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                Naritive = Naritive & Trim(Temp) & vbCrLf
                N = N + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' This path does not call LookupZipCode. The NFIRS number must exist before
        ' CheckForDuplicates queries on it.
        GetMaxIncidentNumber()
        ' The incident is shown before the duplicate check, so duplicates also appear in
        ' IncidentListBox.
        PopulateIncidentListBox()
        CheckForDuplicates()
        ' Inserts the row unless CheckForDuplicates set DuplicateIncident.
        UpdateDatabase()
    End Sub

    ''' <summary>
    ''' Parses one Ixsatra County message into the form fields, which are reset first, then numbers
    ''' it, looks up the zip, shows it, checks for duplicates and inserts it.
    ''' </summary>
    Private Sub ParseIncidentIxsatra()
        'parse the email into its requisit fields for inserting into the database
        Dim Temp As String = ""
        Dim Position As Integer = 0
        Dim Length As Integer = 0
        Dim Count As Integer = RawIncidentListBox.Items.Count
        Dim N As Integer = 1
        ' Unlike the Caldavel parser, this one resets IncidentNumber to an empty string.
        ' GetMaxIncidentNumber sets it before it is used.
        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        ReportYear = String.Empty
        Description = String.Empty
        LocationName = String.Empty
        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Municipality = String.Empty
        ' State is seeded here, and LookupZipCode may replace it.
        State = "NY"
        ZipCode = String.Empty
        CrossStreet = String.Empty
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

        'read report title
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Unit RunTimes") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Temp.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' The text box value is converted, incremented and written back, counting
                ' second-sender messages that lack a Unit RunTimes line.
                UnknowSenderCountTextBox.Text = CDbl(UnknowSenderCountTextBox.Text) + 1
                ' Nothing is stored, and IncidentStoreFailed stays False, so the mail loop deletes
                ' the message.
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'read incident dispatch time
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            ' Either label is accepted. With neither present, the loop falls back as described for
            ' the Caldavel parser and the length test below decides.
            Do Until Temp.Contains("Date/Time Reported:") = True Or Temp.Contains("Date/Time:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                Position = Temp.IndexOf(":")
                ' The first colon follows the label, so for 'Date/Time Reported: 14:35 12/31/23'
                ' the six characters after it trim to 14:35.
                DispatchTime = Trim(Mid(Temp, Position + 2, 6)).Trim
                Position = Temp.LastIndexOf("/")
                ' Mid starts at 1-based Position - 4, five characters before the last slash, so
                ' the eight characters read end two after that slash, e.g. 12/31/23.
                DispatchDate = CDate(Trim(Mid(Temp, Position - 4, 8)).Trim)
                DispatchDate = DispatchDate.ToShortDateString
                ReportYear = DispatchDate.ToString("yy")
                ' Enroute, onscene and close dates start as the dispatch date, and the run-times
                ' scan replaces them.
                EnrouteDate = DispatchDate
                OnsceneDate = DispatchDate
                CloseDate = DispatchDate
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'read local incident number
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Incident #:") = True Or Temp.Contains("Incident:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            If Length > 10 Then
                Position = Temp.IndexOf(":")
                ' Up to 10 characters are kept, starting right after the first colon.
                LocalIncidentNumber = Trim(Mid(Temp, Position + 2, 10)).Trim
                ' The first two characters of the local number replace the year taken from the
                ' dispatch date. A number starting with 23 gives ReportYear 23 and NFIRS numbers
                ' starting with 23.
                ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'read Incident Address
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Address:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            ' The Contains test stops a fallback line from being parsed as an address. Only the
            ' text after the first colon, up to 50 characters, is used.
            If Length > 10 AndAlso Temp.Contains("Address:") Then
                Position = Temp.IndexOf(":")
                Temp = Trim(Mid(Temp, Position + 2, 50)).Trim
                ' Everything from the first semicolon on is dropped, so '12 MAIN ST; more text'
                ' becomes 12 MAIN ST.
                If Temp.Contains(";") Then
                    Position = Temp.IndexOf(";")
                    Temp = Trim(Mid(Temp, 1, Position)).Trim
                End If

                ' "&" marks an intersection, handled like the slash in the Caldavel parser.
                If Temp.Contains("&") Then
                    ' Mid from Position + 2 starts just after the ampersand, and up to 25
                    ' characters trim to the cross street.
                    Position = Temp.IndexOf("&")
                    StreetName = Trim(Mid(Temp, 1, Position)).Trim
                    CrossStreet = Trim(Mid(Temp, Position + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    Position = Temp.IndexOf(" ")
                    StreetNumber = Trim(Mid(Temp, 1, Math.Max(Position, 0))).Trim
                    StreetName = Trim(Mid(Temp, Math.Max(Position, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    Direction = "1"
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(Temp, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If

                'street prefix
                If Mid(StreetName, 1, 2).Contains("N ") = True Then
                    ' Prefix, suffix and type handling follow the same rules and worked cases as
                    ' in ParseIncident.
                    StreetPrefix = "N"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("S ") = True Then
                    StreetPrefix = "S"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("E ") = True Then
                    StreetPrefix = "E"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("W ") = True Then
                    StreetPrefix = "W"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NE ") = True Then
                    StreetPrefix = "NE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NW ") = True Then
                    StreetPrefix = "NW"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SE ") = True Then
                    StreetPrefix = "SE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SW ") = True Then
                    StreetPrefix = "SW"
                    StreetName = Mid(StreetName, 4).Trim
                End If

                'street suffix and street TYPE
                Length = StreetName.Length
                If Length >= 4 Then
                    If Mid(StreetName, Length - 2, 3) = " NE" Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If
                    If Mid(StreetName, Length - 2, 3) = " NW" Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If
                    If Mid(StreetName, Length - 2, 3) = " SE" Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If
                    If Mid(StreetName, Length - 2, 3) = " SW" Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, Length - 3).Trim
                    End If

                    If Mid(StreetName, Length - 1, 2).Contains(" N") = True Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If
                    If Mid(StreetName, Length - 1, 2).Contains(" S") = True Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If
                    If Mid(StreetName, Length - 1, 2).Contains(" E") = True Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If
                    If Mid(StreetName, Length - 1, 2).Contains(" W") = True Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, Length - 2).Trim
                    End If

                    Length = StreetName.Length
                    If Length >= 4 Then
                        If Mid(StreetName, Length - 2, 1).Contains(" ") = True Then
                            StreetType = Mid(StreetName, Length - 1, 2).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, Length - 3).Trim
                            End If
                        ElseIf Mid(StreetName, Length - 3, 1).Contains(" ") = True Then
                            ' There is no 31F exception here, so any non-numeric three-character
                            ' last word is taken as the type.
                            StreetType = Mid(StreetName, Length - 2, 3).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, Length - 4).Trim
                            End If
                        ElseIf Length >= 5 AndAlso Mid(StreetName, Length - 4, 1).Contains(" ") = True Then
                            StreetType = Mid(StreetName, Length - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, Length - 5).Trim
                            End If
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

        'read incident description
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until Temp.Contains("Nature Description:") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Length = Temp.Length

            ' The first colon ends the label, and up to 50 characters after it form the
            ' description. No tab trimming is done in this parser.
            If Length > 10 Then
                Position = Temp.IndexOf(":")
                Description = Trim(Mid(Temp, Position + 2, 50)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'read Dispatch / enroute / onscene times
        Try
            ' Uses the list bound to ApparatusList, the same list the Caldavel parser uses.
            Dim ApparatusList As String() = Split(ApparatusTextBox.Text, ",").Select(Function(apparatusEntry) apparatusEntry.Trim).ToArray()
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            ' The scan starts right after the Unit RunTimes line, the same label the title step
            ' required.
            Do Until Temp.Contains("Unit RunTimes") = True Or N >= Count - 1
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                N = N + 1
            Loop

            Do Until N >= Count
                Temp = CStr(RawIncidentListBox.Items.Item(N))

                'read Dispatch time
                Try
                    For Each Apparatus In ApparatusList
                        ' Dispatch uses LineStartsWithUnit, while the other statuses use
                        ' LineHasUnit. There is no earliest-time test here, so the last matching
                        ' DISP line sets DispatchTime.
                        If LineStartsWithUnit(Temp, Apparatus) And Temp.Contains("DISP") = True Then
                            Position = Temp.IndexOf(":")
                            DispatchTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            Position = Temp.IndexOf("/")
                            ' The first slash is used. Starting three characters before it, nine
                            ' characters give ' 12/31/23', which trims to 12/31/23.
                            DispatchDate = CDate(Trim(Mid(Temp, Position - 2, 9)).Trim)
                            DispatchDate = DispatchDate.ToShortDateString
                        End If
                    Next
                    ' This runs for every line. A date whose status time is not yet set follows
                    ' DispatchDate.
                    If EnrouteTime = "" Then EnrouteDate = DispatchDate
                    If OnsceneTime = "" Then OnsceneDate = DispatchDate
                    If CloseTime = "" Then CloseDate = DispatchDate
                Catch
                End Try

                'read enroute time
                Try
                    For Each Apparatus In ApparatusList
                        If LineHasUnit(Temp, Apparatus) = True And Temp.Contains("ENRT") = True Then
                            Position = Temp.IndexOf(":")
                            ' Keeps the earliest enroute time among matching lines, using the same
                            ' string comparison as the Caldavel scan.
                            If EnrouteTime > Trim(Mid(Temp, Position - 2, 6)).Trim = True Or EnrouteTime = "" Then
                                EnrouteTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            End If

                            Position = Temp.IndexOf("/")
                            EnrouteDate = CDate(Trim(Mid(Temp, Position - 2, 9)).Trim)
                            EnrouteDate = EnrouteDate.ToShortDateString
                        End If
                    Next
                Catch
                    ' A failed read sets the enroute date back to the dispatch date.
                    EnrouteDate = DispatchDate
                End Try

                'read onscene time
                Try
                    For Each Apparatus In ApparatusList
                        If LineHasUnit(Temp, Apparatus) = True And Temp.Contains("ARRVD") = True Then
                            Position = Temp.IndexOf(":")
                            If OnsceneTime > Trim(Mid(Temp, Position - 2, 6)).Trim = True Or OnsceneTime = "" Then
                                OnsceneTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            End If

                            Position = Temp.IndexOf("/")
                            OnsceneDate = CDate(Trim(Mid(Temp, Position - 2, 9)).Trim)
                            OnsceneDate = OnsceneDate.ToShortDateString
                        End If
                    Next
                Catch
                    OnsceneDate = EnrouteDate
                End Try

                'read close time
                Try
                    For Each Apparatus In ApparatusList
                        If LineHasUnit(Temp, Apparatus) = True And Temp.Contains("COMP") = True Then
                            Position = Temp.IndexOf(":")
                            ' The comparison is reversed here, so CloseTime keeps the latest time
                            ' among matching COMP lines: 15:10 wins over 14:50.
                            If CloseTime < Trim(Mid(Temp, Position - 2, 6)).Trim = True Or CloseTime = "" Then
                                CloseTime = Trim(Mid(Temp, Position - 2, 6)).Trim
                            End If

                            Position = Temp.IndexOf("/")
                            CloseDate = CDate(Trim(Mid(Temp, Position - 2, 9)).Trim)
                            CloseDate = CloseDate.ToShortDateString
                        End If
                    Next
                Catch
                    ' A failed read sets the close date to the onscene date.
                    CloseDate = OnsceneDate
                End Try
                N = N + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'read incident notes
        Try
            N = 0
            Temp = ""
            Length = 0
            Position = 0

            Temp = CStr(RawIncidentListBox.Items.Item(N))
            Do Until N >= Count
                Temp = CStr(RawIncidentListBox.Items.Item(N))
                Naritive = Naritive & Trim(Temp) & vbCrLf
                N = N + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        GetMaxIncidentNumber()
        ' LookupZipCode runs before display and insert, so the zip code it finds reaches both
        ' IncidentListBox and the new row.
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()
    End Sub

    ''' <summary>
    ''' Reads the highest IncidentNFIRS for this customer whose first two characters equal
    ''' ReportYear, and sets IncidentNumber to one more. The parsers call this before
    ''' CheckForDuplicates, which queries on the result.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        'Read MAX incident number from current DB so this incident can be given a unique NFIRS number
        Try
            ' Default when the query finds nothing or fails: ReportYear followed by 00001, e.g.
            ' 2300001 for year 23.
            IncidentNumber = ReportYear & "00001"

            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Query As String = ""
            MysqlConn.Open()
            Query = "SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Left(IncidentNFIRS,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim command As New MySqlCommand(Query, MysqlConn)
            command.Parameters.AddWithValue("@ReportYear", ReportYear)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' ExecuteScalar runs twice, once for the test and once for the value. With no matching
            ' rows MAX returns DBNull, which is not numeric, so the default stays.
            If IsNumeric(command.ExecuteScalar) = True Then
                ' The stored maximum is converted to Integer and raised by one, e.g. 2300041 gives
                ' 2300042. A value beyond Integer range throws, the catch logs it, and the default
                ' stands.
                Dim MaxIncidentNumber As Integer = command.ExecuteScalar
                MaxIncidentNumber = MaxIncidentNumber + 1
                IncidentNumber = MaxIncidentNumber.ToString
            End If
            MysqlConn.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Any row for this customer with the same local number or the same NFIRS number counts as a
    ''' duplicate.
    ''' </summary>
    Private Sub CheckForDuplicates()
        'does this local incident number exist in the current database?
        Try
            DuplicateIncident = False
            ' With a local number shorter than 2 characters, no check runs and DuplicateIncident
            ' stays False. The same holds if the query throws.
            If LocalIncidentNumber.Length >= 2 Then

                Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()

                Dim Query As String = "SELECT LocalIncidentNumber, IncidentNFIRS  FROM Incidents WHERE (LocalIncidentNumber = @LocalIncidentNumber OR IncidentNFIRS = @IncidentNFIRS) AND Customers_CustomerID = @CustomerID"

                Dim command As New MySqlCommand(Query, MysqlConn)
                command.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                command.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' CommandBehavior.CloseConnection makes closing the reader close the connection as
                ' well.
                Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    'this incident already exists
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If

                reader.Close()
                MysqlConn.Close()
                command.Dispose()
                MysqlConn.Dispose()
                End Using
            End If

        Catch ex As Exception
            ' A failed check sets IncidentStoreFailed, and UpdateDatabase never clears it, so the
            ' message stays on the server even if the insert then succeeds.
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Matches Municipality against the customer's City_ZipCodeList rows. With several matches the
    ''' last row read wins, and with none State and ZipCode keep their values. A municipality under
    ''' 2 characters skips the query.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim Query As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.City = @City"
                Dim command As New MySqlCommand(Query, MysqlConn)
                command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                command.Parameters.AddWithValue("@City", Municipality)
                Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read
                        State = reader("State").ToString
                        ZipCode = reader("ZipCode").ToString
                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                command.Dispose()
                MysqlConn.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Appends one block per incident, ending in a blank line, so the list grows across a run until
    ''' GetMailButton_Click clears it.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        'add incident data to the display for the user to review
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

            ' Logs the import before the database step, so this line also appears for duplicates
            ' and failed inserts.
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Imported")
            Refresh()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the parsed fields unless DuplicateIncident is set. Any
    ''' exception sets IncidentStoreFailed, so the mail loop keeps the message for a later run.
    ''' </summary>
    Private Sub UpdateDatabase()
        Dim query As String
        Try
            ' A duplicate is logged and skipped without touching IncidentStoreFailed, so the mail
            ' loop still deletes the message.
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")

                Exit Sub
            Else

                Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                query = "INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber, " _
                & "DispatchDateNFIRS, DispatchTimeNFIRS, " _
                & "EnrouteDateNFIRS, EnrouteTimeNFIRS, " _
                & "OnSceneDateNFIRS, OnsceneTimeNFIRS, " _
                & "CloseDateNFIRS, CloseTimeNFIRS, " _
                & "LocNumberPost, LocPrefix, LocStreetName, LocSuffix, LocStreetType, LocCrossStreet, " _
                & "IncidentDescription, Name, Phone, " _
                & "City, State, ZipCode, " _
                & "Appartment, RipAndRun, Direction, " _
                & "MyFDIDNumber, MyState) VALUES  " _
                & "(@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, " _
                & "@DispatchDate, @DispatchTime, " _
                & "@EnrouteDate, @EnrouteTime , " _
                & "@OnSceneDate, @OnsceneTime, " _
                & "@CloseDate, @CloseTime, " _
                & "@StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @CrossStreet, " _
                & "@IncidentDescription, @CallerName, @CallerPhoneNumber, " _
                & "@City, @State, @ZipCode, " _
                & "@Appartment, @RipAndRun, @Direction, " _
                & "@MyFDIDNumber, @MyState)"

                Dim oCmd As MySqlCommand = New MySqlCommand(query, MysqlConn)
                oCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarString).Value = GlobalCustomerID
                oCmd.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarString).Value = IncidentNumber
                oCmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarString).Value = LocalIncidentNumber

                ' Dates are sent as Date values and times as text, so times go in as HH:MM
                ' strings.
                oCmd.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
                oCmd.Parameters.Add("@DispatchTime", MySqlDbType.VarString).Value = DispatchTime

                oCmd.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
                oCmd.Parameters.Add("@EnrouteTime", MySqlDbType.VarString).Value = EnrouteTime

                oCmd.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
                oCmd.Parameters.Add("@OnsceneTime", MySqlDbType.VarString).Value = OnsceneTime

                oCmd.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
                oCmd.Parameters.Add("@CloseTime", MySqlDbType.VarString).Value = CloseTime

                oCmd.Parameters.Add("@StreetNumber", MySqlDbType.VarString).Value = StreetNumber
                oCmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarString).Value = StreetPrefix
                oCmd.Parameters.Add("@StreetName", MySqlDbType.VarString).Value = StreetName
                oCmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarString).Value = StreetSuffix
                oCmd.Parameters.Add("@StreetType", MySqlDbType.VarString).Value = StreetType
                oCmd.Parameters.Add("@CrossStreet", MySqlDbType.VarString).Value = CrossStreet

                oCmd.Parameters.Add("@IncidentDescription", MySqlDbType.VarString).Value = Description
                oCmd.Parameters.Add("@CallerName", MySqlDbType.VarString).Value = CallerName
                oCmd.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarString).Value = CallerPhone

                oCmd.Parameters.Add("@City", MySqlDbType.VarString).Value = Municipality
                ' State and MyState are sent as the fixed value NY, so the State field filled by
                ' LookupZipCode does not reach the row.
                oCmd.Parameters.Add("@State", MySqlDbType.VarString).Value = "NY"
                oCmd.Parameters.Add("@ZipCode", MySqlDbType.VarString).Value = ZipCode

                oCmd.Parameters.Add("@Appartment", MySqlDbType.VarString).Value = Apt
                oCmd.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
                oCmd.Parameters.Add("@Direction", MySqlDbType.VarString).Value = Direction
                oCmd.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarString).Value = FDID
                oCmd.Parameters.Add("@MyState", MySqlDbType.VarString).Value = "NY"

                ' The connection opens only after all parameters are set, and Using disposes it on
                ' every path.
                MysqlConn.Open()

                oCmd.ExecuteNonQuery()
                MysqlConn.Close()
                End Using

                LogListBox.Items.Add("Database updated successfully")
                LogListBox.Items.Add("")

            End If

        Catch ex As Exception
            ' Set on any failure to build or run the insert. The mail loop reads it after
            ' ReadIncident returns.
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending value, EndEdit pushes binding-source edits
    ''' into the FireStation row, and UpdateAll writes changed rows back. This saves the settings
    ''' that were loaded at startup, and Beep signals success.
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
    ''' Applies the same Admin switch as load, based on SubjectFilterTextBox, but leaves
    ''' ParseIncidentButton2 as it is.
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
    ''' Clears the three lists and reloads frmIncidents when its window exists. No message is read
    ''' or parsed here.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Refresh()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as ParseIncidentButton_Click.
    ''' </summary>
    Private Sub ParseIncidentButton2_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton2.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Refresh()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on FormClosing: if the frmIncidents window exists, it is enabled and shown again so the
    ''' user returns to it.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' After the form has closed, its resources are released through the base Dispose.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub
End Class
