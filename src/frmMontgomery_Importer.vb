Imports MySql.Data.MySqlClient
Imports MailBee.Pop3Mail

Public Class frmMontgomery_Importer


    ''' <summary>
    ''' Field initializers run once, when the form instance is created, so the connection string,
    ''' customer ID, user name and FDID are read from frmLogin at that moment and later changes on
    ''' frmLogin are not picked up.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Handoff file between download and parsing: GetMailButton_Click overwrites it with each
    ''' message body and ReadIncident reads it back, so the Admin re-parse always sees the last body
    ''' written.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath + "\Data\Incident_Message.txt"
    Friend AttachmentFilePath As String = ApplicationPath + "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' Per-incident working state shared by ParseIncident and the four steps it calls at its end;
    ''' ParseIncident resets the number, address, time, caller and description fields before reading
    ''' each message.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    Friend ReportYear As String = String.Empty
    ''' <summary>
    ''' Each Date holds only the day; the matching Time string holds the clock time as text, and
    ''' both are stored in separate columns.
    ''' </summary>
    Friend DispatchDate As Date
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    ''' <summary>
    ''' These start as Nothing; ParseIncident sets them to empty before LookupZipCode reads
    ''' Municipality's length.
    ''' </summary>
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
    ''' Collects every trimmed line of the message body and is stored in the RipAndRun column.
    ''' </summary>
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' "1" for a numbered street address, "2" when the location is an intersection written with
    ''' "@".
    ''' </summary>
    Friend Direction As String = String.Empty
    Friend MailReceivedDate As Date
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Cleared by ReadIncident at the start of each message and set only by UpdateDatabase when the
    ''' insert throws; GetMailButton_Click deletes the mail only while it is False.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' Clears the three lists, loads FireStation rows for the logged-in customer, chooses which
    ''' action button to show and then probes the database. An "Admin" subject filter hides the mail
    ''' button and shows the parse button, so a saved body can be re-parsed without fetching mail.
    ''' </summary>
    Private Sub frmMontgomery_Importer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' MailBee reads its license key from this global, and it is set here before any Pop3
            ' instance is created in the click handler.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, GlobalCustomerID)
            If SubjectFilterTextBox.Text = "Admin" Then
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
    ''' Opens and closes one connection as a probe; the mail button is disabled first and re-enabled
    ''' only after the open succeeds, so an import cannot start without a reachable database.
    ''' </summary>
    Private Sub TestDatabaseConnection()

        Try
            GetMailButton.Enabled = False
            Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            MysqlConn.Close()
            MysqlConn.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()
        Catch myerror As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Handles at most 25 messages per click. Each message is tested first against the accepted
    ''' sender and then against the subject filter, and an empty box accepts everything. Accepted
    ''' messages are saved, parsed and stored and counted in x; rejected ones are deleted and
    ''' counted in y.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim pop As Pop3 = Nothing
        Try
            ' Stops before touching the cursor or counters, so the form is left as it was.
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
            pop = New Pop3()
            Dim inboxCount As Integer = 1
            Dim popHost As String = PopHostTextBox.Text
            Dim popUser As String = UserNameTextBox.Text
            Dim popPass As String = PasswordTextBox.Text
            Dim popAcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim popSubjectFilter As String = SubjectFilterTextBox.Text
            Dim popPort As Integer = Convert.ToInt32(popPortNumber.Value)
            Dim fromEmail As String = String.Empty
            Dim toEmail As String = String.Empty
            Dim subjectLine As String = String.Empty
            Dim x As Integer = 0
            Dim y As Integer = 0
            ' Per-click cap: with 40 messages waiting, the first 25 are handled and the other 15
            ' wait for another click. It is lowered to inboxCount below when fewer are waiting.
            Dim NumberOfMailToProcess As Integer = 25
            Dim popLogFilePath As String = ApplicationPath + "\Data\POP_log.txt"

            ' The session log is cleared on each click, so the file only ever holds the latest
            ' session; logging turns itself off if it throws.
            pop.Log.Enabled = True
            pop.Log.Filename = popLogFilePath
            pop.Log.DisableOnException = True
            pop.Log.Clear()

            Cursor = Cursors.WaitCursor

            pop.Connect(popHost, popPort, False)
            pop.Login(popUser, popPass, MailBee.AuthenticationMethods.Auto)
            inboxCount = pop.InboxMessageCount
            InboxCountTextBox.Text = inboxCount.ToString

            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")

            Me.Refresh()

            If inboxCount > 0 Then

                If inboxCount <= 25 Then
                    NumberOfMailToProcess = inboxCount
                End If

                ' POP3 message numbers start at 1. Under POP3 a deleted message is only marked and
                ' is removed when the session ends, so every message keeps its number for the
                ' whole loop and index needs no adjustment after DeleteMessage.
                For index = 1 To NumberOfMailToProcess

                    fromEmail = pop.DownloadMessageHeader(index).From.Email.Trim
                    toEmail = pop.DownloadMessageHeader(index).To.AsString.Trim
                    subjectLine = pop.DownloadMessageHeader(index).Subject.Trim
                    MailReceivedDate = pop.DownloadMessageHeader(index).DateReceived
                    LogListBox.Items.Add("From: " + fromEmail)
                    LogListBox.Items.Add("Subject: " + subjectLine)
                    ' An empty AcceptEmailFrom accepts every sender; otherwise the trimmed From
                    ' address must equal the box text.
                    If fromEmail = popAcceptEmailFrom Or popAcceptEmailFrom = "" Then

                        ' The subject only has to contain the filter text somewhere; an empty
                        ' filter matches every subject.
                        If subjectLine.Contains(popSubjectFilter) Or popSubjectFilter = "" Then ' Subject to filter

                            ' Declared as Object, so MakePlainBodyFromHtmlBody, bodyPlainText,
                            ' HasAttachments and attachments are resolved at run time, and a wrong
                            ' member name only fails when this line runs. The plain body is built
                            ' from the HTML body so the parser always gets text lines.
                            Dim MailContent As Object = pop.DownloadEntireMessage(index)
                            MailContent.MakePlainBodyFromHtmlBody()
                            Dim mailBodyString As String = MailContent.bodyPlainText.ToString

                            Try
                                If Not System.IO.File.Exists(MessageFilePath) Then
                                    System.IO.File.Create(MessageFilePath).Dispose()
                                End If
                                ' File number 3 in Output mode truncates the file, so it holds
                                ' only the current message body, which ReadIncident reads back a
                                ' few lines below.
                                FileOpen(3, MessageFilePath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
                                PrintLine(3, mailBodyString)
                                FileClose(3)
                            Catch myerror As Exception
                                LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" + vbCr + myerror.Message)
                                ' Skipping here leaves the message neither deleted nor counted, so
                                ' it stays on the server and is tried again on the next run.
                                Continue For
                            End Try

                            Try
                                If Not System.IO.File.Exists(AttachmentFilePath) Then
                                    System.IO.File.Create(AttachmentFilePath).Dispose()
                                End If
                                ' Every attachment is saved to the same path with overwrite on, so
                                ' after the loop the file holds only the last one.
                                If MailContent.HasAttachments Then
                                    For Each atm As MailBee.Mime.Attachment In MailContent.attachments
                                        atm.Save(AttachmentFilePath, True)
                                    Next
                                End If
                            Catch myerror As Exception
                                ' An attachment failure is only logged; the body is still parsed
                                ' and stored.
                                LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" + vbCr + myerror.Message)
                            End Try

                            ' A body that fails the "Call Report" check or fails to load never
                            ' reaches UpdateDatabase, so the flag stays False and that message is
                            ' deleted too.
                            ReadIncident()
                            If Not IncidentStoreFailed Then pop.DeleteMessage(index)
                            ' x counts every message handed to ReadIncident, whether or not its
                            ' insert succeeded.
                            x += 1
                            NumberOfProcessedTextBox.Text = x.ToString
                            Me.Refresh()

                        Else 'delete the subject doesn't match filter

                            pop.DeleteMessage(index)
                            y += 1
                            LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = y.ToString
                            Me.Refresh()

                        End If

                    Else 'delete the email if email is not the right email

                        pop.DeleteMessage(index)
                        y += 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")
                        UnknowSenderCountTextBox.Text = y.ToString
                        Me.Refresh()

                    End If

                    ' Remaining count shown to the user: with 10 waiting, 3 processed and 2
                    ' deleted it shows 5. DoEvents lets the form repaint between messages.
                    InboxCountTextBox.Text = (inboxCount - y - x).ToString
                    Application.DoEvents()

                Next

                Try
                    ' Ending the session is what lets the server remove the marked messages;
                    ' errors are ignored here because the Finally block tries again if the
                    ' connection is still open.
                    pop.Disconnect()
                Catch
                End Try

                ' update incident list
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

        Catch ex As Exception
            ' Connect and login errors land here; counters and log lines already written for
            ' earlier messages stay on screen.
            LogListBox.Items.Add("ERROR" + vbCr + ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' Runs on every exit, including the early network-failure exit, so the button always
            ' comes back enabled and an open session is closed.
            GetMailButton.Enabled = True
            Try
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved message file into RawIncidentListBox, one item per line, then hands off to
    ''' ParseIncident, which reads only from that list. Clearing the flag first means a message
    ''' counts as stored unless UpdateDatabase reports a failure.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            Dim MessageStreamReader As System.IO.StreamReader = New System.IO.StreamReader(MessageFilePath)
            Do While MessageStreamReader.EndOfStream = False
                RawIncidentListBox.Items.Add(MessageStreamReader.ReadLine)
            Loop
            MessageStreamReader.Close()
            MessageStreamReader.Dispose()

            ParseIncident()

        Catch myerror As Exception
            ' A read error shows a box but leaves IncidentStoreFailed False, so the caller still
            ' deletes the message.
            MessageBox.Show("ERROR READING INCIDENT" + vbCr + myerror.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Extracts the incident in independent passes, each rescanning RawIncidentListBox from the
    ''' first line for its own label: "Call Report" as a gate, then "Date/Time:", "Location:", "Call
    ''' Type:", "Times:" with the per-unit times, and finally the whole body as narrative. Each pass
    ''' has its own Try, so a failure logs a line and the next pass still runs with whatever was set
    ''' before.
    ''' </summary>
    Private Sub ParseIncident()
        Dim detailLine As String = String.Empty
        Dim index As Integer = 0
        Dim length As Integer = 0
        Dim listBoxLength As Integer = RawIncidentListBox.Items.Count
        Dim rowCount As Integer = 1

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
        Apt = String.Empty
        CrossStreet = String.Empty
        ' Defaults for a message that lacks a field: a street address direction and today's
        ' dispatch date.
        Direction = "1"
        ' The formatted string is converted back to Date under the current culture; it stands only
        ' until a Date/Time or Dispatched line is parsed.
        DispatchDate = Format(Date.Now, "MM/dd/yyyy")
        DispatchTime = String.Empty
        ' Nothing gives Date's default value; later passes normally copy DispatchDate over these,
        ' and if none of them runs they reach the insert with that default.
        EnrouteDate = Nothing
        EnrouteTime = String.Empty
        OnsceneDate = Nothing
        OnsceneTime = String.Empty
        CloseDate = Nothing
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty

        Try
            rowCount = 0
            detailLine = ""
            length = 0
            index = 0
            detailLine = RawIncidentListBox.Items(rowCount)
            ' Stops on the first line containing "Call Report" or on the last line; the Contains
            ' test below tells which.
            Do Until detailLine.Contains("Call Report") Or rowCount >= listBoxLength - 1
                rowCount += 1
                detailLine = RawIncidentListBox.Items(rowCount)
            Loop

            length = detailLine.Length
            ' A body without the marker leaves before any database call, so nothing is stored, the
            ' caller still deletes the mail, and the unknown-sender counter is incremented.
            If detailLine.Contains("Call Report") = False Then
                LogListBox.Items.Add("This email was not an incident")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If
        Catch myerror As Exception
            LogListBox.Items.Add("ERROR READING REPORT" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            rowCount = 0
            detailLine = ""
            length = 0
            index = 0
            detailLine = RawIncidentListBox.Items(rowCount)
            ' This and the later label scans read a row before advancing rowCount, so they stop
            ' with rowCount one past the matched line.
            Do Until detailLine.Contains("Date/Time:") Or rowCount >= listBoxLength - 1
                detailLine = RawIncidentListBox.Items(rowCount)
                rowCount += 1
            Loop
            length = detailLine.Length
            If length > 10 Then
                If detailLine.Contains("Date/Time:") Then
                    ' For "Date/Time: MM/DD/YYYY HH:MM" the 0-based index of "Time:" is 5, so Mid
                    ' from 1-based position 11 starts at the space after the colon and 12
                    ' characters cover the date and its padding; trimming leaves the ten-character
                    ' date.
                    index = detailLine.IndexOf("Time:")
                    detailLine.LastIndexOf("/")
                    detailLine = Trim(Mid(detailLine, index + 6, 12)).Trim
                    If detailLine.Contains("/") Then
                        ' Keeps everything up to four characters past the last slash, that is,
                        ' through the year: in "MM/DD/YYYY" the last slash is at 5, giving Mid
                        ' from 1 for 10.
                        index = detailLine.LastIndexOf("/")
                        DispatchDate = Trim(Mid(detailLine, 1, index + 5)).Trim
                        DispatchDate = DispatchDate.ToShortDateString
                        ' The two-digit year prefixes the incident number built in
                        ' GetMaxIncidentNumber, and the other three phase dates start out equal to
                        ' the dispatch date.
                        ReportYear = DispatchDate.ToString("yy")
                        EnrouteDate = DispatchDate
                        OnsceneDate = DispatchDate
                        CloseDate = DispatchDate
                    End If
                End If
            End If
        Catch myerror As Exception
            LogListBox.Items.Add("ERROR READING CALL DATE" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            rowCount = 0
            detailLine = ""
            length = 0
            index = 0
            detailLine = RawIncidentListBox.Items(rowCount)
            Do Until detailLine.Contains("Location:") Or rowCount >= listBoxLength - 1
                detailLine = RawIncidentListBox.Items(rowCount)
                rowCount += 1
            Loop
            length = detailLine.Length
            ' Takes up to 75 characters after "Location: ". For "Location: 123 MAIN ST, TOWN" the
            ' number is "123", the comma split sets Municipality to "TOWN" and name to "MAIN ST",
            ' and the type pass then yields name "MAIN" with type "ST".
            If length > 10 AndAlso detailLine.Contains("Location:") Then
                index = detailLine.IndexOf(":")
                detailLine = Trim(Mid(detailLine, index + 2, 75)).Trim
                ' "A @ B, TOWN" is an intersection: text before "@" becomes StreetName, up to 25
                ' characters after it become CrossStreet, Direction is "2" and no street number is
                ' kept.
                If detailLine.Contains("@") Then 'This is a cross street
                    index = detailLine.IndexOf("@")
                    StreetName = Trim(Mid(detailLine, 1, index)).Trim
                    CrossStreet = Trim(Mid(detailLine, index + 2, 25)).Trim
                    Direction = "2"
                    StreetNumber = ""
                Else ' Not a cross street
                    ' Splits at the first space; with no space, index -1 is clamped to 0, giving
                    ' an empty number and the whole text as the name.
                    index = detailLine.IndexOf(" ")
                    StreetNumber = Trim(Mid(detailLine, 1, Math.Max(index, 0))).Trim
                    StreetName = Trim(Mid(detailLine, Math.Max(index, 0) + 1, 50)).Trim
                    Direction = "1"
                    CrossStreet = ""
                    ' A non-numeric first word is dropped as a number. If it contains no digit at
                    ' all it is treated as part of the street name and the full text is restored;
                    ' a word such as "12A" is dropped from both number and name.
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(detailLine, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If
                ' Text after the first comma becomes Municipality, up to 20 characters. The cross
                ' street is checked second, so its town wins when both parts carry one.
                If StreetName.Contains(",") Then
                    index = StreetName.IndexOf(",")
                    Municipality = Trim(Mid(StreetName, index + 2, 20)).Trim
                    StreetName = Trim(Mid(StreetName, 1, index)).Trim
                End If
                If CrossStreet.Contains(",") Then
                    index = CrossStreet.IndexOf(",")
                    Municipality = Trim(Mid(CrossStreet, index + 2, 20)).Trim
                    CrossStreet = Trim(Mid(CrossStreet, 1, index)).Trim
                End If
                ' Moves one leading direction word into StreetPrefix. The two-letter tests cannot
                ' match "NE MAIN" because its first two characters are "NE", which leaves those to
                ' the three-letter tests below.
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

                ' A trailing direction word becomes StreetSuffix. Every test slices with the
                ' length taken here, before any strip, and the three-letter suffixes are tested
                ' before the one-letter ones; names shorter than four characters skip suffix and
                ' type handling.
                length = StreetName.Length
                If length >= 4 Then
                    If Mid(StreetName, length - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, length - 3).Trim
                    End If
                    If Mid(StreetName, length - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, length - 3).Trim
                    End If
                    If Mid(StreetName, length - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, length - 3).Trim
                    End If
                    If Mid(StreetName, length - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, length - 3).Trim
                    End If
                    If Mid(StreetName, length - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, length - 2).Trim
                    End If
                    If Mid(StreetName, length - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, length - 2).Trim
                    End If
                    If Mid(StreetName, length - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, length - 2).Trim
                    End If
                    If Mid(StreetName, length - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, length - 2).Trim
                    End If

                    ' Street type is the last word of two to four characters, chosen by where the
                    ' space sits: third, fourth or fifth from the end. For "ROUTE 10" the space is
                    ' third from the end, so "10" is read as the type, the name is left whole, and
                    ' the numeric type is blanked below.
                    length = StreetName.Length
                    If length >= 4 Then
                        If Mid(StreetName, length - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, length - 1, 2).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, length - 3).Trim
                            End If
                        ElseIf Mid(StreetName, length - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, length - 2, 3).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, length - 4).Trim
                            End If
                        ElseIf length >= 5 AndAlso Mid(StreetName, length - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, length - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, length - 5).Trim
                            End If
                        End If
                    End If
                End If
                ' Numeric last words such as route numbers never reach the street type column.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch myerror As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            rowCount = 0
            detailLine = ""
            length = 0
            index = 0
            detailLine = RawIncidentListBox.Items(rowCount)
            ' Description is everything after the first colon of the line the scan stopped on, up
            ' to 50 characters, upper-cased.
            Do Until detailLine.Contains("Call Type:") Or rowCount >= listBoxLength - 1
                detailLine = RawIncidentListBox.Items(rowCount)
                rowCount += 1
            Loop
            length = detailLine.Length
            If length > 10 Then
                index = detailLine.IndexOf(":")
                Description = Trim(Mid(detailLine, index + 2, 50)).Trim.ToUpper
            End If
        Catch myerror As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
        End Try

        ' Normalises town spellings before LookupZipCode, which matches City exactly; one town
        ' name is also mapped to another. The order matters: the dotted form is first turned into
        ' the undotted one, and the final replace adds the period back, so every listed spelling
        ' ends in the same form.
        Municipality = Municipality.Replace("MINDEN", "FT. PLAIN")
        Municipality = Municipality.Replace("FT.PLAIN", "FT. PLAIN")
        Municipality = Municipality.Replace("ST.JOHNSVILLE", "ST JOHNSVILLE")
        Municipality = Municipality.Replace("ST JOHNSVILLE VILLAGE", "ST. JOHNSVILLE")
        Municipality = Municipality.Replace("ST JOHNSVILLE", "ST. JOHNSVILLE")

        Try
            ' Apparatus numbers come from a comma-separated box and are passed to LineHasUnit as
            ' "Unit: " plus each entry exactly as typed, spaces after commas included.
            Dim deptApparatusArray() As String = Split(ApparatusTextBox.Text, ",")
            rowCount = 0
            detailLine = ""
            length = 0
            index = 0
            detailLine = RawIncidentListBox.Items(rowCount)
            Do Until detailLine.Contains("Times:") Or rowCount >= listBoxLength - 1
                detailLine = RawIncidentListBox.Items(rowCount)
                rowCount += 1
            Loop

            ' Walks every row after the "Times:" line. For each row and each apparatus number,
            ' four phases look ahead for that unit's Dispatched, Enroute, Arrived and Cleared
            ' lines; a lookahead past the last row throws, and that phase's Catch ends it for the
            ' current row.
            While rowCount < listBoxLength - 1
                '--------------------------------------------------------------------------------------------------------------------------------
                '                    !!!!!!!!!!Read each unit dispatch time!!!!!!!!!!
                '--------------------------------------------------------------------------------------------------------------------------------
                Try
                    For Each number In deptApparatusArray
                        detailLine = RawIncidentListBox.Items(rowCount)

                        ' Checks the unit row and up to four rows after it for "Dispatched"; once
                        ' a row matches, the later tests see it already found and leave it in
                        ' place.
                        If LineHasUnit(detailLine, "Unit: " + number) Then
                            If detailLine.Contains("Dispatched") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 1)
                            End If
                            If detailLine.Contains("Dispatched") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 2)
                            End If
                            If detailLine.Contains("Dispatched") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 3)
                            End If
                            If detailLine.Contains("Dispatched") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 4)
                            End If

                            ' Both label forms are handled; Mid starts at the label itself,
                            ' keeping 30 or 33 characters so the date and time follow it.
                            If detailLine.Length > 15 Then
                                If detailLine.Contains("Dispatched:") Or detailLine.Contains("Dispatched at:") Then
                                    If detailLine.Contains("Dispatched:") Then
                                        index = detailLine.IndexOf("Dispatched:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 30)).Trim
                                    ElseIf detailLine.Contains("Dispatched at:") Then
                                        index = detailLine.IndexOf("Dispatched at:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 33)).Trim
                                    End If
                                    ' The time is the six characters before the last colon,
                                    ' trimmed: for "... 13:05:22" that is "13:05". The string
                                    ' compare keeps the smallest value, which is the earliest time
                                    ' as long as every value is a zero-padded HH:MM.
                                    index = detailLine.LastIndexOf(":")
                                    If DispatchTime > Trim(Mid(detailLine, index - 5, 6)).Trim Or DispatchTime = "" Then
                                        DispatchTime = Trim(Mid(detailLine, index - 5, 6)).Trim
                                    End If
                                    ' The date starts two characters before the first slash and
                                    ' runs ten characters, matching MM/dd/yyyy.
                                    index = detailLine.IndexOf("/")
                                    DispatchDate = Trim(Mid(detailLine, index - 1, 10)).Trim
                                    DispatchDate = DispatchDate.ToShortDateString
                                End If
                            End If

                        End If
                    Next
                    ' Phases that found no time yet keep their date in step with dispatch.
                    If EnrouteTime = "" Then EnrouteDate = DispatchDate
                    If OnsceneTime = "" Then OnsceneDate = DispatchDate
                    If CloseTime = "" Then CloseDate = DispatchDate
                Catch
                End Try

                ' Same search for "Enroute" with up to six rows of lookahead; if the phase throws,
                ' EnrouteDate falls back to the dispatch date.
                Try
                    For Each number In deptApparatusArray
                        detailLine = RawIncidentListBox.Items(rowCount)
                        If LineHasUnit(detailLine, "Unit: " + number) Then
                            If detailLine.Contains("Enroute") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 1)
                            End If
                            If detailLine.Contains("Enroute") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 2)
                            End If
                            If detailLine.Contains("Enroute") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 3)
                            End If
                            If detailLine.Contains("Enroute") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 4)
                            End If
                            If detailLine.Contains("Enroute") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 5)
                            End If
                            If detailLine.Contains("Enroute") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 6)
                            End If
                            If detailLine.Length > 15 Then
                                If detailLine.Contains("Enroute:") Or detailLine.Contains("Enroute at:") Then
                                    If detailLine.Contains("Enroute:") Then
                                        index = detailLine.IndexOf("Enroute:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 30)).Trim
                                    ElseIf detailLine.Contains("Enroute at:") Then
                                        index = detailLine.IndexOf("Enroute at:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 33)).Trim
                                    End If
                                    index = detailLine.LastIndexOf(":")
                                    ' Keeps the smallest time string, so the first unit to go
                                    ' enroute sets the incident's enroute time.
                                    If EnrouteTime > Trim(Mid(detailLine, index - 5, 6)).Trim Or EnrouteTime = "" Then
                                        EnrouteTime = Trim(Mid(detailLine, index - 5, 6)).Trim
                                    End If
                                    index = detailLine.IndexOf("/")
                                    EnrouteDate = Trim(Mid(detailLine, index - 1, 10)).Trim
                                    EnrouteDate = EnrouteDate.ToShortDateString
                                End If
                            End If
                        End If
                    Next
                Catch
                    EnrouteDate = DispatchDate
                End Try

                ' Same search for "Arrived" with up to six rows of lookahead, filling the on-scene
                ' fields; on error the on-scene date falls back to the enroute date.
                Try
                    For Each number In deptApparatusArray
                        detailLine = RawIncidentListBox.Items(rowCount)
                        If LineHasUnit(detailLine, "Unit: " + number) Then
                            If detailLine.Contains("Arrived") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 1)
                            End If
                            If detailLine.Contains("Arrived") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 2)
                            End If
                            If detailLine.Contains("Arrived") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 3)
                            End If
                            If detailLine.Contains("Arrived") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 4)
                            End If
                            If detailLine.Contains("Arrived") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 5)
                            End If
                            If detailLine.Contains("Arrived") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 6)
                            End If
                            If detailLine.Length > 15 Then
                                If detailLine.Contains("Arrived:") Or detailLine.Contains("Arrived at:") Then
                                    If detailLine.Contains("Arrived:") Then
                                        index = detailLine.IndexOf("Arrived:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 30)).Trim
                                    ElseIf detailLine.Contains("Arrived at:") Then
                                        index = detailLine.IndexOf("Arrived at:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 33)).Trim
                                    End If
                                    index = detailLine.LastIndexOf(":")
                                    If OnsceneTime > Trim(Mid(detailLine, index - 5, 6)).Trim Or OnsceneTime = "" Then
                                        OnsceneTime = Trim(Mid(detailLine, index - 5, 6)).Trim
                                    End If
                                    index = detailLine.IndexOf("/")
                                    OnsceneDate = Trim(Mid(detailLine, index - 1, 10)).Trim
                                    OnsceneDate = OnsceneDate.ToShortDateString
                                End If
                            End If
                        End If
                    Next
                Catch
                    OnsceneDate = EnrouteDate
                End Try

                ' Same search for "Cleared" with up to eight rows of lookahead; on error the close
                ' date falls back to the on-scene date.
                Try
                    For Each number In deptApparatusArray
                        detailLine = RawIncidentListBox.Items(rowCount)
                        If LineHasUnit(detailLine, "Unit: " + number) Then
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 1)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 2)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 3)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 4)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 5)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 6)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 7)
                            End If
                            If detailLine.Contains("Cleared") = False Then
                                detailLine = RawIncidentListBox.Items(rowCount + 8)
                            End If
                            If detailLine.Length > 15 Then
                                If detailLine.Contains("Cleared:") Or detailLine.Contains("Cleared at:") Then
                                    If detailLine.Contains("Cleared:") Then
                                        index = detailLine.IndexOf("Cleared:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 30)).Trim
                                    ElseIf detailLine.Contains("Cleared at:") Then
                                        index = detailLine.IndexOf("Cleared at:")
                                        detailLine = Trim(Mid(detailLine, index + 1, 33)).Trim
                                    End If
                                    index = detailLine.LastIndexOf(":")
                                    ' The comparison is reversed here: the greatest time string
                                    ' wins, so the incident closes when the last unit clears.
                                    If CloseTime < Trim(Mid(detailLine, index - 5, 6)).Trim Or CloseTime = "" Then
                                        CloseTime = Trim(Mid(detailLine, index - 5, 6)).Trim
                                    End If
                                    index = detailLine.IndexOf("/")
                                    CloseDate = Trim(Mid(detailLine, index - 1, 10)).Trim
                                    CloseDate = CloseDate.ToShortDateString
                                End If
                            End If
                        End If
                    Next
                Catch
                    CloseDate = OnsceneDate
                End Try
                ' Moves to the next row; every row after "Times:" is tried as a possible unit
                ' line.
                rowCount += 1
            End While
        Catch myerror As Exception
            LogListBox.Items.Add(Now() & "  ERROR READING TIMES" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            rowCount = 0
            detailLine = ""
            length = 0
            index = 0
            detailLine = RawIncidentListBox.Items(rowCount)
            ' Copies every raw line, trimmed and ending in CRLF, including the lines already
            ' parsed above.
            Do Until rowCount >= listBoxLength
                detailLine = RawIncidentListBox.Items(rowCount)
                Naritive &= Trim(detailLine) + vbCrLf
                rowCount += 1
            Loop
        Catch myerror As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
        End Try

        ' Order matters: the number depends on ReportYear, the zip lookup on the normalised
        ' Municipality, and the insert needs both.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        UpdateDatabase()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the next incident number from the two-digit year and a five-digit counter. For year
    ''' "31" the default is "3100001"; if this customer's largest stored number with that prefix is
    ''' 3100041, the result is "3100042". With no matching rows MAX returns NULL, IsNumeric fails
    ''' and the default stands, as it does on a database error.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            IncidentNumber = ReportYear & "00001"
            Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim query = "SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Left(IncidentNFIRS,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(query, MysqlConn)
            cmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            If IsNumeric(cmd.ExecuteScalar) Then
                Dim number As Integer = cmd.ExecuteScalar
                number += 1
                IncidentNumber = number.ToString
            End If
            MysqlConn.Close()
        Catch myerror As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" + vbCr + myerror.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Fills State and ZipCode from the customer's city table by an exact City match on
    ''' Municipality; names shorter than two characters are skipped. With several matching rows the
    ''' last one read wins, and with none both stay empty from ParseIncident's reset.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim mysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mysqlConn.Open()
                Dim Query = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.City = @City"
                Dim sqlCmd As New MySqlCommand(Query, mysqlConn)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                sqlCmd.Parameters.AddWithValue("@City", Municipality)
                Dim dtrResults As MySqlDataReader
                ' CloseConnection makes closing the reader close the connection as well.
                dtrResults = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                If dtrResults.HasRows Then
                    While dtrResults.Read
                        State = dtrResults.Item("State").ToString
                        ZipCode = dtrResults.Item("ZipCode").ToString
                    End While
                End If
                dtrResults.Close()
                mysqlConn.Close()
                sqlCmd.Dispose()
                mysqlConn.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Appends a readable block of the parsed fields to IncidentListBox, one block per message
    ''' separated by a blank line, and logs the import. Errors are swallowed because the list is for
    ''' display only.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("Incident Number: " + IncidentNumber)
            IncidentListBox.Items.Add("Local Incident Number: " + LocalIncidentNumber)
            IncidentListBox.Items.Add("Dispatch Description: " + Description)
            IncidentListBox.Items.Add("Street Number: " + StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " + StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " + StreetName)
            IncidentListBox.Items.Add("Street Type: " + StreetType)
            IncidentListBox.Items.Add("Street Suffix: " + StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " + CrossStreet)
            IncidentListBox.Items.Add("Municipality: " + Municipality)
            IncidentListBox.Items.Add("Zip Code: " + ZipCode)
            IncidentListBox.Items.Add("Caller Name: " + CallerName)
            IncidentListBox.Items.Add("Caller Phone Number: " + CallerPhone)
            IncidentListBox.Items.Add("Dispatch: " & DispatchDate & "  " + DispatchTime)
            IncidentListBox.Items.Add("Enroute: " & EnrouteDate & "  " + EnrouteTime)
            IncidentListBox.Items.Add("Onscene: " & OnsceneDate & "  " + OnsceneTime)
            IncidentListBox.Items.Add("Close: " & CloseDate & "  " + CloseTime)
            IncidentListBox.Items.Add("")
            LogListBox.Items.Add("Incident " + LocalIncidentNumber + " Imported")
            Me.Refresh()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the form fields using typed parameters; the state column
    ''' always receives the literal "NY". Success is only logged, while any exception from opening
    ''' or inserting sets IncidentStoreFailed so the caller keeps the mail for another attempt.
    ''' </summary>
    Private Sub UpdateDatabase()

        Try
            Dim MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim query = "INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber, DispatchDateNFIRS, DispatchTimeNFIRS, EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS, OnsceneTimeNFIRS, CloseDateNFIRS, CloseTimeNFIRS, LocNumberPost, LocPrefix, LocStreetName, LocSuffix, LocStreetType, LocCrossStreet, IncidentDescription, Name, Phone, City, State, ZipCode, Appartment, RipAndRun, Direction, MyFDIDNumber, MyState) VALUES  (@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, @DispatchDate, @DispatchTime, @EnrouteDate, @EnrouteTime , @OnSceneDate, @OnsceneTime, @CloseDate, @CloseTime, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @CrossStreet, @IncidentDescription, @CallerName, @CallerPhoneNumber, @City, @State, @ZipCode, @Appartment, @RipAndRun, @Direction, @MyFDIDNumber, @MyState)"
            Dim cmd As New MySqlCommand(query, MysqlConn)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            cmd.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' Date parameters carry only the day; the matching clock time goes in the next
            ' parameter as text.
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            cmd.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            cmd.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            cmd.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            cmd.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            cmd.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            cmd.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            cmd.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            cmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            cmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            cmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            cmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            cmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            cmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            cmd.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            cmd.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            cmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            cmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            cmd.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            ' The narrative can be long, so it is sent as LongText rather than VarChar.
            cmd.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            cmd.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            cmd.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            cmd.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"
            MysqlConn.Open()
            ' The inner Finally closes the connection even when the insert fails; the exception
            ' then reaches the outer Catch that sets the failure flag.
            Try
                cmd.ExecuteNonQuery()
            Finally
                MysqlConn.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch myerror As Exception
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " + vbCr + myerror.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Commits pending edits on the FireStation binding and writes every changed table through
    ''' TableAdapterManager; the beep signals success and errors show a box.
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
    ''' Same Admin switch as in the Load handler, keyed on the second subject filter box.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)
        Try
            If SubjectFilterTextBox2.Text = "Admin" Then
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
    ''' Admin path: re-parses the saved message file without contacting the mailbox, then reloads
    ''' the incident list if that form exists. Each click runs the full parse and insert again, so
    ''' each click can add another row for the same body.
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

    ''' <summary>
    ''' Runs on FormClosing: re-enables and shows the incidents form if it already has a window.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Disposing on close makes the next use of the default form instance create a fresh form with
    ''' fresh field values.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

End Class
