Imports System.Globalization
Imports System.Reflection
Imports Data_Demon

'Calendar, event attendance and sharing, driven as the program joins them.
Public Class CalendarTests

    ''' <summary>
    ''' Looks the method up by name with public and non-public instance flags, so protected handlers
    ''' such as OnClick or OnDoubleClick and private form handlers can be called as if their event
    ''' had fired. A name with no match leaves GetMethod returning Nothing, and the Invoke call then
    ''' throws. One DoEvents afterwards lets messages posted by the handler run before the caller
    ''' goes on.
    ''' </summary>
    Private Shared Sub Invoke(target As Object, method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
        Application.DoEvents()
    End Sub

    Private Shared Sub ClickOn(c As Control)
        ' Any Control has OnClick, so this raises the Click handlers of picture boxes used as
        ' buttons as well as real buttons, without a mouse or screen position.
        Invoke(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Pump(ms As Integer)
        ' Waits by the wall clock rather than by a timer, handling window messages every 20 ms.
        ' Pump(500) gives about 25 rounds, and work posted back to the UI thread by background
        ' threads gets its turn.
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Behind the licence check with calendar and attendance rights, a US department with one member.
    Private Shared Function NewDepartment() As Integer
        ' Month names from "MMMM yyyy" and the Date.Parse calls further on follow this culture.
        ' Only the current thread is set, so every test calls this first.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        ' The new customer ID returned here is the key that every row inserted below carries in
        ' Customers_CustomerID, which keeps each test's data apart.
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' These rights flags sit on the default frmLogin instance, which outlives a single test in
        ' the same process, so each test sets all four again.
        Data_Demon.My.MyProject.Forms.frmLogin.CalendarButtonEdit = True
        Data_Demon.My.MyProject.Forms.frmLogin.AttendanceButtonEdit = True
        Data_Demon.My.MyProject.Forms.frmLogin.CalendarButtonEnabled = True
        Data_Demon.My.MyProject.Forms.frmLogin.AttendanceButtonEnabled = True
        Return customer
    End Function

    Private Shared Function NewEvent(customer As Integer, day As Date, description As String, Optional time As String = "19:00") As Integer
        ' The parameters bind in order as customer, day, time and description. DrillLength is
        ' fixed at 2 and DisplayOnCalendar at 1, so a calendar line for the default time starts
        ' with "19:00" followed by the description.
        Db.Exec("INSERT INTO Attendance (Customers_CustomerID, EventDate, StartTime, Description, DrillLength, DisplayOnCalendar, Location, Reminder) VALUES (@p0, @p1, @p2, @p3, 2, 1, 'Station 1', '1 Hour')", customer, day, time, description)
        ' The new row's ID is read back as the highest EventID in the table.
        Return CInt(Db.Scalar("SELECT MAX(EventID) FROM Attendance"))
    End Function

    Private Shared Function DayList(f As frmCalendar, day As Date) As ListBox
        ' Day list boxes are named by their offset in days from the grid's FirstDay. If FirstDay
        ' is two days before the 1st, the 1st is found as "Day2ListBox". A day outside the grid
        ' matches no control, the collection lookup gives Nothing, and CType passes that on.
        Return CType(f.Panel1.Controls("Day" & CInt((day - f.FirstDay).TotalDays) & "ListBox"), ListBox)
    End Function

    Private Shared Function OpenCalendar() As frmCalendar
        'A calendar another test's forms made without showing it (frmEditCalendar reads its values) holds that
        'test's customer; the program's one login never changes it, so it is let go here.
        Data_Demon.My.MyProject.Forms.frmCalendar = Nothing
        ' Reading the default instance after clearing it makes My.Forms build a fresh calendar
        ' form for the current customer.
        Dim f = Data_Demon.My.MyProject.Forms.frmCalendar
        f.Show()
        ' Gives the calendar 800 ms of message handling after Show so its Load work has filled the
        ' month before any assertion reads it.
        Pump(800)
        Return f
    End Function

    <Fact>
    Public Sub CalendarNavigatesMonthsAndYearsAndShowsTheMonthsEvents()
        Dim customer = NewDepartment()
        ' All dates here are built from the first of the current month, so AddMonths never has to
        ' clamp a day.
        Dim first = New Date(Today.Year, Today.Month, 1)
        NewEvent(customer, first.AddMonths(1).AddDays(9), "Hose drill")
        ' This event lies thirteen months ahead, where one NextMonth click followed by one
        ' NextYear click lands.
        NewEvent(customer, first.AddMonths(13).AddDays(2), "Annual meeting")
        ' A second event on the same day with DisplayOnCalendar 0; the Assert.Single below shows
        ' it is kept off the day's list.
        Db.Exec("INSERT INTO Attendance (Customers_CustomerID, EventDate, StartTime, Description, DisplayOnCalendar) VALUES (@p0, @p1, '18:00', 'Hidden', 0)", customer, first.AddMonths(1).AddDays(9))
        ' With no form names given, the watcher's Seen list ends up empty only if no dialog
        ' appeared during the whole navigation.
        Using watcher As New DialogWatcher()
            Dim f = OpenCalendar()
            Assert.Equal(first.ToString("MMMM yyyy"), f.lblMonth.Text)

            ClickOn(f.NextMonthButton)
            Pump(500)
            Assert.Equal(first.AddMonths(1).ToString("MMMM yyyy"), f.lblMonth.Text)
            ' The list for the 10th of next month is looked up by offset from the FirstDay that
            ' the form now holds after the move.
            Dim items = DayList(f, first.AddMonths(1).AddDays(9)).Items.Cast(Of String).ToList()
            Assert.Single(items)
            Assert.StartsWith("19:00 Hose drill", items(0))

            ClickOn(f.NextYearButton)
            Pump(500)
            Assert.Equal(first.AddMonths(13).ToString("MMMM yyyy"), f.lblMonth.Text)
            Assert.StartsWith("19:00 Annual meeting", DayList(f, first.AddMonths(13).AddDays(2)).Items(0).ToString)

            ' Both back clicks go in before a single pump; one year back and one month back from
            ' thirteen months ahead returns to the current month.
            ClickOn(f.PreviousYearButton)
            ClickOn(f.PreviousMonthButton)
            Pump(500)
            Assert.Equal(first.ToString("MMMM yyyy"), f.lblMonth.Text)
            f.Close()
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub CalendarAndAttendanceTilesOpenTheirForms()
        NewDepartment()
        ' Given these form names, the watcher records them as the forms appear. The assertion
        ' filters Seen to entries starting with "frm" and expects exactly this order.
        Using watcher As New DialogWatcher("frmCalendar", "frmEventAttendance")
            Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
            menu.Show()
            ' The tiles are clicked only after the menu's Thread2 has both started and finished.
            ' The Nothing check covers the moment before the thread exists.
            DialogWatcher.PumpUntil(Function() menu.Thread2 IsNot Nothing AndAlso Not menu.Thread2.IsAlive)
            ClickOn(menu.PicCalendar)
            ClickOn(menu.PicAttendance)
            'no network here: the tiles' connection check says so and opens the form all the same
            Assert.Equal({"frmCalendar", "frmEventAttendance"}, watcher.Seen.Where(Function(s) s.StartsWith("frm")).ToArray())
            Assert.Equal("Calendar", menu.lblCalendar.Text)
            Assert.Equal("Attendance", menu.lblAttendance.Text)
            menu.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PrintWritesTheMonthToCalendarPdf()
        NewDepartment()
        ' A Calendar.pdf left by an earlier run is removed first, so the page count below can only
        ' come from this run's prints.
        Dim pdf = IO.Path.Combine(Application.StartupPath, "Calendar.pdf")
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
        Using watcher As New DialogWatcher()
            Dim f = OpenCalendar()
            ' Print is clicked twice with a pump after each, so the second write has to replace a
            ' file that already exists without raising "Save Error".
            ClickOn(f.PicPrint)
            Pump(300)
            ClickOn(f.PicPrint)
            Pump(300)
            f.Close()
            'The second print overwrites the first; no PDF viewer is here, so opening the file ends in "Print Error".
            Assert.DoesNotContain(watcher.Seen, Function(s) s.StartsWith("Save Error"))
        End Using
        ' iTextSharp's PdfReader opens the file written by the form, and a single page shows that
        ' only the displayed month was written.
        Using reader As New iTextSharp.text.pdf.PdfReader(pdf)
            Assert.Equal(1, reader.NumberOfPages)
        End Using
    End Sub

    'A member with an e-mail address, and the mail replacement where the program looks for it.
    Private Shared Sub AddRecipient(customer As Integer)
        ' Status 'Active' and an e-mail address make this member the one recipient counted by the
        ' share form.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status, EmailAddress) VALUES (@p0, '7', 'ADAMS', 'AMY', 'Active', 'amy.adams@example.org')", customer)
        InstallMailBee()
    End Sub

    Private Shared Sub PickDay(share As frmShareCalendar, day As Date)
        ' SetDate moves the selection without a mouse. The form's mouse-up handler is then called
        ' directly, with the calendar as sender and a left-button event at 0,0, as a real click
        ' would call it.
        share.MonthCalendar.SetDate(day)
        Invoke(share, "MonthCalendar_mouseup", share.MonthCalendar, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    'Share clicked; the send is done when its thread ends, and Share can be clicked again.
    Private Shared Sub Send(share As frmShareCalendar)
        ClickOn(share.ShareCalendarButton)
        ' The condition reads Thread3.IsAlive with no Nothing check, so each Share click must
        ' leave Thread3 set. PumpUntil returns whether the condition was met within the limit of
        ' 30 it is given, and the Assert.True makes a timeout fail.
        Assert.True(DialogWatcher.PumpUntil(Function() Not share.Thread3.IsAlive, 30))
        Pump(300)
        ' After the thread ends and messages are pumped, the Share button has to be enabled again;
        ' the refused sends in the next test depend on this too.
        Assert.True(share.ShareCalendarButton.Enabled)
    End Sub

    'Opened by the event attendance's send button.
    <Fact>
    Public Sub ShareSendsTheChosenEventsAsInvitationsToTheChosenMembers()
        Dim customer = NewDepartment()
        ' The 5th of next month, reached from the first of this month so no clamping happens.
        Dim day = New Date(Today.Year, Today.Month, 1).AddMonths(1).AddDays(4)
        NewEvent(customer, day, "Ladder drill", "07:30") '2 hours, so it ends at 09:30
        Db.Exec("UPDATE FireStation SET smtpServerName = '127.0.0.1', smtpPortNumber = @p0, MyEmailAddress = 'chief@station.example', MyEmailPassword = 'pw' WHERE Customers_CustomerID = @p1", MailServers.SmtpPort, customer)
        AddRecipient(customer)
        ' The action registered with WhenShown runs when the share form appears from the
        ' attendance form's send button. After the click returns, Done tells whether it ran, and
        ' Failure holds any assertion it threw.
        Using servers As New MailServers(), watcher As New DialogWatcher(), shown As New WhenShown("frmShareCalendar",
                Sub(f)
                    Dim share = CType(f, frmShareCalendar)
                    PickDay(share, day)
                    ' Only the day picked has an event and only one member has an address, so each
                    ' list holds exactly one entry.
                    Assert.Single(share.EventListBox.Items)
                    Assert.Single(share.RecipiantListBox.Items)
                    Send(share)
                    ' Delivery is polled until at least two messages have arrived; the exact count
                    ' of 2 is asserted once the form has closed.
                    DialogWatcher.PumpUntil(Function() servers.Delivered() >= 2, 10) 'the server delivers each message on its own time
                    share.Close()
                End Sub)
            Dim attendance = OpenAttendance(customer)
            ClickOn(attendance.PicSend)
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
            Assert.Contains(watcher.Seen, Function(s) s.Contains("1 event(s) were shared successfully with 1 member(s)"))
            Assert.Equal(2, servers.Delivered())
            ' The server leaves each delivered message as a file in its Maildir "new" folder, and
            ' exactly one of them must contain the event's description.
            Dim mail = IO.Directory.GetFiles(IO.Path.Combine(servers.Dir, "home", "Maildir", "new")).Select(Function(n) IO.File.ReadAllText(n)).Single(Function(t) t.Contains("Ladder drill"))
            Assert.Contains("amy.adams@example.org", mail)
            Assert.Contains("text/calendar", mail)
            ' The end time is the start plus DrillLength: 07:30 plus 2 hours gives T093000 on the
            ' event's date, written with the Eastern Standard Time zone ID.
            Assert.Contains("DTEND;TZID=Eastern Standard Time:" & day.ToString("yyyyMMdd") & "T093000", mail)
            attendance.Close()
            Pump(300)
        End Using
    End Sub

    'Opened by the calendar's send button.
    <Fact>
    Public Sub ShareRefusesHotmailAndOutlookAndNeedsAChosenMember()
        Dim customer = NewDepartment()
        Dim day = New Date(Today.Year, Today.Month, 1).AddMonths(1).AddDays(4)
        NewEvent(customer, day, "Ladder drill")
        ' The SMTP server name is set to Hotmail's, which makes the first Send end in the "not
        ' compatible" message rather than a delivery.
        Db.Exec("UPDATE FireStation SET smtpServerName = 'smtp.live.com', smtpPortNumber = 587 WHERE Customers_CustomerID = @p0", customer)
        AddRecipient(customer)
        Using watcher As New DialogWatcher(), shown As New WhenShown("frmShareCalendar",
                Sub(f)
                    Dim share = CType(f, frmShareCalendar)
                    PickDay(share, day)
                    ' The first Send is refused over the server. Select None then clears the
                    ' members, so the second Send is refused for having no member, and both
                    ' refusals still end the thread and enable the button again.
                    Send(share)
                    ClickOn(share.SelectNoneButton)
                    Send(share)
                    share.Close()
                End Sub)
            Dim cal = OpenCalendar()
            ClickOn(cal.PicSend)
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
            Assert.Contains(watcher.Seen, Function(s) s.Contains("not compatible with Hotmail or Outlook"))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("One or more MEMBERS need to be selected"))
            cal.Close()
        End Using
    End Sub

    Private Shared Function OpenAttendance(customer As Integer) As frmEventAttendance
        Data_Demon.My.MyProject.Forms.frmEventAttendance = Nothing 'one a failed test left open
        Dim f = Data_Demon.My.MyProject.Forms.frmEventAttendance
        f.Show()
        ' Attendance gets a longer pump than the calendar before its grids and lists are read.
        Pump(1500)
        Return f
    End Function

    <Fact>
    Public Sub LosapPointsFollowTheDrillLength()
        Dim customer = NewDepartment()
        ' Custom1 is named and Custom2 is left empty. The assertion shows that only the named one
        ' joins the event types, right after Fire Prevention.
        Db.Exec("INSERT INTO MaxLosapCredit (Customers_CustomerID, Custom1_Name, Custom2_Name) VALUES (@p0, 'Parade', '')", customer)
        Using watcher As New DialogWatcher()
            Dim f = OpenAttendance(customer)
            'the custom activities of the LOSAP setup follow the fixed event types
            Assert.Equal("Fire Prevention|Parade", String.Join("|", f.Event_TypeComboBox.Items.Cast(Of String).Skip(7)))
            ' Drill lengths and the LOSAP points expected for each, taken in pairs by index: 0.5 h
            ' gives 0, 2.5 gives 2, 19.9 gives 5, 45 gives 10, 45.5 gives 15 and 100.5 gives 25.
            ' The 45 and 45.5 pair sits on either side of a step.
            Dim hours = {0.5D, 2.5D, 19.9D, 45D, 45.5D, 100.5D}
            Dim points = {0D, 2D, 5D, 10D, 15D, 25D}
            For i = 0 To hours.Length - 1
                f.Drill_Length__hrs_NumericUpDown.Value = hours(i)
                ' Points change only when the calculate button is clicked, so the click comes
                ' after each new length is set.
                ClickOn(f.CalculateLosapPointsButton)
                Assert.Equal(points(i), f.LOSAP_PointsNumericUpDown.Value)
            Next
            f.Close()
            Pump(300)
        End Using
    End Sub

    'The first event of a department: Add, typed into and saved at once.
    <Fact>
    Public Sub TheFirstEventIsAdded()
        Dim customer = NewDepartment()
        Using watcher As New DialogWatcher()
            Dim f = OpenAttendance(customer)
            ClickOn(f.PicAdd)
            MembersTests.Type(f.DescriptionComboBox, "Pump drill")
            ClickOn(f.PicSave)
            Assert.Empty(watcher.Seen)
            ' The saved row is looked up with today's date, so a newly added event takes today's
            ' date unless another one is typed.
            Assert.Equal(CStr(Db.Scalar("SELECT EventID FROM Attendance WHERE Customers_CustomerID = @p0 AND Description = 'Pump drill' AND EventDate = @p1", customer, Today)), f.EventIDTextBox.Text)
            f.Close()
            Pump(300)
        End Using
    End Sub

    'An event added beside one the department has, and attendees added to it both ways, leave the first event and
    'its attendee as they were.
    <Fact>
    Public Sub EventIsCreatedAndAttendeesAreAddedBothWaysAndCopiedIntoTheirEducation()
        Dim customer = NewDepartment()
        ' Both members are in the department, but only member 9 is linked to the first event.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE'), (@p0, '9', 'BAKER', 'BOB', 'ACTIVE')", customer)
        Dim first = NewEvent(customer, Today, "Hose drill")
        Db.Exec("INSERT INTO AttendanceLink (Attendance_EventID, Customers_CustomerID, MemberInformation_MemberID, IDNumber) SELECT @p0, @p1, MemberID, IDNumber FROM MemberInformation WHERE Customers_CustomerID = @p1 AND IDNumber = '9'", first, customer)
        ' Snapshots the first event's date, time, description, type and attendee IDs as a single
        ' string. CONCAT_WS skips NULLs, so IFNULL puts '-' in place of a missing type to keep the
        ' fields in place; the snapshot is compared after all edits.
        Dim firstEvent = Function() CStr(Db.Scalar("SELECT CONCAT_WS(' ', EventDate, StartTime, Description, IFNULL(EventType, '-'), (SELECT GROUP_CONCAT(IDNumber) FROM AttendanceLink WHERE Attendance_EventID = @p0)) FROM Attendance WHERE EventID = @p0", first))
        Dim before = firstEvent()
        Using watcher As New DialogWatcher()
            Dim f = OpenAttendance(customer)
            ClickOn(f.PicAdd)
            MembersTests.Type(f.Event_TypeComboBox, "Drills")
            MembersTests.Type(f.DescriptionComboBox, "Pump drill")
            MembersTests.Type(f.EventStartTime, "19:00")
            ClickOn(f.PicSave)
            ' The lookup pins every typed field, so CInt only succeeds if Save wrote the type,
            ' description and time as typed.
            Dim eventId = CInt(Db.Scalar("SELECT EventID FROM Attendance WHERE Customers_CustomerID = @p0 AND Description = 'Pump drill' AND EventType = 'Drills' AND StartTime = '19:00' AND EventDate = @p1", customer, Today))
            Assert.Equal(CStr(eventId), f.EventIDTextBox.Text)

            Using byList As New WhenShown("frmAddEventAttendance",
                    Sub(d)
                        Dim add = CType(d, frmAddEventAttendance)
                        ' FindString matches by prefix; list entries take the form ID, two spaces,
                        ' then last name.
                        add.MemberListBox.SelectedIndex = add.MemberListBox.FindString("7  ADAMS")
                        Invoke(add.MemberListBox, "OnDoubleClick", EventArgs.Empty)
                        'no pump after: the form disposes itself as it closes, and Mono's modal loop would wait on it
                        StationUi.Click(add.PicSave)
                    End Sub)
                ClickOn(f.PicAddAttendance)
                Assert.Null(byList.Failure)
            End Using
            Using byId As New WhenShown("frmAddEventAttendanceOldSchool",
                    Sub(d)
                        Dim add = CType(d, frmAddEventAttendanceOldSchool)
                        ' ID 9 is typed twice and 12, which no member has, once. The results below
                        ' show 9 recorded a single time, no row for 12, and exactly one dialog
                        ' raised.
                        For Each id In {"9", "9", "12"}
                            MembersTests.Type(add.ID_NumberComboBox, id)
                            ClickOn(add.AddMoreButton)
                        Next
                        add.Close()
                    End Sub)
                ClickOn(f.PicAddAttendance1)
                Assert.Null(byId.Failure)
            End Using

            Assert.True(watcher.Seen.Count = 1, String.Join("|", watcher.Seen))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Your selection is limited to the members listed"))
            ' The new event ends with member 7 from the list and member 9 from the ID entry, each
            ' once, sorted by ID.
            Assert.Equal("7,9", CStr(Db.Scalar("SELECT GROUP_CONCAT(m.IDNumber ORDER BY m.IDNumber) FROM AttendanceLink a JOIN MemberInformation m ON m.MemberID = a.MemberInformation_MemberID WHERE a.Attendance_EventID = @p0", eventId)))
            Assert.Equal(before, firstEvent())

            'The attendees are copied into their education once; a second copy finds them there.
            Assert.Equal(2, f.TblAttendanceLinkDataGridView.Rows.Count)
            ' The Yes answer goes to the confirmation that each education update asks for.
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicUpdateEducation)
            ClickOn(f.PicUpdateEducation)
            Assert.Contains(watcher.Seen, Function(s) s.Contains("2 Member(s) Updated"))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("0 Member(s) Updated"))
            ' Exactly two Training rows, one for each attendee, carry the event's description as
            ' course name and today as completion date; the second update added none.
            Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Training WHERE Customers_CustomerID = @p0 AND CourseName = 'Pump drill' AND CompletionDate = @p1", customer, Today)))
            f.Close()
            Pump(300)
        End Using
    End Sub

    'Members 7 ADAMS and 9 BAKER attend each of the events, whose totals say so.
    Private Shared Sub TwoAttendEach(customer As Integer, ParamArray events() As Integer)
        ' Members are inserted once per call, so every event has to go in through one call; a
        ' second call for the same customer would insert the two members again.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE'), (@p0, '9', 'BAKER', 'BOB', 'ACTIVE')", customer)
        For Each e In events
            ' Each member of the department is linked to the event with 2 credit hours, and the
            ' event's total is set to match, since nothing here counts it.
            Db.Exec("INSERT INTO AttendanceLink (Attendance_EventID, Customers_CustomerID, MemberInformation_MemberID, IDNumber, CreditHours) SELECT @p0, @p1, MemberID, IDNumber, 2 FROM MemberInformation WHERE Customers_CustomerID = @p1", e, customer)
            Db.Exec("UPDATE Attendance SET TotalAttendance = 2 WHERE EventID = @p0", e)
        Next
    End Sub

    'An event added after one with two attendees leaves that event's total at 2.
    <Fact>
    Public Sub AddingAnEventKeepsTheTotalOfTheEventBefore()
        Dim customer = NewDepartment()
        Dim first = NewEvent(customer, Today, "Hose drill")
        TwoAttendEach(customer, first)
        Using watcher As New DialogWatcher()
            Dim f = OpenAttendance(customer)
            ClickOn(f.PicAdd)
            MembersTests.Type(f.DescriptionComboBox, "Pump drill")
            ClickOn(f.PicSave)
            f.Close()
            Pump(300)
            ' The total is read after the form has closed, so anything the form writes while
            ' closing is included.
            Assert.Equal(2, CInt(Db.Scalar("SELECT TotalAttendance FROM Attendance WHERE EventID = @p0", first)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'After an attendee's hours are edited on one event, another event shows its two attendees and keeps its total.
    <Fact>
    Public Sub AnHoursEditLeavesTheAttendeesOfOtherEventsShowing()
        Dim customer = NewDepartment()
        Dim first = NewEvent(customer, Today, "Hose drill", "19:00")
        Dim second = NewEvent(customer, Today, "Ladder drill", "20:00")
        TwoAttendEach(customer, first, second)
        Using watcher As New DialogWatcher()
            Dim f = OpenAttendance(customer)
            Grids.ClickRow(f.TblAttendanceDataGridView, "Hose drill")
            Dim grid = f.TblAttendanceLinkDataGridView
            ' The edit is reached as a user would: the event row is chosen, then the attendee row,
            ' then a double-click on the attendee's current cell opens the hours for editing.
            Grids.ClickRow(grid, "ADAMS")
            Invoke(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, grid.CurrentCell.RowIndex))
            MembersTests.Type(f.CreditHoursNumericUpDown, 3)
            ClickOn(f.PicSaveEdit)
            ' Only member 7's link on the first event is checked for the new 3 hours.
            Assert.Equal(3D, CDec(Db.Scalar("SELECT CreditHours FROM AttendanceLink WHERE Attendance_EventID = @p0 AND IDNumber = '7'", first)))
            Grids.ClickRow(f.TblAttendanceDataGridView, "Ladder drill")
            ' Selecting the other event must reload its attendee grid with both rows and a total
            ' of 2.
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal("2", f.TotalAttendanceValueLabel.Text)
            f.Close()
            Pump(300)
            Assert.Equal(2, CInt(Db.Scalar("SELECT TotalAttendance FROM Attendance WHERE EventID = @p0", second)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub InstructorListEditedFromAttendanceFillsTheInstructorChoices()
        Dim customer = NewDepartment()
        ' A seeded entry makes the expected order "A first|Capt. Lee", so the test shows the new
        ' name was added beside it and did not replace it.
        Db.Exec("INSERT INTO InstructorList (Customers_CustomerID, InstructorName) VALUES (@p0, 'A first')", customer)
        Using watcher As New DialogWatcher()
            ' The callback adds one name through the list form's own editing and closes it, so the
            ' attendance form can refill its instructor choices.
            watcher.OnShown("frmInstructorList") = Sub(d)
                                                       MembersTests.AddToList(d, "InstructorName", "Capt. Lee")
                                                       d.Close()
                                                   End Sub
            Dim f = OpenAttendance(customer)
            ClickOn(f.PicEditInstructorList)
            Pump(300)
            Assert.Contains("frmInstructorList", watcher.Seen)
            Assert.Equal("A first|Capt. Lee", MembersTests.Listed(customer, "InstructorList", "InstructorName"))
            Assert.Contains("Capt. Lee", f.InstructorComboBox.Items.Cast(Of Object).Select(Function(o) o.ToString))
            f.Close()
            Pump(300)
        End Using
    End Sub

    'Double-clicking an empty day opens the editor for a new event on that day; its recurrence part writes the
    'event again in the next months (same weekday of the same week), and double-clicking the event edits it. The
    'event the calendar held the day after stays as it was.
    <Fact>
    Public Sub RecurringEventIsAddedAndEditedThroughTheEditor()
        Dim customer = NewDepartment()
        Dim dates As New List(Of String)
        Using watcher As New DialogWatcher()
            Dim cal = OpenCalendar()
            ' Fourteen days after the grid's first cell falls in its third row, inside the grid
            ' the calendar shows on opening.
            Dim day = cal.FirstDay.AddDays(14)
            ' This event is inserted after the calendar has loaded, so it is checked only in the
            ' database.
            Dim other = NewEvent(customer, day.AddDays(1), "Ladder drill")
            Dim otherEvent = Function() CStr(Db.Scalar("SELECT CONCAT_WS(' ', EventDate, StartTime, Description, DrillLength) FROM Attendance WHERE EventID = @p0", other))
            Dim before = otherEvent()
            Using shown As New WhenShown("frmEditCalendar",
                    Sub(f)
                        Dim edit = CType(f, frmEditCalendar)
                        MembersTests.Type(edit.DescriptionComboBox, "Hose drill")
                        MembersTests.Type(edit.StartTime, "18:30")
                        StationUi.Click(edit.RecurringPic)
                        MembersTests.Type(edit.OccurancesNumericUpDown, 3)
                        ' The occurrence dates are read from the editor's list before OK is
                        ' clicked; they become the expected dates after the first.
                        dates.AddRange(edit.OccurenceCheckedListBox.Items.Cast(Of String))
                        'Clicked without pumping messages: the editor disposes itself in FormClosed, and a pump
                        'before ShowDialog's loop looks again leaves Mono's loop waiting on a form without a window.
                        StationUi.Click(edit.okButton)
                        If Not edit.IsDisposed AndAlso edit.Visible Then edit.Close()
                    End Sub)
                Dim list = DayList(cal, day)
                ' With nothing selected, the double-click opens the editor for a new event on that
                ' day and not for an existing one.
                list.ClearSelected()
                Invoke(list, "OnDoubleClick", EventArgs.Empty)
                Assert.True(shown.Done)
                Assert.Null(shown.Failure)
            End Using
            Dim written = CStr(Db.Scalar("SELECT GROUP_CONCAT(DATE_FORMAT(EventDate, '%Y-%m-%d') ORDER BY EventDate) FROM Attendance WHERE Customers_CustomerID = @p0 AND Description = 'Hose drill' AND StartTime = '18:30'", customer))
            ' The listed dates are parsed under the en-US culture set at the start, and the first
            ' expected date is the day itself.
            Dim expected = {day}.Concat(dates.Select(Function(d) Date.Parse(d))).ToList()
            Assert.Equal(String.Join(",", expected.Select(Function(d) d.ToString("yyyy-MM-dd"))), written)
            For i = 1 To 3
                Assert.Equal(day.DayOfWeek, expected(i).DayOfWeek)
                ' (Day - 1) \ 7 numbers the week in the month from 0: days 1 to 7 give 0, and 15
                ' gives (15 - 1) \ 7 = 2. Each occurrence must share this week, the weekday and a
                ' month i months on.
                Assert.Equal((day.Day - 1) \ 7, (expected(i).Day - 1) \ 7)
                Assert.Equal(day.AddMonths(i).Month, expected(i).Month)
            Next
            Assert.StartsWith("18:30 Hose drill", DayList(cal, day).Items(0).ToString)

            Using shown As New WhenShown("frmEditCalendar",
                    Sub(f)
                        Dim edit = CType(f, frmEditCalendar)
                        MembersTests.Type(edit.DescriptionComboBox, "Hose lay drill")
                        StationUi.Click(edit.PicSave)
                        If Not edit.IsDisposed AndAlso edit.Visible Then edit.Close()
                    End Sub)
                Dim list = DayList(cal, day)
                ' Selecting the first entry makes the double-click edit that event and not open a
                ' new one.
                list.SelectedIndex = 0
                Invoke(list, "OnDoubleClick", EventArgs.Empty)
                Assert.Null(shown.Failure)
            End Using
            Assert.Equal("Hose lay drill", CStr(Db.Scalar("SELECT Description FROM Attendance WHERE Customers_CustomerID = @p0 AND EventDate = @p1", customer, day)))
            ' Three 'Hose drill' rows remain, so saving the edit changed only the row on the day
            ' and left the recurrences alone.
            Assert.Equal(3L, CLng(Db.Scalar("SELECT COUNT(*) FROM Attendance WHERE Customers_CustomerID = @p0 AND Description = 'Hose drill'", customer)))
            Assert.StartsWith("18:30 Hose lay drill", DayList(cal, day).Items(0).ToString)
            Assert.Equal(before, otherEvent())

            'the month after shows its occurrence
            ClickOn(cal.NextMonthButton)
            Pump(500)
            ' expected(1) is the occurrence in the following month, and DayList finds it from the
            ' FirstDay the calendar holds after the move.
            Assert.StartsWith("18:30 Hose drill", DayList(cal, expected(1)).Items(0).ToString)
            ' The calendar has to be enabled again once the editors it opened have closed.
            Assert.True(cal.Enabled)
            Assert.Empty(watcher.Seen)
            cal.Close()
        End Using
    End Sub

    'The calendar moved on to the month of the day, and the editor opened by a double-click on that empty day.
    Private Shared Sub OnEmptyDay(cal As frmCalendar, day As Date, edit As Action(Of frmEditCalendar))
        ' The click count is the month distance from today's month, as the calendar opens on it. A
        ' day in February next year seen from November gives 12 + 2 - 11 = 3 clicks, and a day in
        ' the current month gives none.
        For i = 1 To (day.Year - Today.Year) * 12 + day.Month - Today.Month
            ClickOn(cal.NextMonthButton)
            Pump(300)
        Next
        Using shown As New WhenShown("frmEditCalendar", Sub(f) edit(CType(f, frmEditCalendar)))
            Dim list = DayList(cal, day)
            ' Clearing the selection makes the double-click open a new event on the day.
            list.ClearSelected()
            Invoke(list, "OnDoubleClick", EventArgs.Empty)
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
        End Using
    End Sub

    'A new event on the day, written again in the next three months through the recurrence part.
    Private Shared Function Recurring(customer As Integer, day As Date, sameDayNumber As Boolean) As String
        Using watcher As New DialogWatcher()
            Dim cal = OpenCalendar()
            OnEmptyDay(cal, day, Sub(edit)
                                     MembersTests.Type(edit.DescriptionComboBox, "Hose drill")
                                     StationUi.Click(edit.RecurringPic)
                                     ' RadioButton2 switches the recurrence to the same day
                                     ' number. Otherwise it keeps the same weekday of the same
                                     ' week, as the earlier recurrence test shows.
                                     If sameDayNumber Then StationUi.Click(edit.RadioButton2)
                                     MembersTests.Type(edit.OccurancesNumericUpDown, 3)
                                     ' OK writes the event with its recurrences; the form is
                                     ' closed here only if it is still showing.
                                     StationUi.Click(edit.okButton)
                                     If Not edit.IsDisposed AndAlso edit.Visible Then edit.Close()
                                 End Sub)
            cal.Close()
            Assert.Empty(watcher.Seen)
        End Using
        ' Returns every written date of the description, sorted and comma-joined, for comparison
        ' with the expected list.
        Return CStr(Db.Scalar("SELECT GROUP_CONCAT(DATE_FORMAT(EventDate, '%Y-%m-%d') ORDER BY EventDate) FROM Attendance WHERE Customers_CustomerID = @p0 AND Description = 'Hose drill'", customer))
    End Function

    'Same day number from the 31st of a month before a shorter one: the shorter months take their last day.
    <Fact>
    Public Sub SameDayRecurrenceFromThe31stStaysInEachMonth()
        Dim customer = NewDepartment()
        Dim day = New Date(Today.Year, Today.Month, 1).AddMonths(1)
        ' Moves forward from next month until it finds a month of 31 days followed by a shorter
        ' one. If next month is January, it stops at once because February is shorter.
        While Date.DaysInMonth(day.Year, day.Month) < 31 OrElse Date.DaysInMonth(day.AddMonths(1).Year, day.AddMonths(1).Month) = 31
            day = day.AddMonths(1)
        End While
        ' The first of that month plus 30 days is its 31st.
        day = day.AddDays(30)
        ' Each expected date is in the month i months on, with its day the smaller of 31 and that
        ' month's length. From January 31 this gives January 31, February 28 or 29, March 31 and
        ' April 30.
        Dim expected = Enumerable.Range(0, 4).Select(Function(i) New Date(day.AddMonths(i).Year, day.AddMonths(i).Month, Math.Min(31, Date.DaysInMonth(day.AddMonths(i).Year, day.AddMonths(i).Month))).ToString("yyyy-MM-dd"))
        Assert.Equal(String.Join(",", expected), Recurring(customer, day, True))
    End Sub

    'Same weekday of week five (days 29 to 31) into a month where that weekday comes four times: its last one.
    <Fact>
    Public Sub FifthWeekdayRecurrenceStaysInItsMonth()
        Dim customer = NewDepartment()
        Dim lastOf = Function(month As Date, weekday As DayOfWeek)
                         ' Starts at the month's last day and steps back to the last day of the
                         ' given weekday.
                         Dim d = New Date(month.Year, month.Month, Date.DaysInMonth(month.Year, month.Month))
                         While d.DayOfWeek <> weekday
                             d = d.AddDays(-1)
                         End While
                         Return d
                     End Function
        ' The 29th always lies in week five, since (29 - 1) \ 7 = 4, and a weekday on the 29th has
        ' no later date in its month.
        Dim day = New Date(Today.Year, Today.Month, 29).AddMonths(1)
        ' Moves on until the following month has that weekday only four times, so its last one
        ' falls on the 28th or earlier. If the 29th is a Tuesday and next month's Tuesdays are the
        ' 5th, 12th, 19th and 26th, the loop stops.
        While lastOf(day.AddMonths(1), day.DayOfWeek).Day > 28
            day = day.AddMonths(1)
        End While
        ' For the starting month, lastOf gives the 29th itself; for later months, it gives the
        ' last date of that weekday, inside the month.
        Dim expected = Enumerable.Range(0, 4).Select(Function(i) lastOf(day.AddMonths(i), day.DayOfWeek).ToString("yyyy-MM-dd"))
        Assert.Equal(String.Join(",", expected), Recurring(customer, day, False))
    End Sub

    'A new event saved with a description too short, told so, then saved with a longer one.
    <Fact>
    Public Sub NewEventIsSavedAfterATooShortDescription()
        Dim customer = NewDepartment()
        Dim day = New Date(Today.Year, Today.Month, 1).AddMonths(1).AddDays(9)
        Using watcher As New DialogWatcher()
            Dim cal = OpenCalendar()
            OnEmptyDay(cal, day, Sub(edit)
                                     ' Two letters are refused, and the warning shown uses the
                                     ' blank-description wording, as the exact Seen list below
                                     ' requires.
                                     MembersTests.Type(edit.DescriptionComboBox, "Pu")
                                     StationUi.Click(edit.PicSave)
                                     MembersTests.Type(edit.DescriptionComboBox, "Pump drill")
                                     StationUi.Click(edit.PicSave)
                                     If Not edit.IsDisposed AndAlso edit.Visible Then edit.Close()
                                 End Sub)
            Assert.Equal({"Warning: Description can't be blank"}, watcher.Seen.ToArray())
            ' GROUP_CONCAT over no rows is NULL, which CStr can't convert, so IFNULL turns it into
            ' an empty string. The single expected entry shows the refused save wrote nothing.
            Assert.Equal(day.ToString("yyyy-MM-dd") & " Pump drill", CStr(Db.Scalar("SELECT IFNULL(GROUP_CONCAT(CONCAT_WS(' ', DATE_FORMAT(EventDate, '%Y-%m-%d'), Description)), '') FROM Attendance WHERE Customers_CustomerID = @p0", customer)))
            Assert.Contains("Pump drill", DayList(cal, day).Items(0).ToString)
            cal.Close()
        End Using
    End Sub

    'An attendee taken off, then a member whose ID number holds a space (so no ID is found for it) double-clicked:
    'the attendee taken off is not recorded again in that member's place.
    <Fact>
    Public Sub AMemberWithoutAFoundIdRecordsNoOtherMember()
        Dim customer = NewDepartment()
        ' The second member's ID holds a space, which is what leaves the attendance form without
        ' an ID for it.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE'), (@p0, 'E 12', 'BAKER', 'BOB', 'ACTIVE')", customer)
        Dim eventId = NewEvent(customer, Today, "Hose drill")
        Db.Exec("INSERT INTO AttendanceLink (Attendance_EventID, Customers_CustomerID, MemberInformation_MemberID, IDNumber) SELECT @p0, @p1, MemberID, IDNumber FROM MemberInformation WHERE Customers_CustomerID = @p1 AND IDNumber = '7'", eventId, customer)
        Using watcher As New DialogWatcher()
            Dim f = OpenAttendance(customer)
            Using shown As New WhenShown("frmAddEventAttendance",
                    Sub(d)
                        Dim add = CType(d, frmAddEventAttendance)
                        ' A double-click on the event's list takes member 7 off the attendees
                        ' before the other member is chosen.
                        add.EventAttendanceListBox.SelectedIndex = add.EventAttendanceListBox.FindString("7  ADAMS")
                        Invoke(add.EventAttendanceListBox, "OnDoubleClick", EventArgs.Empty)
                        add.MemberListBox.SelectedIndex = add.MemberListBox.FindString("E 12  BAKER")
                        Invoke(add.MemberListBox, "OnDoubleClick", EventArgs.Empty)
                        StationUi.Click(add.PicSave)
                    End Sub)
                ClickOn(f.PicAddAttendance)
                Assert.Null(shown.Failure)
            End Using
            ' No link row for member 7 remains on the event, so the removal was saved and the
            ' failed lookup for the other member did not bring member 7 back.
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM AttendanceLink a JOIN MemberInformation m ON m.MemberID = a.MemberInformation_MemberID WHERE a.Attendance_EventID = @p0 AND m.LastName = 'ADAMS'", eventId)))
            f.Close()
            Pump(300)
        End Using
    End Sub

    'The description, training and station lists, each opened from event attendance, save what is added beside
    'the entry they hold and refill the attendance form's choices when they close.
    <Fact>
    Public Sub LookupListsEditedFromAttendanceFillItsChoices()
        Dim customer = NewDepartment()
        NewEvent(customer, Today, "Pump drill")
        Using watcher As New DialogWatcher()
            ' Each row holds the list form's name, the column it edits, the value added through it
            ' and the table that stores it.
            Dim lists = {({"frmTrainingList", "TrainingDescription", "Ventilation", "TrainingList"}),
                         ({"frmEventDescriptionList", "EventDescription", "Fund drive", "EventDescriptionList"}),
                         ({"frmStationNameList", "StationName", "Station 2", "StationList"})}
            For Each n In lists
                ' The handler closes over l, a local declared inside the loop body, so each
                ' registered lambda keeps its own row.
                Dim l = n
                ' Table and column names come only from the fixed rows above; each list is seeded
                ' with 'A first' to check that the new value is stored beside it.
                Db.Exec("INSERT INTO " & l(3) & " (Customers_CustomerID, " & l(1) & ") VALUES (@p0, 'A first')", customer)
                watcher.OnShown(l(0)) = Sub(d)
                                            MembersTests.AddToList(d, l(1), l(2))
                                            d.Close()
                                        End Sub
            Next
            Dim f = OpenAttendance(customer)
            ' The event type decides which list the description button opens: Training opens the
            ' training list, and Drills opens the event description list.
            MembersTests.Type(f.Event_TypeComboBox, "Training")
            ClickOn(f.PicEditDescriptionList)
            Assert.Contains("Ventilation", f.DescriptionComboBox.Items.Cast(Of Object).Select(Function(o) o.ToString))
            MembersTests.Type(f.Event_TypeComboBox, "Drills")
            ClickOn(f.PicEditDescriptionList)
            Assert.Contains("Fund drive", f.DescriptionComboBox.Items.Cast(Of Object).Select(Function(o) o.ToString))
            ClickOn(f.PicEditStationList)
            Assert.Contains("Station 2", f.LocationComboBox.Items.Cast(Of Object).Select(Function(o) o.ToString))
            For Each l In lists
                Assert.Contains(l(0), watcher.Seen)
                Assert.Equal("A first|" & l(2), MembersTests.Listed(customer, l(3), l(1)))
            Next
            f.Close()
            Pump(300)
        End Using
    End Sub

    <Fact>
    Public Sub AttachmentsAreUploadedOpenedAndDeletedOverFtps()
        Dim customer = NewDepartment()
        Dim eventId = NewEvent(customer, Today, "Roof drill")
        ' The FTPS server serves the event_attachments folder and is disposed at the end together
        ' with the dialog watcher.
        Using server As New FtpsServer("event_attachments"), watcher As New DialogWatcher()
            'what the main menu reads from Global_Messages; the form copies them when made
            server.ServeTheMainMenu()
            ' The download below needs this folder to exist as its target.
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Attachments"))
            Dim f = OpenAttendance(customer)
            ' Index 2 is the Attachments tab, where the list box that takes dropped files lives.
            f.EventsTabControl.SelectedIndex = 2
            Dim roster = IO.Path.Combine(server.Folder, "roster.txt")
            IO.File.WriteAllText(roster, "Roof drill roster")

            'upload: a file dropped on the Attachments tab's list
            Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {roster}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
            Invoke(f.AttachmentsListBox, "OnDragDrop", drop)
            ' Stored names join the customer and event IDs before the original name; customer 5
            ' and event 12 would give "doc5_VID12! roster.txt".
            Dim stored = "doc" & customer & "_VID" & eventId & "! roster.txt"
            Assert.Empty(watcher.Seen)
            Assert.Equal("Roof drill roster", IO.File.ReadAllText(server.PathOf(stored)))
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM EventAttachments WHERE Customers_CustomerID = @p0 AND Attendance_EventID = @p1 AND AttachmentFileName = @p2", customer, eventId, stored)))
            Assert.Equal({stored}, f.AttachmentsListBox.Items.Cast(Of String).ToArray())

            'open: a double-click downloads it into the Attachments folder
            Dim local = IO.Path.Combine(Application.StartupPath, "Attachments", stored)
            ' File.Delete does not throw for a missing file. Clearing the local copy first means
            ' the read below can only see the downloaded one.
            IO.File.Delete(local)
            f.AttachmentsListBox.SelectedIndex = 0
            Invoke(f.AttachmentsListBox, "OnDoubleClick", EventArgs.Empty)
            ' The download runs on the form's Thread4, which is waited for once it has both
            ' started and ended.
            DialogWatcher.PumpUntil(Function() f.Thread4 IsNot Nothing AndAlso Not f.Thread4.IsAlive, 10)
            Assert.Equal("Roof drill roster", IO.File.ReadAllText(local))
            IO.File.Delete(local)

            'delete: after the question, gone from the table, the list and the server
            f.AttachmentsListBox.SelectedIndex = 0
            ' Yes answers the delete question the form asks first.
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteAttachment)
            ' The delete runs on Thread3; the server file, table row and list entry are checked
            ' only after it ends.
            DialogWatcher.PumpUntil(Function() f.Thread3 IsNot Nothing AndAlso Not f.Thread3.IsAlive, 10)
            Assert.False(IO.File.Exists(server.PathOf(stored)), String.Join("|", watcher.Seen))
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM EventAttachments WHERE Customers_CustomerID = @p0", customer)))
            Assert.Empty(f.AttachmentsListBox.Items)
            f.Close()
            Pump(300)
            'Under Mono, Process.Start of a data file finds no desktop handler and says "Access denied"; on Windows the default program opens it.
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error") AndAlso Not m.StartsWith("Error Opening Attachemts")))
        End Using
    End Sub
End Class
