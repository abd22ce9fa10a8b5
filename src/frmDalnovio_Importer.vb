' Pulls incident e-mails from a POP3 mailbox, turns each accepted message into incident fields and
' inserts one row per incident into the MySQL Incidents table. GetMailButton_Click filters
' messages by sender and subject and writes each accepted body to MessageFilePath. ReadIncident
' loads that file line by line into RawIncidentListBox, and ParseIncident reads only that list
' box. ParseIncident fills the form's Friend fields, then calls GetMaxIncidentNumber,
' LookupZipCode, PopulateIncidentListBox, CheckForDuplicates and UpdateDatabase in that order, and
' each of these reads those fields. The DuplicateIncident and IncidentStoreFailed flags carry
' results back, and the mail loop deletes a processed message only when IncidentStoreFailed is
' False.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports MailBee.ImapMail
Imports MailBee.Security
Imports MailBee
Imports MailBee.Pop3Mail

Public Class frmDalnovio_Importer

    ''' <summary>
    ''' These initialisers run once, when the form instance is created, so values changed on the
    ''' login form later are not seen here.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' This file is the single hand-off between the mail loop, which writes it, and ReadIncident,
    ''' which reads it. Each accepted message overwrites it.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment is saved to this one path with overwrite on, so after a message only its
    ''' last attachment remains.
    ''' </summary>
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' GetMaxIncidentNumber sets this to ReportYear followed by "00001" or to the stored maximum
    ''' plus one. CheckForDuplicates and UpdateDatabase then read it.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty '11 digits
    ''' <summary>
    ''' Filled from the "Incident #" line. Its first two characters become ReportYear.
    ''' </summary>
    Friend LocalIncidentNumber As String = String.Empty '20 digits
    Friend ReportYear As String = String.Empty
    ''' <summary>
    ''' ParseIncident resets each date to the default Date value. Times are kept as strings such as
    ''' "13:05" and are compared as text, so they must be zero-padded to order correctly.
    ''' </summary>
    Friend DispatchDate As Date
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    Friend Municipality As String = String.Empty
    Friend State As String = String.Empty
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
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' "1" for a single street address, "2" when the address is an intersection written with
    ''' "&amp;".
    ''' </summary>
    Friend Direction As String = String.Empty
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Set by CheckForDuplicates. When it is True, UpdateDatabase skips the insert.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Reset at the start of ReadIncident and set by CheckForDuplicates or UpdateDatabase when they
    ''' throw. GetMailButton_Click reads it to decide whether to delete the message.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            'Set license key
            MailBee.[Global].LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' CInt throws when GlobalCustomerID is not numeric. The Catch then shows "Load Error"
            ' and returns before the database test, so GetMailButton stays as the designer left
            ' it.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(GlobalCustomerID))

            ' A subject filter of exactly "Admin" switches the form to manual mode. Mail retrieval
            ' is hidden and the button that reparses the saved message file is shown.
            If SubjectLineFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' Runs last, so GetMailButton is enabled only after a connection to the database has
            ' opened.
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub


    ''' <summary>
    ''' Opens and closes a connection only as a probe. The button is disabled first, so it stays
    ''' disabled if Open throws, and the user sees both the log line and a message box.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim MySqlConn As MySqlConnection
            MySqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConn.Open()
            MySqlConn.Close()
            MySqlConn.Dispose()

            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True

            Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        ' Declared outside the Try so the Finally block can still disconnect a session that failed
        ' partway.
        Dim objPop3 As Pop3 = Nothing
        Try
            'Check for newtork connection
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Clear the logs and counters
            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Refresh()

            'Declare new instance of Pop3
            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()
            objPop3 = New Pop3
            ' Replaced by the server's message count once login succeeds.
            Dim MsgCount As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim PopUser As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectLine As String = SubjectLineFilterTextBox.Text
            Dim PopServerPort As Integer = Convert.ToInt32(popPortNumber.Value)
            Dim EmailFrom As String = String.Empty
            Dim EmailTo As String = String.Empty
            Dim EmailSubject As String = String.Empty
            Dim DeletedCount As Integer = 0
            Dim ProcessedCount As Integer = 0
            Dim ProcessLimit As Integer = 25
            Dim POPLogPath = ApplicationPath & "\Data\POP_log.txt"

            ' MailBee writes its session log to Data\POP_log.txt and clears it at each run.
            ' DisableOnException turns logging off after an exception.
            objPop3.Log.Enabled = True
            objPop3.Log.Filename = POPLogPath
            objPop3.Log.DisableOnException = True
            objPop3.Log.Clear()
            Cursor = Cursors.WaitCursor
            objPop3.Connect(PopHost, PopServerPort, False)
            objPop3.Login(PopUser, Password)

            ' If Connect or Login throws, control goes to the outer Catch, which logs the error.
            ' The Finally block then re-enables the button.
            MsgCount = objPop3.InboxMessageCount
            InboxCountTextBox.Text = MsgCount.ToString

            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Refresh()

            If MsgCount > 0 Then
                If MsgCount <= 25 Then ProcessLimit = MsgCount

                ' In POP3 a deletion only marks a message within the session, so the numbers 1 to
                ' ProcessLimit keep pointing at the same messages while the loop runs.
                For popindex = 1 To ProcessLimit
                    ' The header is downloaded once for each of the three fields read.
                    EmailFrom = objPop3.DownloadMessageHeader(popindex).From.Email.Trim
                    EmailTo = objPop3.DownloadMessageHeader(popindex).To.AsString.Trim
                    EmailSubject = objPop3.DownloadMessageHeader(popindex).Subject.Trim

                    LogListBox.Items.Add("From: " & EmailFrom)
                    LogListBox.Items.Add("Subject: " & EmailSubject)

                    ' Sender matching ignores case and must equal the whole address. An empty
                    ' AcceptEmailFrom accepts every sender.
                    If EmailFrom.ToLower = AcceptEmailFrom.ToLower Or AcceptEmailFrom = "" Then
                        ' Subject matching is a case-sensitive substring test. An empty filter
                        ' accepts every subject.
                        If EmailSubject.Contains(SubjectLine) Or SubjectLine = "" Then
                            ' Declared as Object, so MakePlainBodyFromHtmlBody, bodyPlainText,
                            ' HasAttachments and attachments are resolved at run time.
                            Dim MailMessage As Object = objPop3.DownloadEntireMessage(popindex)
                            ' Builds the plain-text body from the HTML part, so the parser always
                            ' works on plain lines.
                            MailMessage.MakePlainBodyFromHtmlBody()
                            Dim MSG_Body As String = MailMessage.bodyPlainText.Trim

                            'Save message body to text file
                            Try
                                ' Creates an empty file on first use. FileOpen in Output mode
                                ' below would also create it.
                                If Not File.Exists(MessageFilePath) Then
                                    File.Create(MessageFilePath).Dispose()
                                End If

                                ' Output mode overwrites, so the file holds only the current
                                ' message, and ReadIncident parses this file. If the write fails,
                                ' the message is left for the next run.
                                FileOpen(3, MessageFilePath, OpenMode.Output)
                                PrintLine(3, MSG_Body)
                                FileClose(3)
                            Catch ex As Exception
                                LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                ' Skips parsing, deletion and the processed counter, so the
                                ' message stays in the mailbox for the next run.
                                Continue For
                            End Try

                            'Save message attachments
                            Try
                                If Not File.Exists(AttachmentFilePath) Then
                                    File.Create(AttachmentFilePath).Dispose()
                                End If

                                If MailMessage.HasAttachments Then
                                    For Each Attach As MailBee.Mime.Attachment In MailMessage.attachments
                                        ' A failure here is only logged. The incident is still
                                        ' parsed from the body that was already saved.
                                        Attach.Save(AttachmentFilePath, True)
                                    Next
                                End If

                            Catch ex As Exception
                                LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                            End Try

                            ' ReadIncident handles its own errors. The message is deleted unless
                            ' its duplicate check or insert failed; it is counted as processed.
                            ReadIncident()

                            'Delete processed message
                            If Not IncidentStoreFailed Then objPop3.DeleteMessage(popindex)
                            ' Counted whether or not the store succeeded, so a message left in the
                            ' mailbox after a failed insert is still counted as processed.
                            ProcessedCount += 1
                            NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                            Refresh()

                        Else 'Incorrect Subject line...delete message
                            ' Messages with a wrong subject or an unknown sender are deleted at
                            ' once and share DeletedCount.
                            objPop3.DeleteMessage(popindex)
                            DeletedCount += 1
                            LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedCount.ToString
                            Refresh()
                        End If
                    Else 'Unknown sender, delete message
                        objPop3.DeleteMessage(popindex)
                        DeletedCount += 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")
                        UnknowSenderCountTextBox.Text = DeletedCount.ToString
                        Refresh()
                    End If
                    ' Shows how many of the messages counted at login are still untouched. For
                    ' example, 30 messages with 2 deleted and 5 processed shows 23.
                    InboxCountTextBox.Text = CStr(MsgCount - DeletedCount - ProcessedCount)
                    ' Lets the form repaint between messages. GetMailButton stays disabled, so a
                    ' second click cannot start another run during the loop.
                    Application.DoEvents()
                Next
                ' Errors on disconnect are ignored. The Finally block checks IsConnected before it
                ' tries again.
                Try
                    objPop3.Disconnect()
                Catch
                    'do nothing
                End Try
                ' Reloads the incident list on frmIncidents only when that form's window already
                ' exists.
                If frmIncidents.IsHandleCreated = True Then
                    'refresh incident list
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

        Catch ex As Exception
            ' After an error the loop ends for this run, and the Finally block re-enables the
            ' button and closes any open session.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        Finally
            GetMailButton.Enabled = True
            Try
                If objPop3 IsNot Nothing AndAlso objPop3.IsConnected Then objPop3.Disconnect()
            Catch
                'do nothing
            End Try
        End Try


    End Sub

    ''' <summary>
    ''' Loads the saved message into RawIncidentListBox, one item per line, and then parses it. A
    ''' missing or unreadable file shows a message box and skips parsing. IncidentStoreFailed then
    ''' stays False, so the mail loop deletes that message.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim MessageFile As New System.IO.StreamReader(MessageFilePath)
            Do While MessageFile.EndOfStream <> True
                RawIncidentListBox.Items.Add(MessageFile.ReadLine)
            Loop
            MessageFile.Close()
            MessageFile.Dispose()
            ParseIncident()

        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Each section searches RawIncidentListBox from row 0 for a label and cuts fixed-width text
    ''' with the 1-based Mid, using 0-based IndexOf positions. Failures in the run-times,
    ''' dispatch-date and incident-number sections end the parse without storing anything. Failures
    ''' in later sections are logged and parsing goes on.
    ''' </summary>
    Private Sub ParseIncident()
        Dim x As String = "" 'work string
        Dim n As Integer = 0
        Dim s As Integer = 0
        Dim TotalRows As Integer = RawIncidentListBox.Items.Count
        Dim RowIndex As Integer = 1
        Dim AddressPart As String

        'Clear old incident variables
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
        State = String.Empty
        ZipCode = String.Empty
        CrossStreet = String.Empty
        Apt = String.Empty
        ' Defaults to a single street address, and the address section switches it to "2" when it
        ' finds "&".
        Direction = "1"
        DispatchDate = #12:00:00 AM#
        DispatchTime = String.Empty
        EnrouteDate = #12:00:00 AM#
        EnrouteTime = String.Empty
        OnsceneDate = #12:00:00 AM#
        OnsceneTime = String.Empty
        CloseDate = #12:00:00 AM#
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty

        'Check for unit runtimes.  Makes sure this is the close
        Try
            ' Only messages with a "Unit RunTimes" section are imported. Other messages are
            ' counted, logged and dropped, and the mail loop still deletes them.
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            ' The search pattern used by every section: x starts at row 0, and when a match is
            ' found x holds that row and RowIndex is one past it. If nothing matches, x ends on
            ' the second-to-last row, so each section checks the label or the length afterwards.
            Do Until x.Contains("Unit RunTimes") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            s = x.Length
            If x.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Text plus 1 is a numeric addition in VB, so "3" becomes 4.
                UnknowSenderCountTextBox.Text += 1

                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'Highlight Dispatch Date& Time
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("Date/Time:") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            ' Example: for "Date/Time: 03/14/24 13:05:22" the last "/" is at index 16, and Mid(x,
            ' 12, 8) gives "03/14/24". That string converts to a Date under the current culture,
            ' and the ShortDateString round trip drops any time.
            s = x.Length
            If s > 10 Then
                DispatchTime = ""
                n = x.LastIndexOf("/")
                DispatchDate = Trim(Mid(x, n - 4, 8)).Trim
                DispatchDate = CDate(DispatchDate.ToShortDateString)

                ' The other three dates default to the dispatch date until the run-times section
                ' finds their own rows.
                EnrouteDate = DispatchDate
                OnsceneDate = DispatchDate
                CloseDate = DispatchDate
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try


        'Read the incident# and report year
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("Incident #") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            ' Example: for "Incident # 24-001234", "#" is at index 9, and Mid(x, 12, 20) skips the
            ' "#" and a space to give "24-001234". ReportYear is then "24".
            s = x.Length
            If s > 10 Then
                n = x.IndexOf("#")
                LocalIncidentNumber = Trim(Mid(x, n + 3, 20)).Trim
                ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        'Read Address
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("Address:") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            s = x.Length
            If s > 10 AndAlso x.Contains("Address:") Then
                n = x.IndexOf("Address:")
                ' Starts just after the colon of "Address:" and takes up to 50 characters. The
                ' outer Trim removes the leading space.
                AddressPart = Trim(Mid(x, n + 9, 50)).Trim
                s = AddressPart.Length

                ' Looks only for lowercase "apt", uses its last occurrence, and takes up to 8
                ' characters after it. The apartment text stays in AddressPart for the steps
                ' below.
                If s > 10 AndAlso AddressPart.Contains("apt") Then 'Highlight apartment
                    n = AddressPart.LastIndexOf("apt")
                    Apt = Trim(Mid(AddressPart, n + 4, 8)).Trim
                End If

                If AddressPart.Contains("Zone:") Then
                    n = AddressPart.IndexOf("Zone:")
                    ' Keeps only the text before the five characters that precede "Zone:". If
                    ' "Zone:" sits within the first five characters, the length is negative, Mid
                    ' throws and the Catch below logs an address error.
                    AddressPart = Trim(Mid(AddressPart, 1, n - 5)).Trim
                End If

                If AddressPart.Contains("&") Then
                    n = AddressPart.IndexOf("&")
                    ' An "&" marks an intersection. The street is everything before "&", the cross
                    ' street is up to 25 characters after it, and Direction is stored as "2"
                    ' instead of "1".
                    StreetName = Trim(Mid(AddressPart, 1, n)).Trim
                    CrossStreet = Trim(Mid(AddressPart, n + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    n = AddressPart.IndexOf(" ")
                    ' Splits at the first space. A first word that is not numeric blanks
                    ' StreetNumber, and with no digit in it the whole text is the street name.
                    ' With no space, n is -1 and Mid throws, leaving the street fields cleared.
                    StreetNumber = Trim(Mid(AddressPart, 1, n)).Trim
                    StreetName = Trim(Mid(AddressPart, n + 1, 50)).Trim
                    CrossStreet = ""
                    Direction = "1"

                    If Not IsNumeric(StreetNumber) Then
                        ' The Like pattern "#" matches any digit. "12A Main St" gives StreetNumber
                        ' "" and StreetName "Main St", while "Main St" keeps the whole text as
                        ' StreetName.
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(AddressPart, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If

                'Highlight street prefix
                If Mid(StreetName, 1, 2).Contains("N ") Then
                    StreetPrefix = "N"
                    StreetName = Mid(StreetName, 3).Trim
                End If

                ' Each prefix test reads the name left by the tests before it. A prefix such as "NE "
                ' never matches the one-letter tests, because its second character is not a space.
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

                ' The three-character window makes this an exact starts-with test for "NE ", and
                ' the same holds for the other two-letter prefixes below.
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

                'Highlight Street Suffix
                s = StreetName.Length
                If s >= 4 Then
                    ' Example: for "Main St NE", s is 10 and Mid(StreetName, 8, 3) is " NE", so
                    ' the suffix is "NE" and the name becomes "Main St".
                    If Mid(StreetName, s - 2, 3) = " NE" Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, s - 3).Trim
                    End If

                    If Mid(StreetName, s - 2, 3) = " NW" Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, s - 3).Trim
                    End If

                    If Mid(StreetName, s - 2, 3) = " SE" Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, s - 3).Trim
                    End If

                    If Mid(StreetName, s - 2, 3) = " SW" Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, s - 3).Trim
                    End If

                    ' Example: for "Main St N", s is 9 and Mid(StreetName, 8, 2) is " N", so the
                    ' suffix is "N" and the name becomes "Main St".
                    If Mid(StreetName, s - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, (s - 2)).Trim
                    End If

                    If Mid(StreetName, s - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, (s - 2)).Trim
                    End If

                    If Mid(StreetName, s - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, (s - 2)).Trim
                    End If

                    If Mid(StreetName, s - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, (s - 2)).Trim
                    End If
                End If
                ' Measured again, so the street-type test works on the name after prefix and
                ' suffix have been cut.
                s = StreetName.Length

                'highlight Street Type
                If s >= 4 Then
                    If Mid(StreetName, s - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, (s - 1), 2).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, (s - 3)).Trim
                    ElseIf Mid(StreetName, s - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, (s - 2), 3).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, (s - 4)).Trim
                    ElseIf s >= 5 AndAlso Mid(StreetName, s - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, (s - 3), 4).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, (s - 5)).Trim
                    End If
                End If
                If IsNumeric(StreetType) Then StreetType = ""

            End If
        Catch ex As Exception
            ' An address error does not end the parse, so the incident is still stored with
            ' whatever street fields were set before the throw.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Highlight dispatch description
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("Nature:") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            s = x.Length
            If s > 10 Then
                ' The description is up to 25 characters after the first colon on the "Nature:"
                ' row.
                n = x.IndexOf(":")
                Description = Trim(Mid(x, n + 2, 25)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        'Highlight Town
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("City:") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            ' The label is checked after the loop, so a message without "City:" leaves
            ' Municipality empty and the zip lookup is skipped.
            If x.Contains("City:") Then
                s = x.Length
                If s > 10 Then
                    n = x.IndexOf(":")
                    ' Takes up to 25 characters after the first colon. LookupZipCode needs at
                    ' least two of them.
                    Municipality = Trim(Mid(x, n + 2, 25)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING TOWN" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Highlight Caller Name
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("Contact:") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            s = x.Length
            If s > 10 Then
                n = x.IndexOf("Contact:")
                ' "Contact:" is eight characters long, so n + 9 starts just after the colon. Up to
                ' 30 characters are taken.
                CallerName = Trim(Mid(x, n + 9, 30)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Highlight Caller Phone Number
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            Do Until x.Contains("Phone:") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            s = x.Length
            If s > 10 Then
                n = x.IndexOf("Phone:")
                ' Starts just after "Phone:" and takes 14 characters, enough for a form such as
                ' "(nnn) nnn-nnnn".
                CallerPhone = Trim(Mid(x, n + 7, 14)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        'Highlight Times
        Try
            ' Entries are trimmed to match the trimmed row starts. An empty entry matches only rows
            ' that start with neither a letter nor a digit.
            Dim ApparatusSearchArray As String() = Split(ApparatusTextBox.Text, ",").Select(Function(apparatusEntry) apparatusEntry.Trim).ToArray()
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            ' Finds the "Unit RunTimes" heading again. RowIndex ends one past it, so the scan
            ' below starts on the first row under the heading.
            Do Until x.Contains("Unit RunTimes") <> 0 Or RowIndex >= TotalRows - 1
                x = RawIncidentListBox.Items(RowIndex)
                RowIndex += 1
            Loop

            'Find all records of apparatus
            Do Until RowIndex >= TotalRows

                x = RawIncidentListBox.Items(RowIndex).trim

                'Check for DISPATCH 
                Try
                    For Each App As String In ApparatusSearchArray
                        If LineStartsWithUnit(x, App) And x.Contains("DISP") Then
                            ' Example row "E1 DISP 03/14/24 13:05:22": the first ":" is inside the
                            ' time, and Mid from three characters before it gives " 13:05",
                            ' trimmed to "13:05". The date is cut the same way around the first
                            ' "/".
                            n = x.IndexOf(":")
                            ' A text comparison keeps the earliest dispatch time across all
                            ' matching unit rows, so "09:58" replaces "13:05".
                            If DispatchTime > Trim(Mid(x, n - 2, 6)).Trim Or DispatchTime = "" Then
                                DispatchTime = Trim(Mid(x, n - 2, 6)).Trim
                            End If

                            n = x.IndexOf("/")
                            DispatchDate = Trim(Mid(x, n - 2, 9)).Trim
                            DispatchDate = CDate(DispatchDate.ToShortDateString)
                        End If
                    Next
                    ' These copies run once for every row. A date whose status time is not yet
                    ' set follows the dispatch date.
                    If EnrouteTime = "" Then EnrouteDate = DispatchDate
                    If OnsceneTime = "" Then OnsceneDate = DispatchDate
                    If CloseTime = "" Then CloseDate = DispatchDate
                Catch
                End Try

                'Check for Enroute 
                Try
                    For Each App As String In ApparatusSearchArray
                        If LineStartsWithUnit(x, App) And (x.Contains("RESP") Or x.Contains("ENRT")) Then
                            n = x.IndexOf(":")
                            If EnrouteTime > Trim(Mid(x, n - 2, 6)).Trim Or EnrouteTime = "" Then
                                EnrouteTime = Trim(Mid(x, n - 2, 6)).Trim
                            End If

                            n = x.IndexOf("/")
                            EnrouteDate = Trim(Mid(x, n - 2, 9)).Trim
                            EnrouteDate = CDate(EnrouteDate.ToShortDateString)
                        End If
                    Next
                Catch
                    ' A matching row without a ":" or "/" makes Mid start below 1 and throw. The
                    ' enroute date then falls back to the dispatch date.
                    EnrouteDate = DispatchDate
                End Try

                'Check for Onscene
                Try
                    For Each App As String In ApparatusSearchArray
                        If LineStartsWithUnit(x, App) And x.Contains("ARRVD") Then
                            n = x.IndexOf(":")
                            If OnsceneTime > Trim(Mid(x, n - 2, 6)).Trim Or OnsceneTime = "" Then
                                OnsceneTime = Trim(Mid(x, n - 2, 6)).Trim
                            End If

                            n = x.IndexOf("/")
                            OnsceneDate = Trim(Mid(x, n - 2, 9)).Trim
                            OnsceneDate = CDate(OnsceneDate.ToShortDateString)
                        End If
                    Next
                Catch
                    ' The fallbacks form a chain: on-scene falls back to enroute, and close falls
                    ' back to on-scene.
                    OnsceneDate = EnrouteDate
                End Try


                'Check for Close
                Try
                    For Each App As String In ApparatusSearchArray
                        If LineStartsWithUnit(x, App) And x.Contains("CMPLT") Then
                            n = x.IndexOf(":")
                            ' This uses less-than, so close keeps the latest completed time, while
                            ' the other three keep the earliest.
                            If CloseTime < Trim(Mid(x, n - 2, 6)).Trim Or CloseTime = "" Then CloseTime = Trim(Mid(x, n - 2, 6)).Trim

                            n = x.IndexOf("/")
                            CloseDate = Trim(Mid(x, n - 2, 9)).Trim
                            CloseDate = CDate(CloseDate.ToShortDateString)
                        End If
                    Next
                Catch
                    CloseDate = OnsceneDate
                End Try

                'increment to next row
                RowIndex += 1
            Loop
        Catch ex As Exception
            ' Only this section stamps its log line with the current date and time.
            LogListBox.Items.Add(Now() & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        'Read incident narrative
        Try
            RowIndex = 0
            x = String.Empty
            s = 0
            n = 0
            x = RawIncidentListBox.Items(RowIndex)
            ' Adds every row through the last. Each row is trimmed and
            ' ended with CRLF.
            Do Until RowIndex >= TotalRows
                x = RawIncidentListBox.Items(RowIndex)
                ' Naritive was cleared at the start of the parse, so it holds only this message's
                ' text.
                Naritive += Trim(x) & vbCrLf
                RowIndex += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Order matters here. The incident number must exist before the duplicate check, which
        ' matches on it. The zip lookup needs Municipality. The insert reads DuplicateIncident,
        ' which is set just before it.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()
    End Sub


    ''' <summary>
    ''' Example: with ReportYear "24" the default is "2400001". If the stored maximum for "24" is
    ''' "2400057", CInt gives 2400057 and the new number is "2400058".
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            'Default incident number for the report year
            IncidentNumber = ReportYear & "00001"

            'Get the max incident number from the database
            Dim sqlConnect As New MySqlConnection(MysqlDatabaseConnectionString)
            sqlConnect.Open()

            Dim cmdText As String = "SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Left(IncidentNFIRS,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim SqlCmd As New MySqlCommand(cmdText, sqlConnect)
            SqlCmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            SqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' MAX returns DBNull when no row matches, IsNumeric is False for DBNull and the
            ' default stays. The query runs twice, once for the test and once for the value.
            If IsNumeric(SqlCmd.ExecuteScalar()) Then
                ' A stored maximum above Integer.MaxValue makes CInt throw. The Catch logs it, and
                ' the default number built above stays in place.
                Dim MaxIncidentNumber As Integer = CInt(SqlCmd.ExecuteScalar())
                MaxIncidentNumber += 1
                IncidentNumber = MaxIncidentNumber.ToString
            End If

            sqlConnect.Close()

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Skipped when the town has fewer than two characters. If no row matches, State and ZipCode
    ''' keep the empty values set by ParseIncident.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim sqlConnect As New MySqlConnection(MysqlDatabaseConnectionString)
                sqlConnect.Open()

                Dim cmdText As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.City = @City"
                Dim SqlCmd As New MySqlCommand(cmdText, sqlConnect)
                SqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                SqlCmd.Parameters.AddWithValue("@City", Municipality)

                Dim Reader As MySqlDataReader = SqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader.HasRows = True Then
                    ' If several rows match the city, the last row read sets State and ZipCode.
                    Do While Reader.Read = True
                        State = Reader("State").ToString
                        ZipCode = Reader("ZipCode").ToString
                    Loop
                End If

                Reader.Close()
                sqlConnect.Close()
                SqlCmd.Dispose()
                sqlConnect.Dispose()

            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub

    Private Sub CheckForDuplicates()
        Try
            ' DuplicateIncident is a form field, so it is cleared here first. When the local
            ' number is shorter than two characters, or the query throws, it stays False.
            DuplicateIncident = False
            ' Any existing row for this customer with the same local number or the same generated
            ' NFIRS number counts as a duplicate.
            If LocalIncidentNumber.Length >= 2 Then
                Dim sqlConnect As New MySqlConnection(MysqlDatabaseConnectionString)
                sqlConnect.Open()

                Dim cmdText As String = "SELECT LocalIncidentNumber, IncidentNFIRS  " _
                & " FROM Incidents WHERE (LocalIncidentNumber = @LocalIncidentNumber OR " _
                & "IncidentNFIRS = @IncidentNFIRS) AND " _
                & "Customers_CustomerID = @CustomerID"

                Dim SqlCmd As New MySqlCommand(cmdText, sqlConnect)
                SqlCmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                SqlCmd.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                SqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim Reader As MySqlDataReader = SqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader.HasRows = True Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If

                sqlConnect.Close()
                SqlCmd.Dispose()
                sqlConnect.Dispose()
                Exit Sub
            End If
        Catch ex As Exception
            ' A failed check keeps the message in the mailbox. DuplicateIncident stays False, so
            ' UpdateDatabase still runs afterwards.
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Appends one block per incident. The list is cleared only when a run starts, so the blocks
    ''' from one run pile up.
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
            Refresh()

        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the parsed fields. A duplicate is only logged and does not
    ''' set IncidentStoreFailed, so the mail loop deletes that message.
    ''' </summary>
    Private Sub UpdateDatabase()
        Try
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim SqlConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim cmdText As String = "INSERT INTO Incidents " _
                & "(Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber, DispatchDateNFIRS, DispatchTimeNFIRS, " _
                & "EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS, OnsceneTimeNFIRS, CloseDateNFIRS, " _
                & "CloseTimeNFIRS, LocNumberPost, LocPrefix, LocStreetName, LocSuffix, LocStreetType, LocCrossStreet, IncidentDescription, Name, Phone, " _
                & "City, State, ZipCode, Appartment, RipAndRun, Direction, MyFDIDNumber, MyState) " _
                & "VALUES  (@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, @DispatchDate, @DispatchTime, @EnrouteDate, @EnrouteTime , @OnSceneDate, @OnsceneTime, @CloseDate, " _
                & "@CloseTime, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @CrossStreet, @IncidentDescription, @CallerName, @CallerPhoneNumber, @City, @State, @ZipCode, " _
                & "@Appartment, @RipAndRun, @Direction, @MyFDIDNumber, @MyState)"

            Dim sqlcmd As New MySqlCommand(cmdText, SqlConnection)
            sqlcmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            sqlcmd.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            sqlcmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' Date parameters get Date values whose time was already dropped. The times go in as
            ' the "HH:MM" strings cut from the message.
            sqlcmd.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            sqlcmd.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            sqlcmd.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            sqlcmd.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            sqlcmd.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            sqlcmd.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            sqlcmd.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            sqlcmd.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            sqlcmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            sqlcmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            sqlcmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            sqlcmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            sqlcmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            sqlcmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            sqlcmd.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            sqlcmd.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            sqlcmd.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            sqlcmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            sqlcmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            sqlcmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            sqlcmd.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            sqlcmd.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            sqlcmd.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            sqlcmd.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            ' The state column is always written as "NY", whatever LookupZipCode found for State.
            sqlcmd.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"
            ' Opened only after every parameter is set, so a failure in Open also reaches the
            ' outer Catch and sets IncidentStoreFailed.
            SqlConnection.Open()

            ' The inner Finally closes the connection whether the insert succeeds or throws. The
            ' outer Catch then records the failure.
            Try
                sqlcmd.ExecuteNonQuery()
            Finally
                SqlConnection.Close()
                SqlConnection.Dispose()
            End Try

            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

        Catch ex As Exception
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Copies the typed text into Value before validation, so the binding saves what the
            ' user typed. Text that does not convert is ignored.
            IncidentOffset2.Value = CDec(IncidentOffset2.Text)
        Catch
        End Try

        Try
            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            ' Validate and EndEdit push pending edits into the FireStation table before UpdateAll
            ' writes the data set's changes to the database.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Makes the same "Admin" test as MainForm_Load, switching between mail retrieval and manual
    ''' parsing.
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
    ''' Parses the message file saved by an earlier mail run and never touches the mailbox.
    ''' IncidentStoreFailed is set but nothing reads it on this path.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Refresh()
            ReadIncident()

            If frmIncidents.IsHandleCreated = True Then
                'refresh incident list
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' While this form closes, frmIncidents is enabled and shown again, but only if its window
    ''' already exists.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()

            End If
        Catch
        End Try

    End Sub

    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Disposing on FormClosed releases the form, so a later use needs a new instance.
        Me.Dispose()
    End Sub


End Class
