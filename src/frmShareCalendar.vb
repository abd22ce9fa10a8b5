' Lets the user pick events from a date range and members from a list, then mails each checked
' event to the checked members as an iCalendar meeting request over SMTP. On load the form reads
' the customer's SMTP account and fills the member list. Releasing the mouse on the month calendar
' fills the event list for the selected range. The share button starts a thread that hands
' SendMessage back to the form's thread; SendMessage re-reads each checked event, builds the
' calendar text and sends one message per event. It reads the event ID after "ID:" and the address
' after "#" from the list text the loaders write, so those formats must stay in step.
Imports MySql.Data.MySqlClient
Imports MailBee.Global
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail
Imports MailBee.Security
Imports MailBee.SmtpMail
Imports MailBee.Mime
Imports MailBee
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Public Class frmShareCalendar

    ''' <summary>
    ''' Both values are copied from the login form when this form is created, so login must have set
    ''' them first; every query here filters on GlobalCustomerID.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Load checks for this file beside the executable before it touches any mail code.
    ''' </summary>
    Friend MailBeePath As String = ApplicationPath & "\MailBee.NET.dll"

    ''' <summary>
    ''' LoadMailSettings fills these four fields; until then the server name and credentials are
    ''' empty and the port is 25.
    ''' </summary>
    Friend smtpServerName As String = String.Empty
    Friend MyEmailAddress As String = String.Empty
    Friend MyEmailPassword As String = String.Empty
    Friend smtpPortNumber As Int32 = 25

    ''' <summary>
    ''' Holds the latest send thread started by the share button.
    ''' </summary>
    Friend Thread3 As Threading.Thread

    Private Sub ExpressText_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' This shared setting turns off the cross-thread check for every form, not only this one.
            Control.CheckForIllegalCrossThreadCalls = False

            ' If the DLL is absent, the form closes without loading settings or members.
            If File.Exists(MailBeePath) Then
                MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
                RecipiantListBox.Items.Clear()
                LoadMailSettings()
                GetMembersList()
                frmMainMenu.Cursor = Cursors.Default
            Else
                MessageBox.Show("File MailBee.NET.dll is missing.  Contact Contoso Support", "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads the customer's SMTP server, account and port into the form's fields. If several rows
    ''' match, the last one read wins; if none match, the fields keep their defaults. A null or
    ''' non-numeric port makes CInt throw; the error is shown as a message, and the fields already
    ''' read from that row stay set.
    ''' </summary>
    Private Sub LoadMailSettings()
        Try
            Using Conn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Conn.Open()
            Dim SQLQuery As String = "SELECT smtpServerName, MyEmailAddress, MyEmailPassword, smtpPortNumber FROM FireStation WHERE Customers_CustomerID = @CustomerID"
            Dim Command As MySqlCommand = New MySqlCommand(SQLQuery, Conn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection ties the connection to the reader, so closing the reader below also
            ' closes Conn.
            Dim MysqlReader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If MysqlReader.HasRows Then

                While MysqlReader.Read()
                    smtpServerName = MysqlReader("smtpServerName").ToString
                    MyEmailAddress = MysqlReader("MyEmailAddress").ToString
                    MyEmailPassword = MysqlReader("MyEmailPassword").ToString
                    smtpPortNumber = CInt(MysqlReader("smtpPortNumber"))
                End While
            End If

            MysqlReader.Close()
            Conn.Close()
            Command.Dispose()
            Conn.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Mail Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the recipient list with members in the four listed statuses, sorted by last then first
    ''' name, and checks each entry. The checking loop runs after the Try, so entries loaded before
    ''' an error are still checked.
    ''' </summary>
    Private Sub GetMembersList()

        Try

            RecipiantListBox.Items.Clear()

            Using Conn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            Conn.Open()

            Dim SQLQuery As String = "SELECT IDNumber, LastName, FirstName, MI, Suffix, EmailAddress FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND (Status = 'Active' OR Status = 'Inactive' OR Status = 'Probationary' OR Status = 'Career') ORDER BY LastName, FirstName"

            Dim Command As MySqlCommand = New MySqlCommand(SQLQuery, Conn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim MysqlReader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If MysqlReader.HasRows Then

                While MysqlReader.Read()
                    ' Addresses of ten characters or fewer, including empty ones, are left out of
                    ' the list.
                    If MysqlReader("EmailAddress").ToString.Length > 10 Then
                        RecipiantListBox.Items.Add(MysqlReader("IDNumber").ToString & "    " & MysqlReader("LastName").ToString & ", " & MysqlReader("FirstName").ToString & "  " & MysqlReader("MI").ToString & "  " & MysqlReader("Suffix").ToString & vbTab & vbTab & vbTab & "#" & MysqlReader("EmailAddress").ToString)
                    End If
                End While
            End If

            MysqlReader.Close()
            Conn.Close()
            Command.Dispose()
            Conn.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        For x As Integer = 0 To RecipiantListBox.Items.Count - 1
            RecipiantListBox.SetItemChecked(x, True)
        Next

    End Sub

    ''' <summary>
    ''' Lists the events in the calendar's selected range that are marked for the calendar, ordered
    ''' by date and time, and checks them all. Both ends are formatted as yyyy-MM-dd and passed to
    ''' BETWEEN; a single clicked day gives equal start and end strings.
    ''' </summary>
    Private Sub MonthCalendar_mouseup(sender As Object, e As MouseEventArgs) Handles MonthCalendar.MouseUp
        Try
            Dim eventDescription As String = String.Empty
            Dim EventTimeString As String = String.Empty
            Dim eventID As String = String.Empty
            Dim eventDate As Date = Nothing

            Dim DateStart As Date = MonthCalendar.SelectionStart
            Dim DateEnd As Date = MonthCalendar.SelectionEnd
            Dim StartDate As String = DateStart.ToString("yyyy-MM-dd")
            Dim EndDate As String = DateEnd.ToString("yyyy-MM-dd")

            ' Cleared before the query, so an empty range leaves no events from the previous
            ' selection.
            EventListBox.Items.Clear()

            Using Conn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Conn.Open()
            Dim SQLQuery As String = "SELECT EventID, Description, EventDate, StartTime  FROM Attendance WHERE EventDate BETWEEN @StartDate AND @EndDate AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY EventDate, StartTime"
            Dim Command As MySqlCommand = New MySqlCommand(SQLQuery, Conn)
            Command.Parameters.AddWithValue("@StartDate", StartDate)
            Command.Parameters.AddWithValue("@EndDate", EndDate)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim MysqlReader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If MysqlReader.HasRows Then
                While MysqlReader.Read()
                    eventDescription = MysqlReader("Description").ToString
                    EventTimeString = MysqlReader("StartTime").ToString
                    eventID = MysqlReader("EventID").ToString
                    eventDate = CDate(MysqlReader("EventDate"))
                    ' The event ID must stay at the end, after "ID: ", where SendMessage reads it
                    ' back; the long run of spaces comes before it.
                    EventListBox.Items.Add(CStr(eventDate) & vbTab & "   Time: " & EventTimeString & vbTab & "   Desc: " & eventDescription & "                                                          ID: " & eventID)
                End While
            End If

            MysqlReader.Close()
            Conn.Close()
            Command.Dispose()
            Conn.Dispose()
            End Using
            For x As Integer = 0 To EventListBox.Items.Count - 1
                EventListBox.SetItemChecked(x, True)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Events", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Re-enabled here too, so an error while loading events leaves sharing available.
            ShareCalendarButton.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Disables the button so a second send cannot start while one is running; SendMessage enables
    ''' it again on its ways out.
    ''' </summary>
    Private Sub SendTextButton_Click(sender As Object, e As EventArgs) Handles ShareCalendarButton.Click
        ShareCalendarButton.Enabled = False
        ' The send is started on a separate thread, which hands the work to the form's thread. Being
        ' a background thread, it does not keep the process alive once the app closes.
        Thread3 = New Threading.Thread(AddressOf SendMessage)
        Thread3.IsBackground = True
        Thread3.Start()
    End Sub

    ''' <summary>
    ''' Builds one invitation per checked event and sends it to every checked member. Started on
    ''' Thread3, it runs on the form's thread.
    ''' </summary>
    Private Sub SendMessage()

        ' On the send thread InvokeRequired is true, so the method calls itself again through
        ' Invoke on the form's thread and the background call returns. All control access below
        ' then happens on the form's thread.
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf SendMessage))
            Exit Sub
        End If

        Try
            Dim EventCalString As String = String.Empty

            Dim StartSearch As Int32 = 0
            Dim DashPlace As String = String.Empty
            Dim EventTime As Date = Nothing
            Dim EventTimeString As String = "00:00"
            Dim EventTimeString2 As String = "00:00"
            Dim startDateString As String = String.Empty
            Dim EndDateString As String = String.Empty
            Dim DateStamp As String = String.Empty
            Dim EndStamp As String = String.Empty
            Dim DTStamp As String = Date.UtcNow.ToString()
            Dim EventID As Int32 = 0
            Dim DrillLocation As String = String.Empty
            Dim Reminder As String = "15"
            Dim DrillDescription As String = String.Empty
            Dim DrillLength As Int32 = 0
            Dim selectedMembers As Int32 = 0
            Dim selectedEvents As Int32 = 0
            Dim result As String = String.Empty
            Dim sharedEvents As Int32 = 0
            Dim sharedMembers As Int32 = 0

            ' Counting first lets the method stop with a warning before any database or mail work
            ' when no member is checked; the same is done for events next.
            For f As Integer = 0 To RecipiantListBox.Items.Count - 1
                If (RecipiantListBox.GetItemCheckState(f) = CheckState.Checked) Then
                    selectedMembers += 1
                End If
            Next

            If selectedMembers < 1 Then
                MessageBox.Show("One or more MEMBERS need to be selected", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ShareCalendarButton.Enabled = True
                Exit Sub
            End If

            For f As Integer = 0 To EventListBox.Items.Count - 1
                If (EventListBox.GetItemCheckState(f) = CheckState.Checked) Then
                    selectedEvents += 1
                End If
            Next

            If selectedEvents < 1 Then
                MessageBox.Show("One or more EVENTS need to be selected", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ShareCalendarButton.Enabled = True
                Exit Sub
            End If

            ' Each checked event is handled on its own, with one query, one calendar body and one
            ' message to all checked members.
            For f As Integer = 0 To EventListBox.Items.Count - 1
                If (EventListBox.GetItemCheckState(f) = CheckState.Checked) Then

                    EventCalString = CStr(EventListBox.Items(f))
                    If EventCalString.Contains("ID:") Then
                        StartSearch = EventCalString.IndexOf("ID:")
                        ' IndexOf is zero-based and Mid is one-based, so StartSearch + 4 is the
                        ' character just after "ID:". Up to 20 characters are taken and trimmed.
                        ' Example: for an item ending "ID: 42", Mid starts at the space and the
                        ' trim leaves "42".
                        EventID = CInt(Trim(Mid(EventCalString, StartSearch + 4, 20)).Trim)
                        ' Reset for each event, so an ID with no matching row keeps Nothing and is
                        ' skipped by the check below instead of reusing the previous event's date.
                        EventTime = Nothing
                        Using Conn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                        Conn.Open()
                        ' Details are re-read by ID rather than taken from the list text, which
                        ' holds only the date, time, description and ID. If several rows match,
                        ' the last one wins.
                        Dim SQLQuery As String = "SELECT Description, EventDate, StartTime, DrillLength, Location, Reminder FROM Attendance WHERE Customers_CustomerID = @CustomerID AND EventID = @EventID"
                        Dim Command As MySqlCommand = New MySqlCommand(SQLQuery, Conn)
                        Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                        Command.Parameters.AddWithValue("@EventID", CStr(EventID))
                        Dim MysqlReader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

                        If MysqlReader.HasRows Then

                            While MysqlReader.Read()
                                DrillDescription = MysqlReader("Description").ToString
                                EventTime = CDate(MysqlReader("EventDate"))
                                EventTimeString = MysqlReader("StartTime").ToString
                                DrillLength = CInt(MysqlReader("DrillLength"))
                                DrillLocation = MysqlReader("Location").ToString
                                Reminder = MysqlReader("Reminder").ToString
                            End While
                        End If
                        MysqlReader.Close()
                        Conn.Close()
                        Command.Dispose()
                        Conn.Dispose()
                        End Using

                        ' A Date set to Nothing holds its minimum value, so this is false only
                        ' when no row was read.
                        If EventTime <> Nothing Then

                            startDateString = EventTime.ToString("yyyyMMdd")

                            ' A start time such as "19:00" becomes "1900" and gets a timed span.
                            ' Any other length after the colons are removed, such as "190000" from
                            ' "19:00:00", gives an all-day span from T000000 to T235900.
                            If EventTimeString.Contains(":") Then
                                EventTimeString = EventTimeString.Replace(":", "")
                            End If
                            If EventTimeString.Length = 4 Then
                                DateStamp = startDateString & "T" & EventTimeString & "00"
                                ' The start time is read as HHMM and DrillLength is added as whole
                                ' hours. For example, "1900" with DrillLength 2 ends at T210000, and
                                ' an end past midnight falls on the next day.
                                Dim EndTime As Date = EventTime.Date.AddHours(CDbl(EventTimeString.Substring(0, 2)) + DrillLength).AddMinutes(CDbl(EventTimeString.Substring(2, 2)))
                                EventTimeString2 = EndTime.ToString("HHmm")
                                EndStamp = EndTime.ToString("yyyyMMdd") & "T" & EventTimeString2 & "00"
                            Else
                                DateStamp = startDateString & "T" & "000000"
                                EndStamp = startDateString & "T235900"
                            End If

                            ' Maps the stored reminder labels to minutes for the alarm trigger; a
                            ' value matching none of them passes through unchanged. Example: "1
                            ' Hour" becomes "60", and the trigger reads -PT60M.
                            If Reminder = "None" Or Reminder = "" Then Reminder = "0"
                            If Reminder = "15 Minutes" Then Reminder = "15"
                            If Reminder = "30 Minutes" Then Reminder = "30"
                            If Reminder = "1 Hour" Then Reminder = "60"
                            If Reminder = "2 Hours" Then Reminder = "120"
                            If Reminder = "3 Hours" Then Reminder = "180"
                            If Reminder = "1 Day" Then Reminder = "1440"
                            If Reminder = "2 Day" Then Reminder = "2880"
                            If Reminder = "3 Day" Then Reminder = "4320"

                            ' The body is an iCalendar request whose start and end are local
                            ' wall-clock times tied to the time zone block below.
                            Dim BodyBuilder As New StringBuilder

                            BodyBuilder.AppendLine("BEGIN:VCALENDAR")
                            BodyBuilder.AppendLine("VERSION:2.0")
                            BodyBuilder.AppendLine("PRODID:-//contoso.example//EN")
                            BodyBuilder.AppendLine("METHOD:REQUEST")
                            ' Fixed time zone rules: standard time starts on the first Sunday in
                            ' November at 02:00 with offset -0500, and daylight time on the second
                            ' Sunday in March with offset -0400. DTSTART and DTEND name this TZID,
                            ' so their stamps are read in this zone.
                            BodyBuilder.AppendLine("BEGIN:VTIMEZONE")
                            BodyBuilder.AppendLine("TZID:Eastern Standard Time")
                            BodyBuilder.AppendLine("BEGIN:STANDARD")
                            BodyBuilder.AppendLine("DTSTART:16011104T020000")
                            BodyBuilder.AppendLine("RRULE:FREQ=YEARLY;BYDAY=1SU;BYMONTH=11")
                            BodyBuilder.AppendLine("TZOFFSETFROM:-0400")
                            BodyBuilder.AppendLine("TZOFFSETTO:-0500")
                            BodyBuilder.AppendLine("TZNAME:EST")
                            BodyBuilder.AppendLine("END:STANDARD")
                            BodyBuilder.AppendLine("BEGIN:DAYLIGHT")
                            BodyBuilder.AppendLine("DTSTART:16010311T020000")
                            BodyBuilder.AppendLine("RRULE:FREQ=YEARLY;BYDAY=2SU;BYMONTH=3")
                            BodyBuilder.AppendLine("TZOFFSETFROM:-0500")
                            BodyBuilder.AppendLine("TZOFFSETTO:-0400")
                            BodyBuilder.AppendLine("TZNAME:DST")
                            BodyBuilder.AppendLine("END:DAYLIGHT")
                            BodyBuilder.AppendLine("END:VTIMEZONE")
                            BodyBuilder.AppendLine("BEGIN:VEVENT")
                            BodyBuilder.AppendLine("DTSTART;TZID=Eastern Standard Time:" & DateStamp)
                            BodyBuilder.AppendLine("DTEND;TZID=Eastern Standard Time:" & EndStamp)
                            ' The UID depends only on EventID, so sending the same event again
                            ' carries the same UID and SEQUENCE 0.
                            BodyBuilder.AppendLine("UID:DataDemonEvent" & EventID)
                            BodyBuilder.AppendLine("LOCATION:" & DrillLocation)
                            BodyBuilder.AppendLine("SUMMARY:" & DrillDescription)
                            BodyBuilder.AppendLine("PRIORITY:1")
                            BodyBuilder.AppendLine("SEQUENCE:0")
                            BodyBuilder.AppendLine("CLASS:PUBLIC")
                            BodyBuilder.AppendLine("TRANSP:OPAQUE")
                            BodyBuilder.AppendLine("BEGIN:VALARM")
                            ' The trigger is a negative duration in minutes before the start, so
                            ' "0" fires at the start time.
                            BodyBuilder.AppendLine("TRIGGER:-PT" & Reminder & "M")
                            BodyBuilder.AppendLine("ACTION:DISPLAY")
                            BodyBuilder.AppendLine("DESCRIPTION:Reminder")
                            BodyBuilder.AppendLine("END:VALARM")
                            BodyBuilder.AppendLine("END:VEVENT")
                            BodyBuilder.AppendLine("END:VCALENDAR")

                            Try

                                ' Exit Sub leaves the whole event loop, so events already sent
                                ' before this point get no summary message.
                                If Not My.Computer.Network.IsAvailable Then
                                    Me.Cursor = Cursors.Default
                                    MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    ShareCalendarButton.Enabled = True
                                    Exit Sub
                                End If

                                ' A new Smtp object is built for each event, so each message
                                ' starts without the previous event's recipients.
                                Dim ComposeSmtp As New Smtp
                                Dim smtpComposeServer As New SmtpServer(smtpServerName, MyEmailAddress, MyEmailPassword)
                                smtpComposeServer.Port = smtpPortNumber
                                ComposeSmtp.SmtpServers.Add(smtpComposeServer)
                                ' Set on the one server just added, so a failed login does not on
                                ' its own stop the send.
                                ComposeSmtp.SmtpServers(0).IgnoreLoginFailure = True

                                ' For these three host names the whole send stops before any
                                ' message for this event goes out. Events sent earlier stay sent,
                                ' and no summary is shown.
                                If (smtpServerName = "smtp.live.com") Or (smtpServerName = "smtp.office365.com") Or (smtpServerName = "smtp-mail.outlook.com") Then
                                    MessageBox.Show("Sorry... calendar sharing is not compatible with Hotmail or Outlook", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    ShareCalendarButton.Enabled = True
                                    Exit Sub
                                End If

                                Dim msg As MailBee.Mime.MailMessage = ComposeSmtp.Message
                                msg.From.AsString = "Data Demon <" & MyEmailAddress & ">"

                                msg.Subject = DrillDescription
                                ' The calendar text is added as a text/calendar part with method
                                ' REQUEST, matching METHOD:REQUEST inside the body.
                                ComposeSmtp.Message.BodyParts.Add("text/calendar; method = REQUEST").Text = BodyBuilder.ToString

                                Dim logPath As String = ApplicationPath & "\Data\SMTP_log.txt"
                                ComposeSmtp.Log.Enabled = True
                                ComposeSmtp.Log.Filename = logPath
                                ComposeSmtp.Log.Format = LogFormatOptions.Extended
                                ComposeSmtp.Log.DisableOnException = True
                                ' Logging goes to Data\SMTP_log.txt under the application folder,
                                ' and Clear runs before each event's send.
                                ComposeSmtp.Log.Clear()

                                Me.Cursor = Cursors.WaitCursor
                                Dim itmLen As Int32 = 0
                                Dim itmHash As Int32 = 0
                                Dim eMailCheck As String = ""
                                Dim addedMembers As Int32 = 0

                                ' IsMatch finds an address anywhere in the text after "#". Entries
                                ' that fail get a warning and are left off this message, while the
                                ' others still receive it.
                                Dim myCheck As New Regex("([\w-+]+(?:\.[\w-+]+)*@(?:[\w-]+\.)+[a-zA-Z]{2,7})")
                                For r As Integer = 0 To (RecipiantListBox.Items.Count - 1) Step 1
                                    If (RecipiantListBox.GetItemCheckState(r) = CheckState.Checked) Then
                                        Dim fullPath As String = CStr(RecipiantListBox.Items(r))
                                        itmLen = Len(fullPath)
                                        itmHash = InStr(fullPath, "#")
                                        ' InStr is one-based, so Mid from itmHash + 1 with length
                                        ' itmLen - itmHash takes exactly the rest of the entry
                                        ' after the first "#". Example: a 30-character entry with
                                        ' "#" at position 12 yields characters 13 through 30.
                                        eMailCheck = Mid(fullPath, itmHash + 1, itmLen - itmHash)
                                        If myCheck.IsMatch(eMailCheck) Then
                                            msg.To.AddFromString(eMailCheck)
                                            addedMembers += 1
                                        Else
                                            MessageBox.Show(eMailCheck & "   Is not a valid email address", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                        End If
                                    End If
                                Next

                                ' Sent whether or not any address was added; a MailBee error here
                                ' is shown by the Catch below, and the loop moves on to the next
                                ' event.
                                ComposeSmtp.Send()
                                Application.DoEvents()

                                result = result & DrillDescription.ToUpper & vbCrLf
                                sharedEvents += 1
                                ' Every message goes to the same checked members, so the summary
                                ' reports the largest recipient count of any message. Example: 5
                                ' checked members with one invalid address gives 4.
                                sharedMembers = Math.Max(sharedMembers, addedMembers)

                            Catch obj As MailBeeException
                                Me.Cursor = Cursors.Default
                                MessageBox.Show(obj.Message, "SMTP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                ShareCalendarButton.Enabled = True
                            End Try
                        End If
                    End If
                End If
            Next

            Me.Cursor = Cursors.Default
            ' The summary lists the upper-cased description of each sent event, one per line,
            ' followed by the event and member counts.
            MessageBox.Show(result & vbCrLf & CStr(sharedEvents) & " event(s) were shared successfully with " & CStr(sharedMembers) & " member(s)", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ShareCalendarButton.Enabled = True

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Building Calendar.ics File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ShareCalendarButton.Enabled = True
        End Try


    End Sub

    ''' <summary>
    ''' Checks every member; SendMessage reads only entries whose state is Checked.
    ''' </summary>
    Private Sub SelectAllButton_Click(sender As Object, e As EventArgs) Handles SelectAllButton.Click
        For x As Integer = 0 To RecipiantListBox.Items.Count - 1
            RecipiantListBox.SetItemChecked(x, True)
        Next
    End Sub

    Private Sub SelectNoneButton_Click(sender As Object, e As EventArgs) Handles SelectNoneButton.Click
        For x As Integer = 0 To RecipiantListBox.Items.Count - 1
            RecipiantListBox.SetItemChecked(x, False)
        Next
    End Sub

    Private Sub SelectAllEventsButton_Click(sender As Object, e As EventArgs) Handles SelectAllEventsButton.Click
        For x As Integer = 0 To EventListBox.Items.Count - 1
            EventListBox.SetItemChecked(x, True)
        Next
    End Sub

    Private Sub SelectNoEventsButton_Click(sender As Object, e As EventArgs) Handles SelectNoEventsButton.Click
        For x As Integer = 0 To EventListBox.Items.Count - 1
            EventListBox.SetItemChecked(x, False)
        Next
    End Sub

    ''' <summary>
    ''' Releases the form and its controls once it has closed.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

End Class
