Imports System.IO
Imports MySql.Data.MySqlClient
Imports MailBee.Pop3Mail
Imports MailBee.ImapMail
Imports MailBee
Imports MailBee.Mime
Imports MailBee.Global
''' <summary>
''' Downloads incident report emails from a POP3 mailbox, turns each accepted message's plain-text
''' body into address, caller, time and description fields, and inserts one row per report into the
''' MySQL Incidents table for the logged-in customer. GetMailButton_Click runs the flow: it filters
''' messages by sender and subject, writes each accepted body to a text file, and calls
''' ReadIncident, which loads that file line by line into RawIncidentListBox for ParseIncident to
''' scan. ParseIncident fills the form's Friend fields, then calls GetMaxIncidentNumber,
''' LookupZipCode, PopulateIncidentListBox, CheckForDuplicates and UpdateDatabase in that order, and
''' each of these reads or writes those same fields. IncidentStoreFailed carries the result back to
''' the mail loop, which deletes a processed message from the server unless that flag was set.
''' Typing Admin in the subject filter before load swaps the mail button for one that re-parses the
''' last saved message file.
''' </summary>
Public Class frmCalnoLio_Importer

    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Field initializers run when the form is created, so the connection string, customer ID, user
    ''' name and FDID are copied from the login form once, and later changes there are not seen
    ''' here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Each accepted message body overwrites this file and ReadIncident reads it back, so this file
    ''' is the only hand-off between the mail loop and the parser; the Admin re-parse button reads
    ''' whatever body was written last.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every message is saved to this one path with overwrite set, and nothing
    ''' in this form reads it back.
    ''' </summary>
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' Set by GetMaxIncidentNumber and stored as IncidentNFIRS; CheckForDuplicates also matches on
    ''' it.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' The four dates all get the single Date Received value. ParseIncident resets them to Nothing
    ''' (the Date default) first, so if the date text does not convert they keep that default.
    ''' </summary>
    Friend DispatchDate As Date
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    ''' <summary>
    ''' ParseIncident clears this but no section fills it, so EnrouteTime is always inserted as an
    ''' empty string.
    ''' </summary>
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    Friend Municipality As String = String.Empty
    ''' <summary>
    ''' State and ZipCode are set only by LookupZipCode and are not reset by ParseIncident, so when
    ''' a lookup finds no row they keep the values from the previous message in the same session.
    ''' </summary>
    Friend State As String = String.Empty
    Friend ZipCode As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty
    ''' <summary>
    ''' Never assigned in this form, so the Appartment column always receives the initial empty
    ''' string.
    ''' </summary>
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    ''' <summary>
    ''' Receives every line of the message, trimmed and joined with CRLF, and is stored in the
    ''' RipAndRun column.
    ''' </summary>
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' "1" means the location was split into number and street name; "2" means a cross street was
    ''' found and the whole location text went into StreetName.
    ''' </summary>
    Friend Direction As String = String.Empty
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Set by CheckForDuplicates and read by UpdateDatabase to skip the insert.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Cleared at the start of each ReadIncident and set only when the duplicate check or the
    ''' insert throws; the mail loop keeps the message on the server while it is True.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    Private Sub frmCalnoLio_Importer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Sets the library-wide MailBee key before GetMailButton_Click creates any Pop3
            ' object.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            ' Loads this customer's FireStation rows into the bound controls; PicSave_Click writes
            ' edits to them back.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, GlobalCustomerID)
            ' The subject filter value loaded into the box chooses the mode: "Admin" shows only
            ' the re-parse button, any other value shows only the mail button.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If
            ' Runs last so the mail button is enabled only after the database answers.
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    Private Sub TestDatabaseConnection()
        'This sub is used to test the connectionstring. The connectionstring can then be used to connect to the same database 
        Try
            ' The button is turned off first and turned back on only after Open succeeds, so a
            ' failed connection leaves mail import unavailable until the form is reopened.
            GetMailButton.Enabled = False
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            myConnection.Close()
            myConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
            ' Leaves GetMailButton disabled; the error is reported in both the log list and a
            ' message box.
            Exit Sub
        End Try

    End Sub
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        Dim p3 As MailBee.Pop3Mail.Pop3 = Nothing
        Try
            ' Checked before the button is disabled, so an offline click changes nothing on the
            ' form.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Both counters start at zero for each run; the second box counts every deleted
            ' message, whether it was rejected for its sender or its subject.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()
            p3 = New MailBee.Pop3Mail.Pop3
            ' Replaced by the server's inbox count after login; it is used both to cap the loop
            ' and to show how many messages remain.
            Dim MessageCount As Integer = 1

            Dim sPopHost As String = PopHostTextBox.Text
            Dim sPopUserName As String = UserNameTextBox.Text
            Dim sPopPassword As String = PasswordTextBox.Text
            Dim sAcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim sSubjectFilter As String = SubjectFilterTextBox.Text
            Dim iPopPort As Integer = popPortNumber.Value
            Dim p3From As String = String.Empty
            Dim p3To As String = String.Empty
            Dim p3Subj As String = String.Empty
            Dim ReadCounter As Integer = 0
            Dim DeleteCounter As Integer = 0
            Dim TopMailsToProcess As Integer = 25
            Dim POPLogFile As String = ApplicationPath & "\Data\POP_log.txt"
            ' *** ENABLE LOGGING ***
            p3.Log.Enabled = True
            'Specify log file location and name:
            p3.Log.Filename = POPLogFile
            'Specify behavior when exception in Log class happens:
            p3.Log.DisableOnException = True
            'Clear the log file:
            p3.Log.Clear()
            ' Set again because the log calls above can take time and Refresh may reset the cursor
            ' display.
            Me.Cursor = Cursors.WaitCursor

            ' Connect and Login must both succeed before InboxMessageCount is read; a failure
            ' jumps to the outer Catch and the Finally block disconnects.
            p3.Connect(sPopHost, iPopPort, False)
            p3.Login(sPopUserName, sPopPassword)
            MessageCount = p3.InboxMessageCount
            InboxCountTextBox.Text = MessageCount.ToString
            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Me.Refresh()
            'get new mail 
            If MessageCount > 0 Then
                If MessageCount <= 25 Then
                    TopMailsToProcess = MessageCount
                End If
                ' POP3 message numbers start at 1 and stay fixed within a session because a delete
                ' only marks a message, so p3Count still addresses the right message after earlier
                ' deletes in this loop.
                For p3Count As Integer = 1 To TopMailsToProcess
                    ' Each header field is fetched with its own DownloadMessageHeader call, so
                    ' every message costs three header downloads before the filters run.
                    p3From = p3.DownloadMessageHeader(p3Count).From.Email.Trim
                    p3To = p3.DownloadMessageHeader(p3Count).To.AsString.Trim
                    p3Subj = p3.DownloadMessageHeader(p3Count).Subject.Trim
                    LogListBox.Items.Add("From: " & p3From)
                    LogListBox.Items.Add("Subject: " & p3Subj)

                    ' An empty sender box accepts every sender and an empty subject filter accepts
                    ' every subject. The sender must match exactly after trimming, while the
                    ' subject only has to contain the filter text.
                    If p3From = sAcceptEmailFrom Or sAcceptEmailFrom = "" Then
                        If p3Subj.Contains(sSubjectFilter) Or sSubjectFilter = "" Then
                            ' Declared as Object, so the later member calls are late-bound and are
                            ' resolved only at run time.
                            Dim DownloadMSG As Object = p3.DownloadEntireMessage(p3Count)
                            ' extract plain text message body from HTML if there is no plain text body.
                            DownloadMSG.MakePlainBodyFromHtmlBody()
                            ' The plain-text body is the only text passed on; HTML-only messages
                            ' depend on the conversion just above.
                            Dim sMessageRaw As String = DownloadMSG.bodyPlainText.ToString
                            '*******************DOWNLOAD BODY ONLY**********************
                            Try
                                ' The file is created if missing; OpenMode.Output then truncates
                                ' it, so each message replaces the previous body completely.
                                If Not File.Exists(MessageFilePath) Then 'This will check to see if file already exists
                                    File.Create(MessageFilePath).Dispose() 'This will create the file if non exists 
                                End If
                                ' Uses the Visual Basic file-number API with handle 3; PrintLine
                                ' writes the body followed by a line break, and FileClose must run
                                ' before ReadIncident opens the same path.
                                FileOpen(3, MessageFilePath, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
                                PrintLine(3, sMessageRaw)
                                FileClose(3)
                            Catch ex As Exception
                                LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                ' When the body cannot be saved, the message is skipped without
                                ' parsing or deleting it, so it stays on the server and neither
                                ' counter moves.
                                Continue For
                            End Try
                            '*******************DOWNLOAD ATTACHMENTS********************
                            Try
                                If Not File.Exists(AttachmentFilePath) Then 'This will check to see if file already exists
                                    File.Create(AttachmentFilePath).Dispose() 'This will create the file if non exists 
                                End If
                                ' A failure here is only logged; parsing and deletion still go
                                ' ahead for the message.
                                If DownloadMSG.HasAttachments Then
                                    For Each att As Attachment In DownloadMSG.attachments
                                        att.Save(AttachmentFilePath, True)
                                    Next
                                End If
                            Catch ex As Exception
                                LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                            End Try
                            ' Parses the body just written and stores the incident; it clears
                            ' IncidentStoreFailed at its start, so the check below reflects this
                            ' message only.
                            ReadIncident()
                            ' Messages are deleted after parsing even when they are not an
                            ' incident, are duplicates or fail to parse; only a failed duplicate
                            ' check or insert keeps them.
                            If Not IncidentStoreFailed Then p3.DeleteMessage(p3Count)
                            ReadCounter += 1
                            NumberOfProcessedTextBox.Text = ReadCounter.ToString
                            Me.Refresh()
                        Else
                            ' Accepted senders whose subject does not contain the filter are
                            ' deleted from the server, not just skipped.
                            p3.DeleteMessage(p3Count)
                            DeleteCounter += 1
                            LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeleteCounter.ToString
                            Me.Refresh()
                        End If
                    Else
                        ' Messages from any sender other than the configured one are deleted.
                        p3.DeleteMessage(p3Count)
                        DeleteCounter += 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")
                        UnknowSenderCountTextBox.Text = DeleteCounter.ToString
                        Me.Refresh()
                    End If
                    'updat the import counter
                    InboxCountTextBox.Text = (MessageCount - DeleteCounter - ReadCounter).ToString
                    ' Lets the form repaint and handle input between messages during a long
                    ' import.
                    Application.DoEvents()
                Next
                Try
                    ' Under POP3, messages marked for deletion are removed only when the session
                    ' ends normally, so this Disconnect is what commits the deletes from the loop.
                    p3.Disconnect()
                Catch
                End Try
                ' Refreshes the incident list form only if it has already been created, so a
                ' closed list is not reopened.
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
            ' An exception here abandons the rest of the loop; messages not yet reached stay on
            ' the server and the Finally block still runs.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)

            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            ' Runs on every exit path, including the early Exit Sub in the Catch, so the button is
            ' always re-enabled.
            GetMailButton.Enabled = True
            Try
                ' Disconnects only if the session is still open, because the normal path has
                ' already disconnected.
                If p3 IsNot Nothing AndAlso p3.IsConnected Then p3.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Loads the saved message body into RawIncidentListBox, which serves as ParseIncident's line
    ''' array, and then parses it.
    ''' </summary>
    Private Sub ReadIncident()
        ' Cleared before any parsing, so an early exit in ParseIncident leaves the flag False and
        ' the caller deletes the message.
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            'Open text file
            Dim RawReader As New StreamReader(MessageFilePath)
            ' One list item per text line, in file order; ParseIncident addresses lines by their
            ' index in this list.
            Do While Not RawReader.EndOfStream 'loop thru file until end of file
                RawIncidentListBox.Items.Add(RawReader.ReadLine)
            Loop
            ' The reader is closed before parsing; GetMailButton_Click rewrites this file on the
            ' next message.
            RawReader.Close()
            RawReader.Dispose()
            ParseIncident()
        Catch ex As Exception
            ' Exceptions that escape ParseIncident land here, such as one from the cross street
            ' section, which has no Try of its own. The rest of the parse and the insert are then
            ' skipped, and because IncidentStoreFailed stays False, the mail loop still deletes
            ' the message.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Each section scans RawIncidentListBox from index 0 for a label. It often joins the label
    ''' line with the next line, then cuts a value out with 1-based Mid offsets measured from the
    ''' 0-based IndexOf of the label. Sections are independent, and a failing section usually just
    ''' logs and leaves its field at the reset value.
    ''' </summary>
    Private Sub ParseIncident()
        Dim ReadString As String = ""
        Dim ReadString2 As String = ""
        Dim FindRecord As Integer = 0
        Dim EndRecord As Integer = 0
        Dim Counter As Integer = 0
        Dim RecordCount As Integer = RawIncidentListBox.Items.Count

        Dim i As Integer = 1
        ' Fields are reset for each message, except State, ZipCode and Apt.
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
        ZipCode = String.Empty
        CrossStreet = String.Empty
        ' Defaults to the numbered-address form; the location section changes it.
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

        '*******************************CHECK HEADER****************************
        Try
            i = 0
            ReadString = ""
            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("CALNOLIO POLICE DEPT") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' The loop may end without a match, so the label is tested again; a message without
            ' the department header text is not treated as a report.
            If Not ReadString.Contains("CALNOLIO POLICE DEPT") Then
                LogListBox.Items.Add("This incident is not an incident")
                LogListBox.Items.Add("")
                ' Exits before the incident number, duplicate check and insert, so nothing is
                ' stored. IncidentStoreFailed stays False, so the message is deleted.
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT TITLE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
        '**************************CHECK FOR DISPATCH DATE**********************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString2 = ""
            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("Date Received:") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Joined with a space so a value that wraps onto the next line is still found after
            ' the label.
            ReadString = RawIncidentListBox.Items(i - 1) & " " & RawIncidentListBox.Items(i)
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("Date Received:") Then
                    FindRecord = ReadString.IndexOf("Date Received:")
                    ' "Date Received:" is 14 characters, so Mid start FindRecord + 17 (1-based) is
                    ' 0-based FindRecord + 16, skipping the label and two more characters; 12
                    ' characters are taken and trimmed.
                    ReadString2 = Trim(Mid(ReadString, FindRecord + 17, 12))
                    ' Implicit String-to-Date conversion, which follows the current culture; text
                    ' that is not a date throws, and the four dates keep their Nothing reset
                    ' value.
                    DispatchDate = ReadString2
                    ' The report supplies one date, so enroute, on-scene and close share it, and
                    ' only their times differ.
                    EnrouteDate = DispatchDate
                    OnsceneDate = DispatchDate
                    CloseDate = DispatchDate
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT DATE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '**************************GET LOCAL INCIDENT NUMBER************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString = RawIncidentListBox.Items(i)
            ' This value is cut from the found line alone, without joining the next line.
            Do Until ReadString.Contains("Complaint #") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("Complaint #") Then
                    FindRecord = ReadString.IndexOf("Complaint #")
                    ' "Complaint #" is 11 characters; Mid start FindRecord + 12 is 0-based
                    ' FindRecord + 11, right after the label, and up to 15 characters are taken.
                    LocalIncidentNumber = Trim(Mid(ReadString, FindRecord + 12, 15)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            ' Unlike most sections, a failure here exits the whole parse, so nothing after it runs
            ' and no row is inserted.
            Exit Sub
        End Try
        '**************************GET CROSS STREET TO 49**************************
        i = 0
        ReadString = ""
        Counter = 0
        FindRecord = 0
        EndRecord = 0
        ReadString = RawIncidentListBox.Items(i)
        Do Until ReadString.Contains("Cross Street:") Or i >= RecordCount - 1
            ReadString = RawIncidentListBox.Items(i)
            i += 1
        Loop
        ' Requires both labels in the two joined lines; without "Municipality:" CrossStreet stays
        ' empty, which makes the location section choose the numbered-address form.
        ReadString = RawIncidentListBox.Items(i - 1) & " " & RawIncidentListBox.Items(i)
        Counter = ReadString.Length
        If Counter > 10 Then
            If ReadString.Contains("Cross Street:") Then
                FindRecord = ReadString.IndexOf("Cross Street:")
                If ReadString.Contains("Municipality:") Then
                    EndRecord = ReadString.IndexOf("Municipality:")
                    ' "Cross Street:" is 13 characters; start FindRecord + 15 is 0-based
                    ' FindRecord + 14, one character past the label. The length ends two
                    ' characters before "Municipality:", and Math.Max keeps it from going negative
                    ' when the labels are close together.
                    CrossStreet = Trim(Mid(ReadString, FindRecord + 15, Math.Max(EndRecord - FindRecord - 15, 0)))
                End If
            End If
        End If
        '*******************GET LOCATION FROM 'LOC' TO 'NEAREST X STREET******
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString = RawIncidentListBox.Items(i)
            ' "Cross Street:" also contains "Street:", so this scan stops at whichever of the two
            ' lines comes first.
            Do Until ReadString.Contains("Street:") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Joined with no space, unlike the date and cross street sections, so the text of the
            ' two lines runs together.
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i)
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("Street:") Then
                    FindRecord = ReadString.IndexOf("Street:")
                    If ReadString.Contains("Tract:") Then
                        EndRecord = ReadString.IndexOf("Tract:")
                        ' "Street:" is 7 characters; start FindRecord + 9 is 0-based FindRecord +
                        ' 8, one past the label, and the text ends two characters before "Tract:".
                        ' Without "Tract:" ReadString stays the whole joined text.
                        ReadString = Trim(Mid(ReadString, FindRecord + 9, EndRecord - FindRecord - 9))
                        're-evaluate this when the crossstreet is blank.. seems like some loc dont have a cross street and the exit street numnber changes to street suffix
                    End If
                End If
                ' A cross street of three or more characters means the location is taken as a
                ' street name only. Otherwise the text before the first space becomes the number
                ' and the rest the name.
                If CrossStreet.Length >= 3 Then
                    StreetName = Trim(Mid(ReadString, 1, 50)).Trim
                    Direction = "2"
                    StreetNumber = ""
                Else
                    ' With no space IndexOf gives -1; Math.Max turns it into 0, so the number is
                    ' empty and the whole text becomes the name.
                    FindRecord = ReadString.IndexOf(" ")
                    StreetNumber = Trim(Mid(ReadString, 1, Math.Max(FindRecord, 0))).Trim
                    StreetName = Trim(Mid(ReadString, Math.Max(FindRecord, 0) + 1, 50)).Trim
                    Direction = "1"
                    CrossStreet = ""
                End If
                ' Also catches the cross street branch, where StreetNumber is empty. A number with
                ' no digit at all is treated as part of the name, while one with a digit is
                ' dropped: "12A MAIN ST" keeps name "MAIN ST" and blank number, and "OAK ST" gives
                ' name "OAK ST".
                If Not IsNumeric(StreetNumber) Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(ReadString, 1, 50)).Trim
                    StreetNumber = ""
                End If
                ' Two-letter prefixes are tested after the one-letter ones. "NE MAIN" does not
                ' match "N " because its first two characters are "NE", so it reaches the NE test.
                ' Each test runs on the name as already shortened, so more than one can apply.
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
                ' Counter is measured once and not updated inside the suffix tests. After a match
                ' shortens the name, later Mid calls start past its end and return an empty
                ' string, so normally only one suffix is removed.
                Counter = StreetName.Length
                If Counter >= 4 Then
                    ' Example: "MAIN ST NE" has length 10; Mid(s, 8, 3) is " NE", so the suffix is
                    ' NE and the name becomes "MAIN ST".
                    If Mid(StreetName, Counter - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, Counter - 3).Trim
                    End If
                    If Mid(StreetName, Counter - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, Counter - 3).Trim
                    End If
                    If Mid(StreetName, Counter - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, Counter - 3).Trim
                    End If
                    If Mid(StreetName, Counter - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, Counter - 3).Trim
                    End If
                    ' One-letter suffixes look at the last two characters: "MAIN ST N" (length 9)
                    ' gives Mid(s, 8, 2) = " N", so the suffix is N and the name becomes "MAIN
                    ' ST".
                    If Mid(StreetName, Counter - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, Counter - 2).Trim
                    End If
                    If Mid(StreetName, Counter - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, Counter - 2).Trim
                    End If
                    If Mid(StreetName, Counter - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, Counter - 2).Trim
                    End If
                    If Mid(StreetName, Counter - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, Counter - 2).Trim
                    End If
                    ' Recomputed here because the suffix step may have shortened the name.
                    Counter = StreetName.Length
                    If Counter >= 4 Then
                        ' A space as the third-from-last character marks a two-letter type: "MAIN
                        ' ST" (length 7) has a space at position 5, so the type is "ST" and the
                        ' name becomes "MAIN". The tests go two, three, then four letters, and the
                        ' first that matches wins.
                        If Mid(StreetName, Counter - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, Counter - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, Counter - 3).Trim
                            End If
                        ElseIf Mid(StreetName, Counter - 3, 1).Contains(" ") Then
                            ' Example: "OAK AVE" has its space at position 4, so the type is "AVE"
                            ' and the name becomes "OAK".
                            StreetType = Mid(StreetName, Counter - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, Counter - 4).Trim
                            End If
                        ElseIf Counter >= 5 AndAlso Mid(StreetName, Counter - 4, 1).Contains(" ") Then
                            ' The Counter >= 5 guard keeps Mid's start at 1 or more for the
                            ' four-letter test, e.g. "ELM BLVD" gives type "BLVD".
                            StreetType = Mid(StreetName, Counter - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, Counter - 5).Trim
                            End If
                        End If
                    End If
                End If
                ' A numeric trailing word such as "ROUTE 22" stays in StreetName above and is
                ' cleared from StreetType here.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '********************************GET THE DISPATCH CODE*************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString = RawIncidentListBox.Items(i)
            ' Both labels must be on the same line for the scan to stop there.
            Do Until (ReadString.Contains("Dispatch Code:") And ReadString.Contains("Description:")) Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Joined with no separator; the description is cut only when "Call Type:" also appears
            ' in the two lines.
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i)
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("Call Type:") Then
                    FindRecord = ReadString.IndexOf("Description:")
                    EndRecord = ReadString.IndexOf("Call Type:")
                    ' "Description:" is 12 characters; start FindRecord + 13 is 0-based FindRecord
                    ' + 12, right after the label, and the text ends two characters before "Call
                    ' Type:". The result is stored in upper case.
                    Description = Trim(Mid(ReadString, FindRecord + 13, EndRecord - FindRecord - 13)).Trim.ToUpper
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CALL TYPE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '*******************************GET COMPLAINANT NAME****************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("Complainant") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Joined with no separator, like the other sections below.
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i)
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("Complainant") Then
                    FindRecord = ReadString.IndexOf("Complainant")
                    ' "Complainant" is 11 characters; start FindRecord + 13 is 0-based FindRecord
                    ' + 12, one past the label. Up to 25 characters are taken, so longer names are
                    ' cut.
                    CallerName = Trim(Mid(ReadString, FindRecord + 13, 25)).Trim
                    ' Commas are removed rather than used to split the name.
                    If CallerName.Contains(",") Then
                        CallerName = CallerName.Replace(",", "")
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '*******************************GET COMPLAINANT PHONE NUMBER****************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString = RawIncidentListBox.Items(i)
            ' Repeats the complainant scan because the phone number is taken from the same two
            ' lines.
            Do Until ReadString.Contains("Complainant") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i)
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("(") Then
                    FindRecord = ReadString.IndexOf("(")
                    ' Takes 14 characters starting at the first "(" in the two lines. Three digits
                    ' in parentheses, a space, three digits, a hyphen and four digits make exactly
                    ' 14 characters.
                    CallerPhone = Trim(Mid(ReadString, FindRecord + 1, 14)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '********************************************************************************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0

            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("Municipality:") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Joined with no separator; the municipality is cut only when "Business:" is also
            ' present.
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i)
            Counter = ReadString.Length
            If Counter > 10 Then
                If ReadString.Contains("Business:") Then
                    FindRecord = ReadString.IndexOf("Municipality:")
                    EndRecord = ReadString.IndexOf("Business:")
                    ' "Municipality:" is 13 characters; start FindRecord + 14 is right after the
                    ' label, and the text ends two characters before "Business:". It is
                    ' upper-cased, and LookupZipCode uses it as the @City match value and
                    ' UpdateDatabase stores it as City.
                    Municipality = Trim(Mid(ReadString, FindRecord + 14, EndRecord - FindRecord - 14)).Trim.ToUpper
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '********************************GET DISPATCH AND ***************************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString2 = ""
            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("Times:") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Joins the label line and the two lines after it. Items(i + 1) throws into the Catch
            ' when the label is on the second-to-last line or not found at all.
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i) & RawIncidentListBox.Items(i + 1)
            ' Replace makes a single pass, so each pair of spaces becomes one space; a run of four
            ' becomes two, not one.
            ReadString = ReadString.Replace("  ", " ")
            Counter = ReadString.Length
            If Counter > 10 Then
                ' If the label is missing IndexOf gives -1, and Mid reads from position 12
                ' instead; the colon test below discards such text unless it happens to contain a
                ' colon.
                FindRecord = ReadString.IndexOf("Dispatched:")
                ' "Dispatched:" is 11 characters; start FindRecord + 13 is 0-based FindRecord +
                ' 12, one past the label, and five characters fit an HH:MM time.
                DispatchTime = Trim(Mid(ReadString, FindRecord + 13, 5))
                ' Anything without a colon is treated as no time and stored empty.
                If Not DispatchTime.Contains(":") Then
                    DispatchTime = ""
                End If
            End If


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '********************************GET ARRIVED ON SCENE*************************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString2 = ""
            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("Times:") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ' Same three-line window and space collapsing as the dispatch time section.
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i) & RawIncidentListBox.Items(i + 1)
            ReadString = ReadString.Replace("  ", " ")
            Counter = ReadString.Length
            If Counter > 10 Then
                FindRecord = ReadString.IndexOf("Arrived:")
                ' "Arrived:" is 8 characters; start FindRecord + 10 is one character past the
                ' label, taking an HH:MM time.
                OnsceneTime = Trim(Mid(ReadString, FindRecord + 10, 5))
                If Not OnsceneTime.Contains(":") Then
                    OnsceneTime = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING ONSCENE TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        '********************************GET Closed*************************************
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString2 = ""
            ReadString = RawIncidentListBox.Items(i)
            Do Until ReadString.Contains("Times:") Or i >= RecordCount - 1
                ReadString = RawIncidentListBox.Items(i)
                i += 1
            Loop
            ReadString = RawIncidentListBox.Items(i - 1) & RawIncidentListBox.Items(i) & RawIncidentListBox.Items(i + 1)
            ReadString = ReadString.Replace("  ", " ")
            Counter = ReadString.Length
            If Counter > 10 Then
                FindRecord = ReadString.IndexOf("Completed:")
                ' "Completed:" is 10 characters; start FindRecord + 12 is one character past the
                ' label.
                CloseTime = Trim(Mid(ReadString, FindRecord + 12, 5))
                If Not CloseTime.Contains(":") Then
                    CloseTime = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CLOSE TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
        'GET NARITIVE
        Try
            i = 0
            ReadString = ""
            Counter = 0
            FindRecord = 0
            EndRecord = 0
            ReadString = RawIncidentListBox.Items(i)
            ' Unlike the label scans, this loop reaches the last line, so the stored narrative is
            ' the full message.
            Do Until i >= RecordCount
                ReadString = RawIncidentListBox.Items(i)
                Naritive += Trim(ReadString) & vbCrLf
                i += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
        ' Order matters: the incident number must exist before the duplicate check, which matches
        ' on it, and UpdateDatabase reads the DuplicateIncident flag the check sets.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()
    End Sub
    Private Sub GetMaxIncidentNumber()
        Try
            ' Fallback when the table has no numeric maximum: the two-digit current year followed
            ' by 00001, seven characters in all.
            IncidentNumber = Now.Date.ToString("yy") + "00001"
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim mySelectQuery As String = "SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Customers_CustomerID = @CustomerID"
            Dim myCommand As New MySqlCommand(mySelectQuery, myConnection)
            myCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' MAX returns NULL when the customer has no rows, which is not numeric, so the
            ' fallback stays. Once any numeric value exists, numbering continues from it
            ' regardless of the year, e.g. a maximum of 2300412 gives 2300413.
            If IsNumeric(myCommand.ExecuteScalar) Then
                ' The query runs a second time here to get the value, and it is converted to
                ' Integer.
                Dim MaxIncident As Integer = myCommand.ExecuteScalar
                MaxIncident += 1
                IncidentNumber = MaxIncident.ToString
            End If
            myConnection.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    Private Sub LookupZipCode()
        Try
            ' A missing or one-character municipality skips the lookup, leaving State and ZipCode
            ' as they were.
            If Municipality.Length < 2 Then
                Exit Sub
            End If
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim mySelectQuery As String = "SELECT State, ZipCode FROM City_ZipCodeList " & _
                        "WHERE Customers_CustomerID = @CustomerID " & _
                        "AND City_ZipCodeList.City = @City"
            Dim myCommand As New MySqlCommand(mySelectQuery, myConnection)
            myCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            myCommand.Parameters.AddWithValue("@City", Municipality)
            Dim myDataReader As MySqlDataReader
            Dim hasRows As Boolean
            ' CloseConnection makes closing the reader close the connection as well.
            myDataReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)
            hasRows = myDataReader.HasRows
            If hasRows = True Then
                ' Every matching row is read and each one overwrites the fields, so when a city
                ' has several rows the last one returned wins.
                While myDataReader.Read()
                    State = myDataReader("State").ToString
                    ZipCode = myDataReader("ZipCode").ToString
                End While
            End If
            myDataReader.Close()
            myConnection.Close()
            myCommand.Dispose()
            myConnection.Dispose()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    Private Sub CheckForDuplicates()
        Try
            DuplicateIncident = False
            ' A local number shorter than two characters skips the check, so DuplicateIncident
            ' stays False and the incident is inserted.
            If LocalIncidentNumber.Length < 2 Then
                Exit Sub
            End If
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            ' A row counts as a duplicate for this customer when it matches either the local
            ' complaint number or the newly computed NFIRS number.
            Dim mySelectQuery As String = "SELECT LocalIncidentNumber, IncidentNFIRS  FROM Incidents " & _
                        "WHERE (LocalIncidentNumber = @LocalIncidentNumber OR IncidentNFIRS = @IncidentNFIRS) " & _
                        "AND Customers_CustomerID = @CustomerID"
            Dim myCommand As New MySqlCommand(mySelectQuery, myConnection)
            myCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            myCommand.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
            myCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim myDataReader As MySqlDataReader
            Dim hasRows As Boolean
            myDataReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)
            hasRows = myDataReader.HasRows
            If hasRows = True Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            myConnection.Close()
            myCommand.Dispose()
            myConnection.Dispose()
        Catch ex As Exception
            ' DuplicateIncident was already set to False above, so UpdateDatabase still tries the
            ' insert. The flag set here keeps the message on the server even if that insert
            ' succeeds.
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PopulateIncidentListBox()

        Try
            ' Adds one block per message without clearing the list, so a mail run shows every
            ' parsed incident one after another, followed by a blank line.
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
            ' Written before the duplicate check and insert run, so this line appears even when
            ' the incident is later skipped or fails to store.
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Imported")
            Me.Refresh()
        Catch
        End Try
    End Sub
    Private Sub UpdateDatabase()
        Try
            ' A duplicate is reported in the log and not stored. IncidentStoreFailed stays False,
            ' so the mail loop deletes the message.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The column list and the VALUES list are matched by position, so adding a column
            ' means adding a parameter at the same place in both lists.
            Dim myInsertQuery As String = "INSERT INTO Incidents (Customers_CustomerID, " & _
                                                                "IncidentNFIRS, " & _
                                                                "LocalIncidentNumber, " & _
                                                                "DispatchDateNFIRS, " & _
                                                                "DispatchTimeNFIRS, " & _
                                                                "EnrouteDateNFIRS, " & _
                                                                "EnrouteTimeNFIRS, " & _
                                                                "OnSceneDateNFIRS, " & _
                                                                "OnsceneTimeNFIRS, " & _
                                                                "CloseDateNFIRS, " & _
                                                                "CloseTimeNFIRS, " & _
                                                                "LocNumberPost, " & _
                                                                "LocPrefix, " & _
                                                                "LocStreetName, " & _
                                                                "LocSuffix, " & _
                                                                "LocStreetType, " & _
                                                                "LocCrossStreet, " & _
                                                                "IncidentDescription, " & _
                                                                "Name, " & _
                                                                "Phone, " & _
                                                                "City, " & _
                                                                "State, " & _
                                                                "ZipCode, " & _
                                                                "Appartment, " & _
                                                                "RipAndRun, " & _
                                                                "Direction, " & _
                                                                "MyFDIDNumber, " & _
                                                                "MyState) " & _
                                                "VALUES  (@Customers_CustomerID, " & _
                                                        "@IncidentNFIRS, " & _
                                                        "@LocalIncidentNumber, " & _
                                                        "@DispatchDate, " & _
                                                        "@DispatchTime, " & _
                                                        "@EnrouteDate, " & _
                                                        "@EnrouteTime , " & _
                                                        "@OnSceneDate, " & _
                                                        "@OnsceneTime, " & _
                                                        "@CloseDate, " & _
                                                        "@CloseTime, " & _
                                                        "@StreetNumber, " & _
                                                        "@StreetPrefix, " & _
                                                        "@StreetName, " & _
                                                        "@StreetSuffix, " & _
                                                        "@StreetType, " & _
                                                        "@CrossStreet, " & _
                                                        "@IncidentDescription, " & _
                                                        "@CallerName, " & _
                                                        "@CallerPhoneNumber, " & _
                                                        "@City, " & _
                                                        "@State, " & _
                                                        "@ZipCode, " & _
                                                        "@Appartment, " & _
                                                        "@RipAndRun, " & _
                                                        "@Direction, " & _
                                                        "@MyFDIDNumber, " & _
                                                        "@MyState)"
            Dim myCommand As New MySqlCommand(myInsertQuery, myConnection)
            myCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            myCommand.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            myCommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' Date-typed parameters receive the Date fields as they are, including the Nothing
            ' default when the date text did not convert.
            myCommand.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            myCommand.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            myCommand.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            myCommand.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            myCommand.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            myCommand.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            myCommand.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            myCommand.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            myCommand.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            myCommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            myCommand.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            myCommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            myCommand.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            myCommand.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            myCommand.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            myCommand.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            myCommand.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            myCommand.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            myCommand.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            myCommand.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            ' Apt is never assigned, so this is always the empty string.
            myCommand.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            ' LongText because the narrative holds the entire message body.
            myCommand.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            myCommand.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            myCommand.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            ' The state column is always given this fixed value rather than the State looked up
            ' from the municipality.
            myCommand.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"
            myConnection.Open()
            ' The inner Finally closes the connection even when the insert throws; the exception
            ' then reaches the outer Catch.
            Try
                myCommand.ExecuteNonQuery()
            Finally
                myConnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch ex As Exception
            ' Marks the store as failed so GetMailButton_Click leaves the message on the server
            ' for a later run.
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    Private Sub PicSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSave.Click
        Try
            ' Validate and EndEdit push pending control edits into the bound FireStation row, so
            ' UpdateAll sees them.
            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            ' Saves every changed table in the dataset through the adapter manager; Beep is the
            ' only success signal.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the mode switch done at load; it has no Handles clause in this form.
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
    ''' Re-parses the body file saved by the last mail run without contacting the mail server, so
    ''' the incident still goes through the duplicate check and insert.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ' Any error is swallowed by the empty Catch below, and IncidentStoreFailed is not
            ' checked because there is no message to delete.
            ReadIncident()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles FormClosing despite its name and brings the incident list form back into use, if it
    ''' has been created.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch
        End Try
    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Disposes the form after it closes, so the next use of the default instance builds a new
        ' one and re-reads the login values in the field initializers.
        Me.Dispose()
    End Sub
End Class
