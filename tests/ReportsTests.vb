Imports System.IO

'Reports: each report is opened from its leaf in frmReportSelectorTree, as the main menu's
'Reports tile opens the selector, on a department seeded with members, events, incidents, logs and equipment.
Public Class ReportsTests

    Private Shared ReadOnly Y As Integer = 2024

    'Three members, three 2024 drills/meetings/training and one 2023 drill, two 2024 incidents (a structure fire and an EMS call).
    Friend Shared Function Seed() As Integer
        ' Every row seeded below carries this customer id. The pack inventory test adds a second
        ' customer and checks that its row stays out of the report, so the reports are expected to
        ' show only the department seeded here.
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        ' Each entry is IDNumber, last name and first name. The emergency contact is built from
        ' the last name ("Contact of " plus the name), which is the text the emergency contacts
        ' test searches for. All three members are ACTIVE.
        For Each m In {({"101", "Adams", "Amy"}), ({"102", "Baker", "Bob"}), ({"103", "Clark", "Cy"})}
            Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, MI, Status, EmergencyContact) VALUES (@p0, @p1, @p2, @p3, '', 'ACTIVE', @p4)", c, m(0), m(1), m(2), "Contact of " & m(1))
        Next
        ' The arguments are customer, event type, date, description, LOSAP points, ISO credit,
        ' attendee IDNumbers and hours. Across the seeded year, member 101 attends two drills and
        ' the training, 102 attends one drill and the meeting, and 103 attends the meeting. That
        ' gives 2, 1 and 0 drill points, which the LOSAP test relies on.
        AddEvent(c, "Drills", "2024-03-05", "Pump ops", 1, False, {"101", "102"}, 2)
        ' This is the only drill with ISO credit, so the Drill Hours report must list this one
        ' row. The training is the only other ISO-credited event and becomes the single Training
        ' Hours row.
        AddEvent(c, "Drills", "2024-04-02", "Ladders", 1, True, {"101"}, 2)
        AddEvent(c, "Monthly Meeting", "2024-03-10", "March meeting", 1, False, {"102", "103"}, 1)
        AddEvent(c, "Training", "2024-05-01", "Firefighter I", 3, True, {"101"}, 3)
        ' This event falls in the year before the seeded one, so it is left out of every report
        ' run over the default year. It is the one row of the drill attendees list for that
        ' earlier year.
        AddEvent(c, "Drills", "2023-12-20", "Old drill", 1, False, {"103"}, 2)
        ' The arguments are dispatch time, nature, final type with "||" between its levels, and
        ' crew entries of IDNumber, apparatus and position. Members 101 and 102 crew this fire on
        ' E1, so the structure fire personnel list has two responders. Member 101 is the driver,
        ' which makes this the only run counted in vehicle operation hours.
        AddIncident(c, "2024-03-07 14:00:00", "STRUCTURE FIRE", "FIRE||STRUCTURE_FIRE||RESIDENTIAL_SINGLE", {({"101", "E1", "Driver"}), ({"102", "E1", "Firefighter"})})
        ' Member 101 responds to this call alone in a POV. That gives 101 two incidents in the
        ' year and 102 only one.
        AddIncident(c, "2024-06-01 09:00:00", "EMS CALL", "MEDICAL||ILLNESS||OTHER", {({"101", "POV", "Firefighter"})})
        Return c
    End Function

    ''' <summary>
    ''' The lookup is keyed on customer and IDNumber. The seeded IDNumbers are distinct within a
    ''' customer, so one MemberID is expected.
    ''' </summary>
    Friend Shared Function MemberId(c As Integer, idNumber As String) As Integer
        Return CInt(Db.Scalar("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = @p1", c, idNumber))
    End Function

    Friend Shared Sub AddEvent(c As Integer, type As String, day As String, description As String, points As Decimal, iso As Boolean, members As String(), hours As Decimal)
        ' FundraiserCredit is fixed at 0 and OSHAFireSceneSafety at 1 for every event. The OSHA
        ' report test checks that 1 on each of its rows. DrillLength takes the same hours that
        ' each attendee is credited with below.
        Db.Exec("INSERT INTO Attendance (Customers_CustomerID, EventType, EventDate, Description, LosapPoints, ISOCredit, FundraiserCredit, DrillLength, OSHAFireSceneSafety) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0, @p6, 1)", c, type, day, description, points, iso, hours)
        ' MAX(EventID) is taken over the whole table, not just this customer. It identifies the
        ' event just inserted only while that insert holds the highest id.
        Dim eventId = CInt(Db.Scalar("SELECT MAX(EventID) FROM Attendance"))
        For Each m In members
            ' Each attendee gets one link row, holding both the MemberID and the IDNumber, with
            ' CreditHours equal to the event's hours.
            Db.Exec("INSERT INTO AttendanceLink (Customers_CustomerID, Attendance_EventID, MemberInformation_MemberID, IDNumber, CreditHours) VALUES (@p0, @p1, @p2, @p3, @p4)", c, eventId, MemberId(c, m), m, hours)
        Next
    End Sub

    Friend Shared Sub AddIncident(c As Integer, dispatched As String, nature As String, type As String, crew As String()())
        ' The nature (@p2) is bound twice, so incident_internal_id repeats the nature text. Each
        ' incident is worth 1 attendance point, which gives member 101 two incident points in the
        ' LOSAP report.
        Db.Exec("INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, DispatchDate, Nature, incident_final_type, incident_internal_id, AttendancePoints) VALUES (@p0, @p1, @p2, @p3, @p2, 1)", c, dispatched, nature, type)
        ' As with events, the highest IncidentID across the table is taken to be the incident just
        ' inserted.
        Dim incidentId = CInt(Db.Scalar("SELECT MAX(IncidentID) FROM NERIS_core_mod_incident"))
        ' Each incident gets exactly one civic location row, tied to it by IncidentID.
        Db.Exec("INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_IncidentID, sn_street_name) VALUES (@p0, @p1, 'Main')", c, incidentId)
        For Each m In crew
            ' Each crew entry becomes one IncidentAttendance row, with apparatus and position
            ' taken straight from the triple.
            Db.Exec("INSERT INTO IncidentAttendance (Customers_CustomerID, NERIS_core_mod_incident_IncidentID, MemberInformation_MemberID, IdNumber, ApparatusName, Position) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", c, incidentId, MemberId(c, m(0)), m(0), m(1), m(2))
        Next
    End Sub

    'Clicks the leaf in the report selector; while the viewer's dialog is up, sets the dates (and the member or
    'other choice when the viewer asks for one), presses Get Report and keeps what the report shows.
    Friend Shared Function Report(leafText As String, Optional year As Integer = 2024, Optional member As String = Nothing, Optional choice As String = Nothing) As String()
        ' All the viewer work happens in the setup passed to Shown, which runs while the viewer's
        ' modal dialog is open.
        Return Shown(leafText,
            Sub(f)
                SetDates(f, year)
                ' Find searches all nested controls. The loop does nothing on a viewer without a
                ' member box, so one helper serves every report. The member defaults to 101. The
                ' trailing space stops "101" from matching an item such as "1010 ...". First
                ' throws when no item starts that way.
                For Each combo As ComboBox In f.Controls.Find("MemberComboBox", True)
                    combo.Text = combo.Items.Cast(Of String).First(Function(s) s.StartsWith(If(member, "101") & " "))
                Next
                ' This index is taken only when a choice is passed. A viewer without a
                ' ChoiceComboBox then throws, and Shown records that as the viewer's error.
                If choice IsNot Nothing Then CType(f.Controls.Find("ChoiceComboBox", True)(0), ComboBox).Text = choice
            End Sub)
    End Function

    'The viewer's dates: the whole of the year.
    Friend Shared Sub SetDates(f As Form, year As Integer)
        ' Both loops are empty when a viewer has no pickers. The end value is midnight at the
        ' start of the last day. The water log test expects an evening entry on that day to be
        ' listed, so covering the rest of that day is up to the viewer.
        For Each picker In f.Controls.Find("StartDateTimePicker", True)
            CType(picker, DateTimePicker).Value = New Date(year, 1, 1)
        Next
        For Each picker In f.Controls.Find("EndDateTimePicker", True)
            CType(picker, DateTimePicker).Value = New Date(year, 12, 31)
        Next
    End Sub

    'Clicks the leaf ("Leaf", or "Branch/Leaf" where a leaf text repeats across branches) in the report selector;
    'while the viewer's dialog is up, setup sets its choices, then Get Report is pressed and what the report shows is kept.
    Friend Shared Function Shown(leaf As String, setup As Action(Of Form)) As String()
        ' For example, "A/B" gives {"A", "B"}: a leaf B under branch A. A plain "B" gives one
        ' element and matches B under any parent.
        Dim names = leaf.Split("/"c)
        Dim tree = Data_Demon.My.MyProject.Forms.frmReportSelectorTree
        Dim lines As String() = Nothing
        Dim problem As String = Nothing
        ' The handler clears pending on the first viewer it finds, so later ticks return at once.
        ' A viewer is set up, refreshed and read only once per call.
        Dim pending As Boolean = True
        ' This UI timer is the only way to act on the viewer. Selecting the node opens the viewer
        ' as a modal dialog, and the selection does not return until that dialog closes. The ticks
        ' keep firing inside the dialog's message loop every 50 ms.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                If Not pending Then Return
                ' A dialog is taken only if it is not the selector, is visible and modal, and
                ' holds a ReportViewer somewhere among its controls.
                Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o IsNot tree AndAlso o.Visible AndAlso o.Modal AndAlso Viewer(o) IsNot Nothing)
                If f Is Nothing Then Return
                pending = False
                Try
                    setup(f)
                    ' Where the viewer has a RefreshButton, the report is built with the dates and
                    ' choices just set. Without one, the loop does nothing.
                    For Each button As Button In f.Controls.Find("RefreshButton", True)
                        button.PerformClick()
                    Next
                    lines = Viewer(f).RenderedLines
                Catch ex As Exception
                    ' The exception is kept, together with the viewer's form type, rather than
                    ' rethrown inside the tick. The assertion after the selection reports it.
                    problem = f.GetType().Name & ": " & ex.Message
                Finally
                    ' Closing the dialog in every case ends its modal loop, which lets the
                    ' SelectedNode assignment below return.
                    f.Close()
                End Try
            End Sub
        ' The timer has to be running before the node is selected, because the selection blocks
        ' while the dialog is open.
        t.Start()
        tree.Show()
        ' The node must have the last part as its text and, when a branch is given, a parent with
        ' that text. First throws when no node matches. The first match wins, so a repeated leaf
        ' text without its branch always opens the same node.
        tree.ReportSeletorTreeView.SelectedNode = AllNodes(tree.ReportSeletorTreeView.Nodes).First(Function(n) n.Text = names.Last() AndAlso (names.Length = 1 OrElse n.Parent IsNot Nothing AndAlso n.Parent.Text = names(0)))
        t.Stop()
        tree.Close()
        ' When neither lines nor an error was set, no modal viewer appeared while the selection
        ' ran.
        Assert.True(lines IsNot Nothing, If(problem, "no viewer opened for " & leaf))
        Return lines
    End Function

    ''' <summary>
    ''' This is a depth-first search of the control tree. It returns the first ReportViewer in
    ''' control order, or Nothing when there is none. A Nothing result is how the tick handler tells
    ''' viewer dialogs apart from other modal forms.
    ''' </summary>
    Friend Shared Function Viewer(f As Control) As Microsoft.Reporting.WinForms.ReportViewer
        For Each child As Control In f.Controls
            If TypeOf child Is Microsoft.Reporting.WinForms.ReportViewer Then Return CType(child, Microsoft.Reporting.WinForms.ReportViewer)
            Dim inner = Viewer(child)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Friend Shared Function AllNodes(nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        ' This flattens the tree in pre-order, each node before its children, so it reaches leaves
        ' at any depth.
        Return nodes.Cast(Of TreeNode).SelectMany(Function(n) {n}.Concat(AllNodes(n.Nodes)))
    End Function

    'The data rows listed under the first data source (the stand-in prints a header line, the column names, then the rows).
    Friend Shared Function DataRows(lines As String()) As String()
        Dim first = Array.FindIndex(lines, Function(l) l.StartsWith("Data source "))
        Dim count = CInt(System.Text.RegularExpressions.Regex.Match(lines(first), "\((\d+) rows\)").Groups(1).Value)
        Return lines.Skip(first + 2).Take(count).ToArray()
    End Function

    Friend Shared Function Cell(lines As String(), row As String, column As String) As String
        ' The column names sit on the line after the first "Data source" line. Header and row are
        ' both split on " | ", and the column's position in the header picks the cell. An unknown
        ' column gives index -1 and throws. A value that itself contains " | " would shift the
        ' cells.
        Dim header = lines(Array.FindIndex(lines, Function(l) l.StartsWith("Data source ")) + 1).Split({" | "}, StringSplitOptions.None)
        Return row.Split({" | "}, StringSplitOptions.None)(Array.IndexOf(header, column))
    End Function

    'Every blue leaf opens its viewer, which shows its report (or asks for its choice) without an error box.
    <Fact>
    Public Sub EveryLeafOpensItsViewerWithoutAnError()
        Dim c = Seed()
        Dim tree = Data_Demon.My.MyProject.Forms.frmReportSelectorTree
        ' Blue text marks the leaves that open a report. The export leaf is excluded and exercised
        ' by the CSV test at the end. Distinct means a text repeated under two branches is opened
        ' once, through whichever node Shown finds first.
        Dim leaves = AllNodes(tree.ReportSeletorTreeView.Nodes).Where(Function(n) n.ForeColor = Drawing.Color.Blue AndAlso n.Text <> "Export Data to CSV File").Select(Function(n) n.Text).Distinct().ToList()
        ' The list of leaf texts is all that is kept. Each Report call fetches the selector's
        ' default instance again.
        tree.Close()
        Dim failures As New List(Of String)
        For Each leaf In leaves
            ' A new watcher for each leaf keeps Seen limited to that leaf's messages, so each
            ' failure line names only its own leaf's dialogs.
            Using watcher As New DialogWatcher()
                Try
                    Dim lines = Report(leaf)
                    'Viewers that need a choice first (a pack, a course, a location...) only ask for it.
                    If watcher.Seen.Any(Function(s) Not s.Contains("You must select")) Then failures.Add(leaf & ": " & String.Join("; ", watcher.Seen))
                Catch ex As Exception
                    ' Failures are collected rather than thrown, so one run lists every leaf that
                    ' failed, with the messages seen.
                    failures.Add(leaf & ": " & ex.Message & " " & String.Join("; ", watcher.Seen))
                End Try
            End Using
        Next
        ' Each failing leaf appears on its own line in the assertion message.
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub

    'The Reports tile refuses the demo department with its warning and opens the report selector for any other.
    <Fact>
    Public Sub ReportsTileRefusesTheDemoDepartment()
        ' The same steps run for the demo department id and for an ordinary one, and only the
        ' expected outcome differs.
        For Each fdid In {"Demo", "12345"}
            Db.BehindLicence(Db.NewCustomer(fdid))
            Data_Demon.My.MyProject.Forms.frmLogin.ReportWizardButtonEnabled = True
            ' The watcher is given the selector's form name. That name, rather than a message, is
            ' what the Else branch expects in Seen.
            Using watcher As New DialogWatcher("frmReportSelectorTree")
                'A menu made earlier (frmMembers reads its fields) holds the customer of its time: start a new one, as the login does.
                Data_Demon.My.MyProject.Forms.frmMainMenu = Nothing
                ' After the default instance is set to Nothing, this access creates a new menu
                ' that reads the current customer.
                Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
                menu.Show()
                ' The Reports tile is clicked only after the menu's Thread2 has started and
                ' finished. PumpUntil's result is asserted, so a thread that never ends fails
                ' here.
                Assert.True(DialogWatcher.PumpUntil(Function() menu.Thread2 IsNot Nothing AndAlso Not menu.Thread2.IsAlive))
                ' OnClick is protected, so reflection raises the picture box's Click the way a
                ' user's click would, with empty event arguments.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu.PicReports, {EventArgs.Empty})
                ' The menu is closed before the assertions, so a failed assertion does not leave
                ' it open.
                menu.Close()
                If fdid = "Demo" Then
                    ' For the demo department, the warning must be the only thing seen, which
                    ' means the selector never opened.
                    Assert.Equal({"DATA DEMON: Reports are not available in DEMO mode."}, watcher.Seen)
                Else
                    Assert.Equal({"frmReportSelectorTree"}, watcher.Seen)
                End If
            End Using
        Next
    End Sub

    ' ---- Members

    <Fact>
    Public Sub MemberPointsListsEachMembersEventsAndIncidentsInTheDates()
        Dim c = Seed()
        Using watcher As New DialogWatcher()
            Dim lines = Report("Member Points")
            ' Member 101's rows are found by the last name seeded for IDNumber 101.
            Dim adams = DataRows(lines).Where(Function(r) r.Contains("Adams")).ToArray()
            'Two drills, the training and two incidents in 2024, plus the empty row every listed member gets.
            Assert.Equal(6, adams.Length)
            ' Two of the six rows must be incidents, one for each incident member 101 answered in
            ' the year.
            Assert.Equal(2, adams.Count(Function(r) Cell(lines, r, "Activity") = "Incidents"))
            ' The earlier year's drill must not appear under any member.
            Assert.DoesNotContain(DataRows(lines), Function(r) r.Contains("Old drill"))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub EmergencyContactsListEveryMemberAndVehicleOperationOnlyTheDriversRuns()
        Dim c = Seed()
        Using watcher As New DialogWatcher()
            ' There is one row per seeded member, three in all.
            Dim contacts = Report("Emergency Contact Information")
            Assert.Equal(3, DataRows(contacts).Length)
            Assert.Contains(DataRows(contacts), Function(r) r.Contains("Contact of Baker"))

            ' The smallest IncidentID for this customer is the structure fire, which was seeded
            ' first.
            Dim incidentId = CInt(Db.Scalar("SELECT MIN(IncidentID) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", c))
            ' Unit E1 reports en route and clear times on the structure fire. Those times are what
            ' vehicle operation hours are measured from.
            Db.Exec("INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_IncidentID, unit_id_reported, time_enroute_to_scene, time_unit_clear) VALUES (@p0, @p1, 'E1', '2024-03-07 14:02:00', '2024-03-07 15:30:00')", c, incidentId)
            ' Member 101 was E1's driver on that fire, so one run is listed. Member 102 rode E1 as
            ' a firefighter and gets none, which shows that only the driver's position counts.
            Assert.Single(DataRows(Report("Vehicle Operation Hours", member:="101")))
            Assert.Empty(DataRows(Report("Vehicle Operation Hours", member:="102")))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- Education

    <Fact>
    Public Sub CourseCompletionListsTheCoursesCompletedInTheDates()
        Dim c = Seed()
        ' Three courses are added: 101's and one of 102's fall within the seeded year, and 102's
        ' CPR falls in the year before. Only the first two should be listed.
        Db.Exec("INSERT INTO Training (Customers_CustomerID, MemberInformation_MemberID, IDNumber, CourseName, HoursOfTraining, CompletionDate) VALUES (@p0, @p1, '101', 'Hazmat Ops', 8, '2024-02-01'), (@p0, @p2, '102', 'EMT', 120, '2024-09-01'), (@p0, @p2, '102', 'CPR', 4, '2023-09-01')", c, MemberId(c, "101"), MemberId(c, "102"))
        Using watcher As New DialogWatcher()
            Dim rows = DataRows(Report("List of members with course completion"))
            Assert.Equal(2, rows.Length)
            Assert.DoesNotContain(rows, Function(r) r.Contains("CPR"))
        End Using
    End Sub

    ' ---- ISO

    <Fact>
    Public Sub IsoDrillHoursKeepOnlyIsoDrillsAndStructureFirePersonnelOnlyItsResponders()
        Dim c = Seed()
        Using watcher As New DialogWatcher()
            ' Two drills fall in the year, but only one has ISO credit, so the non-ISO drill is
            ' left out.
            Dim drills = DataRows(Report("Drill Hours"))
            Assert.Single(drills)
            Assert.Contains("Ladders", drills(0))
            ' The one training event carries ISO credit and is the single row.
            Dim training = DataRows(Report("Training Hours"))
            Assert.Single(training)
            Assert.Contains("Firefighter I", training(0))

            ' The first data source lists the structure fire alone. The EMS call is not a
            ' structure fire.
            Dim lines = Report("Structure Fire Personnel Response")
            Assert.Single(DataRows(lines))
            ' The responders come from the second data source. Its "Data source" line and
            ' column-name line are skipped, and every line after them is kept without using its
            ' row count.
            Dim responders = lines.SkipWhile(Function(l) Not l.StartsWith("Data source DataSet2")).Skip(2).ToArray()
            Assert.Equal(2, responders.Length)
            Assert.True(responders.All(Function(r) r.Contains("STRUCTURE FIRE")))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- LOSAP

    <Fact>
    Public Sub LosapCapsEachActivityAtTheDepartmentsMaximumCredit()
        Dim c = Seed()
        ' The drill limit of 1 is below member 101's two drill points. The other limits are well
        ' above what anyone earned.
        Db.Exec("INSERT INTO MaxLosapCredit (Customers_CustomerID, Drills, Meetings, Training, Fire) VALUES (@p0, 1, 20, 25, 50)", c)
        Using watcher As New DialogWatcher()
            Dim lines = Report("LOSAP Report")
            ' Member 101 has two drills of 1 point each. Points is 2, Limit 1, and CappedPoints
            ' the smaller of the two, 1.
            Dim adamsDrills = DataRows(lines).Single(Function(r) r.Contains("Adams") AndAlso Cell(lines, r, "Activity") = "Drills")
            Assert.Equal(2D, CDec(Cell(lines, adamsDrills, "Points")))
            Assert.Equal(1D, CDec(Cell(lines, adamsDrills, "Limit")))
            Assert.Equal(1D, CDec(Cell(lines, adamsDrills, "CappedPoints")))
            'Under the limit the points stay as earned; the 2023 drill is outside the dates.
            Dim bakerDrills = DataRows(lines).Single(Function(r) r.Contains("Baker") AndAlso Cell(lines, r, "Activity") = "Drills")
            ' Member 102 has one drill point, which is under the limit of 1 and stays 1.
            Assert.Equal(1D, CDec(Cell(lines, bakerDrills, "CappedPoints")))
            ' Member 103's only drill is in the earlier year, so 103 gets no drills row at all.
            Assert.DoesNotContain(DataRows(lines), Function(r) r.Contains("Clark") AndAlso Cell(lines, r, "Activity") = "Drills")
            ' Two incidents at 1 point each give 2 points, which are kept whole.
            Dim adamsCalls = DataRows(lines).Single(Function(r) r.Contains("Adams") AndAlso Cell(lines, r, "Activity") = "Incidents")
            Assert.Equal(2D, CDec(Cell(lines, adamsCalls, "CappedPoints")))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- OSHA

    <Fact>
    Public Sub OshaReportListsTheSafetyTopicsOfEachAttendance()
        Dim c = Seed()
        Using watcher As New DialogWatcher()
            Dim lines = Report("OSHA Report")
            ' Six attendance links fall in the year: 2 for the first drill, 1 for the second, 2
            ' for the meeting and 1 for the training. The earlier drill is excluded.
            Assert.Equal(6, DataRows(lines).Length)
            Assert.True(DataRows(lines).All(Function(r) CDec(Cell(lines, r, "OSHAFireSceneSafety")) = 1D))
            ' No event was seeded in that year, so the same report is empty.
            Assert.Empty(DataRows(Report("OSHA Report", year:=2022)))
        End Using
    End Sub

    ' ---- Attendance

    <Fact>
    Public Sub AttendeesListKeepsTheEventTypeOfItsLeafAndTheDates()
        Dim c = Seed()
        Using watcher As New DialogWatcher()
            ' Members 102 and 103 attended the meeting, so member 101 is absent.
            Dim meeting = DataRows(Report("List of members that attended a meeting"))
            Assert.Equal(2, meeting.Length)
            Assert.DoesNotContain(meeting, Function(r) r.Contains("Adams"))
            Dim drills = DataRows(Report("List of members that attended a drill"))
            ' In the seeded year there are two attendees at the first drill and one at the second.
            ' The earlier year's drill has one attendee, and the year before that has none.
            Assert.Equal(3, drills.Length)
            Assert.Equal(1, DataRows(Report("List of members that attended a drill", year:=2023)).Length)
            Assert.Empty(DataRows(Report("List of members that attended a drill", year:=2022)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub DrillCompletionListsOnlyTheChosenDescription()
        Dim c = Seed()
        Db.Exec("INSERT INTO EventDescriptionList (Customers_CustomerID, EventDescription) VALUES (@p0, 'Pump ops'), (@p0, 'Ladders')", c)
        Using watcher As New DialogWatcher()
            ' Two members attended the chosen drill, and each row must name its description.
            Dim rows = DataRows(Report("List of members by drill completion", choice:="Pump ops"))
            Assert.Equal(2, rows.Length)
            Assert.True(rows.All(Function(r) r.Contains("Pump ops")))
        End Using
    End Sub

    <Fact>
    Public Sub IncidentAttendanceByMemberAndPercentageCountTheIncidents()
        Dim c = Seed()
        Using watcher As New DialogWatcher()
            ' Member 101 crewed both incidents and 102 only the fire.
            Assert.Equal(2, DataRows(Report("List of incidents attended by a member", member:="101")).Length)
            Assert.Single(DataRows(Report("List of incidents attended by a member", member:="102")))
            Dim lines = Report("Incident attendance percentage")
            ' This parameter line has the count of incidents in the dates, 2, which is what the
            ' percentages are based on.
            Assert.Contains("IncidentCountParameter = 2", lines)
            ' Each of the three members gets a row, including 103, who answered none.
            Assert.Equal(3, DataRows(lines).Length)
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- Incidents

    <Fact>
    Public Sub IncidentListFilteredKeepsTheChosenDispatchInformation()
        Dim c = Seed()
        Db.Exec("INSERT INTO IncidentDescriptionList (Customers_CustomerID, IncidentDescription) VALUES (@p0, 'STRUCTURE FIRE'), (@p0, 'EMS CALL')", c)
        Using watcher As New DialogWatcher()
            ' With the EMS nature chosen, only that incident is listed. With no choice, both 2024
            ' incidents appear, and a year with no incidents gives none.
            Dim rows = DataRows(Report("Incident List Filtered", choice:="EMS CALL"))
            Assert.Single(rows)
            Assert.Contains("EMS CALL", rows(0))
            Assert.Equal(2, DataRows(Report("Incident List Filtered")).Length)
            Assert.Empty(DataRows(Report("Incident List Filtered", year:=2023)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub HiddenNfirsEntriesAreOnTheTreeAndKeepTheDates()
        Dim c = Seed()
        ' One NFIRS incident falls in the seeded year and one in the year before, so only number
        ' 2401 should be listed. No casualties are seeded, so the casualty list is empty.
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, DispatchDateNFIRS, IncidentTypeNFIRS) VALUES (@p0, 2401, '2024-02-02', '111'), (@p0, 2309, '2023-02-02', '321')", c)
        Using watcher As New DialogWatcher()
            Dim rows = DataRows(Report("Incident Summary by NFIRS Type"))
            Assert.Single(rows)
            Assert.Contains("2401", rows(0))
            Assert.Empty(DataRows(Report("Firefighter Casualty List")))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- Apparatus

    <Fact>
    Public Sub CompletedAndScheduledMaintenanceFollowTheirOwnDates()
        Dim c = Seed()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName) VALUES (@p0, 'Engine 1')", c)
        Dim a = CInt(Db.Scalar("SELECT MAX(ApparatusID) FROM Apparatus"))
        ' The first entry is scheduled and completed in the year. The second is only scheduled in
        ' the year. The third is from the year before. Completed maintenance therefore lists one
        ' entry and scheduled maintenance lists two.
        Db.Exec("INSERT INTO ApparatusMaint (Customers_CustomerID, Apparatus_ApparatusID, ScheduledDate, CompletedDate, MaintItem, Cost) VALUES (@p0, @p1, '2024-01-10', '2024-01-12', 'Oil change', 80), (@p0, @p1, '2024-11-01', NULL, 'Pump test', NULL), (@p0, @p1, '2023-05-01', '2023-05-02', 'Tires', 900)", c, a)
        Using watcher As New DialogWatcher()
            Dim completed = DataRows(Report("Completed Maintenance"))
            Assert.Single(completed)
            Assert.Contains("Oil change", completed(0))
            Assert.Equal(2, DataRows(Report("Scheduled Maintenance")).Length)
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- Logs

    <Fact>
    Public Sub FuelAndWaterLogsListTheEntriesInTheDates()
        Dim c = Seed()
        ' Two fuel entries fall in the year and one in the year before.
        Db.Exec("INSERT INTO FuelUsage (Customers_CustomerID, FuelDate, Vehicle, Gallons, Member) VALUES (@p0, '2024-02-01', 'Engine 1', 30, 'Adams'), (@p0, '2024-07-01', 'Tanker 1', 45, 'Baker'), (@p0, '2023-07-01', 'Tanker 1', 10, 'Baker')", c)
        ' This single water entry is timed in the evening of the year's last day. It is listed
        ' only if the end date covers that whole day.
        Db.Exec("INSERT INTO WaterUsage (Customers_CustomerID, DateUsed, Vehicle, Gallons, Member) VALUES (@p0, '2024-12-31 18:00:00', 'Tanker 1', 3000, 'Clark')", c)
        Using watcher As New DialogWatcher()
            Assert.Equal(2, DataRows(Report("Fuel Useage Log")).Length)
            'The whole end day counts.
            Assert.Single(DataRows(Report("Water Useage Log")))
            Assert.Empty(DataRows(Report("Water Useage Log", year:=2023)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    ' ---- Inventory and SCBA

    <Fact>
    Public Sub InventoryAndScbaInventoryListTheDepartmentsItems()
        Dim c = Seed()
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, Manufacturer) VALUES (@p0, 'P-1', 'Scott'), (@p0, 'P-2', 'Scott')", c)
        ' This customer is not passed to BehindLicence, and its pack X-9 must not reach this
        ' department's inventory.
        Dim other = Db.NewCustomer()
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber) VALUES (@p0, 'X-9')", other)
        Using watcher As New DialogWatcher()
            Dim packs = DataRows(Report("Pack Inventory"))
            Assert.Equal(2, packs.Length)
            Assert.DoesNotContain(packs, Function(r) r.Contains("X-9"))
        End Using
    End Sub

    ' ---- Export to CSV

    'A second database on the server holds the same tables (tests/database.sh loads datademon_other).
    <Fact>
    Public Sub ExportWritesTheCheckedColumnsAndTheRowsOfTheDates()
        Dim c = Seed()
        ' More than one table named Attendance must exist across the server's schemas. The message
        ' names the cause when it does not.
        Assert.True(CInt(Db.Scalar("SELECT COUNT(*) FROM information_schema.tables WHERE table_name = 'Attendance'")) > 1, "no second database holds the table")
        ' Any earlier file is deleted so that the lines read afterwards can only come from this
        ' export.
        Dim file = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Export Events.csv")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Using watcher As New DialogWatcher()
            Dim export = Data_Demon.My.MyProject.Forms.frmExportData
            export.Show()
            export.SelectedTableComboBox.SelectedItem = "Events"
            ' The field list is filled by Thread1 after the table is chosen, so it is joined
            ' before the items are read.
            export.Thread1.Join()
            ' The first four fields must be listed in this order before any are checked.
            Assert.Equal({"EventID", "StartTime", "EventType", "Description"}, export.SelectedFieldsCheckedListBox.Items.Cast(Of String).Take(4))
            For Each column In {"EventType", "Description"}
                ' Each column is checked by finding its position in the list.
                export.SelectedFieldsCheckedListBox.SetItemChecked(export.SelectedFieldsCheckedListBox.Items.IndexOf(column), True)
            Next
            export.StartDateTimePicker.Value = New Date(2024, 1, 1)
            export.EndDateTimePicker.Value = New Date(2024, 12, 31)
            export.ExportButton.PerformClick()
            ' The export runs on Thread2. Window messages are pumped every 20 ms until it ends,
            ' and only then is the form closed and the file read.
            While export.Thread2.IsAlive
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            export.Close()
            Dim lines = IO.File.ReadAllLines(file)
            ' The header holds only the checked columns, in list order.
            Assert.Equal("EventType,Description", lines(0))
            ' The header plus one row per event in the dates: two drills, the meeting and the
            ' training. The earlier drill is excluded, and attendees are not repeated as rows.
            Assert.Equal(5, lines.Length)
            Assert.Contains(lines, Function(l) l.StartsWith("Monthly Meeting,March meeting"))
            Assert.DoesNotContain(lines, Function(l) l.Contains("Old drill"))
        End Using
    End Sub
End Class
