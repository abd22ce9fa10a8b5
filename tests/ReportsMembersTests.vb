'Reports (Members, Education, Chief's Report): each leaf opened from frmReportSelectorTree on the department
'that ReportsTests.Seed makes (Adams 101, Baker 102, Clark 103), with the extra member data each report reads.
Public Class ReportsMembersTests

    ''' <summary>
    ''' Opens a leaf through ReportsTests.Report for a year, 2024 unless given, passing a member
    ''' only when one is named.
    ''' </summary>
    Private Shared Function Report(leafText As String, Optional year As Integer = 2024, Optional member As String = Nothing) As String()
        Return ReportsTests.Report(leafText, year, member)
    End Function

    Private Shared Function Rows(lines As String()) As String()
        Return ReportsTests.DataRows(lines)
    End Function

    Private Shared Function Cell(lines As String(), row As String, column As String) As String
        Return ReportsTests.Cell(lines, row, column)
    End Function

    ''' <summary>
    ''' Reads a report parameter from its 'name = value' line: the line must start with the name and
    ''' ' = ', and the value is what follows those name.Length + 3 characters, e.g.
    ''' 'TotalCountParameter = 5' gives '5'. Single throws when the parameter is missing or printed
    ''' twice, which fails the test.
    ''' </summary>
    Private Shared Function Parameter(lines As String(), name As String) As String
        Return lines.Single(Function(l) l.StartsWith(name & " = ")).Substring(name.Length + 3)
    End Function

    'The member reports fill every member of the logged-in department, by last name; the report then shows
    'the column each is about. A department without members gets an empty report.
    <Theory>
    <InlineData("Birthday List", "DateOfBirth", "1980-03-04")>
    <InlineData("Cancer Bill Report", "CancerFreePhysicalDate", "2024-02-02")>
    <InlineData("Current Drivers List", "Driver", "1")>
    <InlineData("Current Firefighter List", "Firefighter", "1")>
    <InlineData("Current Interior Firefighter List", "InteriorFirefighter", "1")>
    <InlineData("Current Medical Personnel", "EMT", "1")>
    <InlineData("Current Fire Police List", "FirePolice", "1")>
    <InlineData("Current Life Member List", "LifeMember", "1")>
    <InlineData("Current Fire Coordinators", "FireCoordinator", "1")>
    <InlineData("Current Haz-Mat Team", "HazMatTeam", "1")>
    <InlineData("Current Dive Team", "Diver", "1")>
    <InlineData("Current Fire Investigation Team", "FireInvestigationTeam", "1")>
    <InlineData("Current Technical Rescue Team", "RopeTeam", "1")>
    <InlineData("Drivers License", "DriversLicenceExpDate", "2026-05-06")>
    <InlineData("Length of Service", "HireDate", "2001-06-01")>
    <InlineData("Mailing Labels", "StreetName", "Main")>
    <InlineData("Member List", "CellPhone", "555-0101")>
    <InlineData("Member Status", "Status", "ACTIVE")>
    <InlineData("Workmans Comp.", "ssNubmer", "123-45-6789")>
    Public Sub MemberReportsListTheDepartmentsMembers(leaf As String, column As String, adams As String)
        Dim c = ReportsTests.Seed()
        ' Only Adams (101) gets a value in each column the leaves show, so the Adams row must hold
        ' the expected value in every case.
        Db.Exec("UPDATE MemberInformation SET DateOfBirth = '1980-03-04', CancerFreePhysicalDate = '2024-02-02', Driver = 1, Firefighter = 1, InteriorFirefighter = 1, EMT = 1, FirePolice = 1, LifeMember = 1, FireCoordinator = 1, HazMatTeam = 1, Diver = 1, FireInvestigationTeam = 1, RopeTeam = 1, DriversLicenceExpDate = '2026-05-06', HireDate = '2001-06-01', StreetName = 'Main', CellPhone = '555-0101', ssNubmer = '123-45-6789' WHERE Customers_CustomerID = @p0 AND IDNumber = '101'", c)
        Using watcher As New DialogWatcher()
            Dim lines = Report(leaf)
            ' The rows must be exactly the three members in last-name order, which also makes
            ' Rows(lines)(0) the Adams row read below.
            Assert.Equal({"Adams", "Baker", "Clark"}, Rows(lines).Select(Function(r) Cell(lines, r, "LastName")))
            Dim shown = Cell(lines, Rows(lines)(0), column)
            ' A value that parses as a date is compared as a date, so '1980-03-04' matches
            ' whatever date format the report prints. Flags, numbers and text must match character
            ' for character.
            If IsDate(adams) Then Assert.Equal(CDate(adams), CDate(shown)) Else Assert.Equal(adams, shown)

            ' The same leaf runs again after Db.BehindLicence is given a new customer, to which no
            ' members are added here.
            Db.BehindLicence(Db.NewCustomer())
            Assert.Empty(Rows(Report(leaf)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'A list longer than a page: the first click on the viewer's next-page button shows the second page.
    <Fact>
    Public Sub NextPageButtonTurnsThePageOnTheFirstClick()
        Dim c = ReportsTests.Seed()
        ' Seventy more drivers, IDs 201 to 270 named Young01 to Young70, push the Current Drivers
        ' List past one page. The two-digit suffix keeps the names in numeric order.
        For i = 1 To 70
            Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, MI, Status, Driver) VALUES (@p0, @p1, @p2, 'Al', '', 'ACTIVE', 1)", c, (200 + i).ToString(), "Young" & i.ToString("00"))
        Next
        ' page starts as Nothing and is set inside the form action, so if the action never reaches
        ' the label the equality check below fails.
        Dim page As String = Nothing
        Using watcher As New DialogWatcher()
            ReportsTests.Shown("Current Drivers List",
                Sub(f)
                    ' The page bar is taken as the viewer's first Panel. Its first Button with
                    ' text '>' moves forward, and its first Label holds the page text.
                    Dim bar = ReportsTests.Viewer(f).Controls.OfType(Of Panel)().First()
                    ' PerformClick runs the click once; expecting 'Page 2 of 2' afterwards shows a
                    ' single click is enough to leave page 1.
                    bar.Controls.OfType(Of Button)().First(Function(b) b.Text = ">").PerformClick()
                    page = bar.Controls.OfType(Of Label)().First().Text
                End Sub)
            Assert.Equal("Page 2 of 2", page)
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'Member Hours and Attendance Percentages rebuild MemberPointsReport for the dates; Personal Vehicle Usage lists
    'the incident crews in a personal vehicle. Another year leaves only the members' blank rows, or nothing.
    <Fact>
    Public Sub HoursPercentagesAndVehicleUsageKeepTheChosenYear()
        Dim c = ReportsTests.Seed()
        ' The lowest-ID NERIS incident gets a unit response and Clark (103) in a personal vehicle.
        ' In the Personal Vehicle Usage check below it is the STRUCTURE FIRE row.
        Dim fire = CInt(Db.Scalar("SELECT MIN(IncidentID) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", c))
        Db.Exec("INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_IncidentID, unit_id_reported) VALUES (@p0, @p1, 'E1')", c, fire)
        Db.Exec("INSERT INTO IncidentAttendance (Customers_CustomerID, NERIS_core_mod_incident_IncidentID, MemberInformation_MemberID, IdNumber, ApparatusName, Position) VALUES (@p0, @p1, @p2, '103', 'Personal Vehicle', 'Firefighter')", c, fire, ReportsTests.MemberId(c, "103"))
        Using watcher As New DialogWatcher()
            Dim hours = Report("Member Hours")
            'Two drills, the training and two incidents, plus the blank row every listed member gets.
            Dim adams = Rows(hours).Where(Function(r) Cell(hours, r, "LastName") = "Adams").ToArray()
            Assert.Equal(6, adams.Length)
            Assert.Equal(3D, CDec(Cell(hours, adams.Single(Function(r) Cell(hours, r, "Description") = "Firefighter I"), "Hours")))
            Dim quiet = Report("Member Hours", year:=2022)
            ' For 2022 each of the three members keeps only the blank row, so there are 3 rows and
            ' every EventDate is empty.
            Assert.Equal(3, Rows(quiet).Length)
            Assert.True(Rows(quiet).All(Function(r) Cell(quiet, r, "EventDate") = ""))

            Dim percentages = Report("Member Attendance Percentages")
            ' Parameters are matched by position with the names: 2 incidents, 2 drills and 1
            ' meeting, and the total 5 is their sum, 2 + 2 + 1.
            Assert.Equal({"2", "2", "1", "5"}, {"IncidentCountParameter", "DrillCountParameter", "MeetingCountParameter", "TotalCountParameter"}.Select(Function(p) Parameter(percentages, p)))
            'Events of 2024 and the structure fire (the only incident with a unit response), plus one blank row a member.
            Assert.Equal({5, 4, 3}, {"Adams", "Baker", "Clark"}.Select(Function(n) Rows(percentages).Count(Function(r) Cell(percentages, r, "LastName") = n)))
            Dim none = Report("Member Attendance Percentages", year:=2022)
            ' In 2022 the total is 0, yet each member still gets a row, so the report has 3.
            Assert.Equal("0", Parameter(none, "TotalCountParameter"))
            Assert.Equal(3, Rows(none).Length)

            Dim pov = Rows(Report("Personal Vehicle Usage"))
            Assert.Equal(2, pov.Length)
            ' Clark's row comes from the attendance inserted above. Adams's EMS CALL row comes
            ' from ReportsTests.Seed, as nothing here adds it, and nothing is left for 2023.
            Assert.Contains(pov, Function(r) r.Contains("Clark") AndAlso r.Contains("STRUCTURE FIRE"))
            Assert.Contains(pov, Function(r) r.Contains("Adams") AndAlso r.Contains("EMS CALL"))
            Assert.Empty(Rows(Report("Personal Vehicle Usage", year:=2023)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'Attendance Percentages counts every NFIRS incident dispatched in the dates, and lists each member's attendance
    'at them, an incident closed on a later day than its dispatch as well.
    <Fact>
    Public Sub PercentagesListTheAttendanceOfEveryIncidentTheyCount()
        Dim c = ReportsTests.Seed()
        ' 2401 opens and closes on April 20th. 2402 is dispatched on May 31st and closed on June
        ' 1st, the case of a close date later than the dispatch.
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, DispatchDateNFIRS, CloseDateNFIRS) VALUES (@p0, 2401, '2024-04-20', '2024-04-20'), (@p0, 2402, '2024-05-31', '2024-06-01')", c)
        ' INSERT with SELECT gives Clark one attendance row for every NFIRS incident of the
        ' department, here the two just added.
        Db.Exec("INSERT INTO IncidentAttendance (Customers_CustomerID, Incidents_IncidentID, MemberInformation_MemberID, IdNumber) SELECT @p0, IncidentID, @p1, '103' FROM Incidents WHERE Customers_CustomerID = @p0", c, ReportsTests.MemberId(c, "103"))
        Using watcher As New DialogWatcher()
            Dim lines = Report("Member Attendance Percentages")
            'The two NERIS incidents of the seed and the two NFIRS ones.
            Assert.Equal("4", Parameter(lines, "IncidentCountParameter"))
            ' Clark must have an 'Incidents' row for each of the two NFIRS incidents, the one
            ' closed in June as well.
            Assert.Equal(2, Rows(lines).Count(Function(r) Cell(lines, r, "LastName") = "Clark" AndAlso Cell(lines, r, "Activity") = "Incidents"))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'Elected Positions Held loads the department's offices and has the report keep the chosen member's; Member
    'Education and the Education branch's list by member fill only the chosen member's courses.
    <Fact>
    Public Sub MemberChoiceReportsShowTheChosenMembersRecords()
        Dim c = ReportsTests.Seed()
        Dim adams = ReportsTests.MemberId(c, "101")
        Db.Exec("INSERT INTO OfficerList (Customers_CustomerID, Position, LOSAPpoints, EventType, TermLength, ElectedApointed) VALUES (@p0, 'Chief', 10, 'Officer', 1, 'Elected'), (@p0, 'Secretary', 5, 'Officer', 1, 'Elected')", c)
        ' chief is the lower of the two new position IDs, and chief + 1 is passed as the other
        ' office's ID.
        Dim chief = CInt(Db.Scalar("SELECT MIN(PositionID) FROM OfficerList WHERE Customers_CustomerID = @p0", c))
        ' Adams holds one office from a 2024 term and one from a 2023 term; Baker holds one from
        ' 2024.
        Db.Exec("INSERT INTO OfficerCredit (Customers_CustomerID, MemberInformation_MemberID, OfficerList_PositionID, IDNumber, ElectedDate, TermStartDate) VALUES (@p0, @p1, @p3, '101', '2023-12-01', '2024-01-01'), (@p0, @p1, @p4, '101', '2022-12-01', '2023-01-01'), (@p0, @p2, @p4, '102', '2023-12-01', '2024-01-01')", c, adams, ReportsTests.MemberId(c, "102"), chief, chief + 1)
        Db.Exec("INSERT INTO Training (Customers_CustomerID, MemberInformation_MemberID, IDNumber, CourseName, HoursOfTraining, CompletionDate) VALUES (@p0, @p1, '101', 'Hazmat Ops', 8, '2024-02-01'), (@p0, @p1, '101', 'EMT', 120, '2023-09-01'), (@p0, @p2, '102', 'CPR', 4, '2024-09-01')", c, adams, ReportsTests.MemberId(c, "102"))
        Using watcher As New DialogWatcher()
            For Each m In {"101", "103"}
                Dim lines = Report("Elected Positions Held", member:=m)
                Dim id = Parameter(lines, "MemberFilterParameter")
                Assert.Equal(ReportsTests.MemberId(c, m).ToString(), id)
                ' All three credits stay in the rows whichever member is chosen, the 2023 term
                ' too, while MemberFilterParameter carries the chosen member's ID. For 101 two
                ' rows carry it; for 103, who holds no office, none do.
                Assert.Equal(3, Rows(lines).Length)
                Assert.Equal(If(m = "101", 2, 0), Rows(lines).Count(Function(r) Cell(lines, r, "MemberInformation_MemberID") = id))
            Next
            For Each leaf In {"Member Education", "List of courses completed by a member"}
                Dim lines = Report(leaf, member:="101")
                ' Only Adams's two courses appear, in this order and with the 2023 EMT course
                ' included, while Baker's CPR never does. Clark, with no training, gets an empty
                ' report.
                Assert.Equal({"Hazmat Ops", "EMT"}, Rows(lines).Select(Function(r) Cell(lines, r, "CourseName")))
                Assert.Empty(Rows(Report(leaf, member:="103")))
            Next
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'A member chosen after another whose ID number the lookup does not find (it holds a space): no report shows the
    'member before under the new name.
    <Fact>
    Public Sub AMemberNotFoundDoesNotShowTheMemberChosenBefore()
        Dim c = ReportsTests.Seed()
        Dim adams = ReportsTests.MemberId(c, "101")
        ' The ID number '12 A' holds a space. Adams gets a course and a personal helmet below so
        ' any of his data left in the report can be spotted.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, MI, Status) VALUES (@p0, '12 A', 'Doe', 'Dan', '', 'ACTIVE')", c)
        Db.Exec("INSERT INTO Training (Customers_CustomerID, MemberInformation_MemberID, IDNumber, CourseName, CompletionDate) VALUES (@p0, @p1, '101', 'Hazmat Ops', '2024-02-01')", c, adams)
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, MemberInformation_MemberID, IDNumber, InventoryItem, PersonalInventory) VALUES (@p0, @p1, '101', 'Helmet', 1)", c, adams)
        Using watcher As New DialogWatcher()
            For Each leaf In {"Elected Positions Held", "Member Inventory", "Member Education"}
                Dim lines = ReportsTests.Shown(leaf,
                    Sub(f)
                        Dim combo = CType(f.Controls.Find("MemberComboBox", True)(0), ComboBox)
                        ' Adams is chosen first and Doe second. Each prefix ends in a space, and
                        ' Text is set to the full matching item string.
                        For Each m In {"101 ", "12 A "}
                            combo.Text = combo.Items.Cast(Of String).First(Function(s) s.StartsWith(m))
                        Next
                    End Sub)
                ' The case fails only when the report names Doe in MemberParameter and still shows
                ' Adams's filter ID, his course or his helmet. A report that shows none of Adams's
                ' data, or does not name Doe, passes.
                Assert.False(lines.Contains("MemberParameter = 12 A  Doe, Dan ") AndAlso lines.Any(Function(l) l = "MemberFilterParameter = " & adams OrElse l.Contains("Hazmat Ops") OrElse l.Contains("Helmet")), leaf & ": " & String.Join(" / ", lines))
            Next
        End Using
    End Sub

    'List of members by course completion lists the chosen course's members whose status the query keeps.
    <Fact>
    Public Sub CourseCompletionByCourseListsTheCoursesMembers()
        Dim c = ReportsTests.Seed()
        ' Clark resigns, so his Rope Rescue course tests which statuses the query keeps.
        Db.Exec("UPDATE MemberInformation SET Status = 'RESIGNED' WHERE Customers_CustomerID = @p0 AND IDNumber = '103'", c)
        Db.Exec("INSERT INTO Training (Customers_CustomerID, MemberInformation_MemberID, IDNumber, CourseName, HoursOfTraining, CompletionDate) VALUES (@p0, @p1, '101', 'EMT', 120, '2023-09-01'), (@p0, @p2, '102', 'EMT', 120, '2024-09-01'), (@p0, @p2, '102', 'CPR', 4, '2024-09-01'), (@p0, @p3, '103', 'Rope Rescue', 16, '2024-04-01')", c, ReportsTests.MemberId(c, "101"), ReportsTests.MemberId(c, "102"), ReportsTests.MemberId(c, "103"))
        Using watcher As New DialogWatcher()
            ' The course is chosen by setting the combo's Text.
            Dim emt = ReportsTests.Shown("List of members by course completion", Sub(f) CType(f.Controls.Find("CourseComboBox", True)(0), ComboBox).Text = "EMT")
            ' EMT lists Baker before Adams, with Adams's 2023 course included. Rope Rescue has
            ' only the resigned Clark, so its list is empty.
            Assert.Equal({"Baker", "Adams"}, Rows(emt).Select(Function(r) Cell(emt, r, "LastName")))
            Assert.Empty(Rows(ReportsTests.Shown("List of members by course completion", Sub(f) CType(f.Controls.Find("CourseComboBox", True)(0), ComboBox).Text = "Rope Rescue")))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'Both matrices list the qualifications of the active, inactive, probationary and career members.
    <Theory>
    <InlineData("Member Qualified to Operate Matrix")>
    <InlineData("Member Qualified Expiration Date Matrix")>
    Public Sub QualifiedMatricesListTheServingMembersQualifications(leaf As String)
        Dim c = ReportsTests.Seed()
        ' Clark retires while keeping an expired Engine 1 qualification. The matrix must list
        ' Adams's two rows and Baker's one, and none once every member is retired.
        Db.Exec("UPDATE MemberInformation SET Status = 'RETIRED' WHERE Customers_CustomerID = @p0 AND IDNumber = '103'", c)
        Db.Exec("INSERT INTO MemberQualifications (Customers_CustomerID, MemberInformation_MemberID, QualifiedDate, ExpirationDate, QualifiedToOperate) VALUES (@p0, @p1, '2024-01-01', '2026-01-01', 'Engine 1'), (@p0, @p1, '2024-02-01', '2026-02-01', 'Tanker 1'), (@p0, @p2, '2024-03-01', '2026-03-01', 'Engine 1'), (@p0, @p3, '2020-01-01', '2022-01-01', 'Engine 1')", c, ReportsTests.MemberId(c, "101"), ReportsTests.MemberId(c, "102"), ReportsTests.MemberId(c, "103"))
        Using watcher As New DialogWatcher()
            Dim lines = Report(leaf)
            Assert.Equal({"Adams", "Adams", "Baker"}, Rows(lines).Select(Function(r) Cell(lines, r, "LastName")))
            Db.Exec("UPDATE MemberInformation SET Status = 'RETIRED' WHERE Customers_CustomerID = @p0", c)
            Assert.Empty(Rows(Report(leaf)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'The Chief's Report counts calls, events and members for the chosen month and year.
    <Fact>
    Public Sub ChiefsReportCountsTheMonthAndTheYear()
        Dim c = ReportsTests.Seed()
        Using watcher As New DialogWatcher()
            Dim pick = Function(month As Integer, year As Integer) As Action(Of Form)
                           Return Sub(f)
                                      ' Each picker is found by name on the form, searching nested
                                      ' controls.
                                      CType(f.Controls.Find("MonthStartDateTimePicker", True)(0), DateTimePicker).Value = New Date(year, month, 1)
                                      ' Day 31 fits March, the only month passed here; a month
                                      ' with fewer days would make New Date throw.
                                      CType(f.Controls.Find("MonthEndDateTimePicker", True)(0), DateTimePicker).Value = New Date(year, month, 31)
                                      CType(f.Controls.Find("YearStartDateTimePicker", True)(0), DateTimePicker).Value = New Date(year, 1, 1)
                                      CType(f.Controls.Find("YearEndDateTimePicker", True)(0), DateTimePicker).Value = New Date(year, 12, 31)
                                  End Sub
                       End Function
            ' The names pair by position with the expected values below.
            Dim names = {"MCallsParameter", "YCallsParameter", "YStructureParameter", "YEmsParameter", "MDrillsParameter", "YDrillsParameter", "YMeetingsParameter", "YTrainingParameter", "YAvgPersonnelParameter", "ActiveParameter"}
            Dim lines = ReportsTests.Shown("Chief's Report", pick(3, 2024))
            ' March 2024 gives 1 call in the month and 2 in the year, and ActiveParameter is 3,
            ' one for each of the department's three members.
            Assert.Equal({"1", "2", "1", "1", "1", "2", "1", "1", "3", "3"}, names.Select(Function(n) Parameter(lines, n)))
            lines = ReportsTests.Shown("Chief's Report", pick(3, 2022))
            ' For March 2022 every count drops to 0 except ActiveParameter, which stays 3, so the
            ' active count does not follow the chosen dates.
            Assert.Equal({"0", "0", "0", "0", "0", "0", "0", "0", "0", "3"}, names.Select(Function(n) Parameter(lines, n)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub
End Class
