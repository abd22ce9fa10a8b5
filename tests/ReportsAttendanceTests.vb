'Reports › Attendance: each leaf is opened from frmReportSelectorTree (ReportsTests.Report) on the
'department of ReportsTests.Seed plus the events below, and shows the rows its query gives for 2024 and its event
'type, and none for 2022, a year with no events. Leaves that ReportsTests checks (attendees of a drill or meeting,
'drill completion, incidents by member, incident percentage, member points) are not repeated here.
Public Class ReportsAttendanceTests

    'A second training, a miscellaneous, a fire prevention, a stand-by and a fundraiser event, each with several
    'attendees, and three 2024 truck check items (one 2023).
    Private Shared Function Seed() As Integer
        Dim c = ReportsTests.Seed()
        ReportsTests.AddEvent(c, "Training", "2024-09-12", "Hazmat refresher", 1, False, {"102", "103"}, 2)
        ReportsTests.AddEvent(c, "Miscellaneous", "2024-02-01", "Parade", 1, False, {"101", "103"}, 2)
        ReportsTests.AddEvent(c, "Fire Prevention", "2024-10-08", "School visit", 1, False, {"102", "103"}, 3)
        ReportsTests.AddEvent(c, "Stand-By", "2024-07-04", "Fireworks", 1, False, {"101", "102", "103"}, 4)
        ReportsTests.AddEvent(c, "Fundraiser", "2024-08-17", "Chicken BBQ", 1, False, {"101", "102"}, 3)
        Db.Exec("UPDATE Attendance SET FundraiserCredit = 1 WHERE Customers_CustomerID = @p0 AND Description = @p1", c, "Chicken BBQ")
        Db.Exec("INSERT INTO EquipmentInspections (Customers_CustomerID, InspectionID, EquipmentType, EquipmentDescription, InspectionItem, UserName, `TimeStamp`, Checked) VALUES " &
                "(@p0, 1, @p1, 'Engine 1', 'Lights', 'Adams', '2024-03-01 08:00:00', 'True'), (@p0, 1, @p1, 'Engine 1', 'Tires', 'Adams', '2024-03-01 08:00:00', 'True'), " &
                "(@p0, 2, @p1, 'Tanker 1', 'Pump', 'Baker', '2024-06-01 08:00:00', 'True'), (@p0, 3, @p1, 'Engine 1', 'Old check', 'Clark', '2023-05-05 08:00:00', 'True')", c, "Apparatus")
        Return c
    End Function

    'The report's rows as the given columns joined by "/", sorted, joined by ";".
    Private Shared Function Shown(leaf As String, year As Integer, member As String, columns As String) As String
        Dim lines = ReportsTests.Report(leaf, year, member)
        Return String.Join(";", ReportsTests.DataRows(lines).Select(Function(r) String.Join("/", columns.Split(","c).Select(Function(col) ReportsTests.Cell(lines, r, col)))).OrderBy(Function(s) s, StringComparer.Ordinal))
    End Function

    <Theory>
    <InlineData("List of drills attended by a member", "102", "Description,IDNumber", "Pump ops/102")>
    <InlineData("List of training by a member", "103", "Description,IDNumber", "Hazmat refresher/103")>
    <InlineData("List of meetings attended by a member", "102", "Description,IDNumber", "March meeting/102")>
    <InlineData("List of miscellaneous events attended by a member", "103", "Description,IDNumber", "Parade/103")>
    <InlineData("List of fire prevention events attended by a member", "103", "Description,IDNumber", "School visit/103")>
    <InlineData("List of stand-by attended by a member", "101", "Description,IDNumber", "Fireworks/101")>
    <InlineData("Member Drill & Training Details", "102", "Description,CreditHours", "Hazmat refresher/2.00;Pump ops/2.00")>
    <InlineData("List of members that attended training", Nothing, "Description,IDNumber", "Firefighter I/101;Hazmat refresher/102;Hazmat refresher/103")>
    <InlineData("List of members that attended miscellaneous events", Nothing, "Description,IDNumber", "Parade/101;Parade/103")>
    <InlineData("List of members that attended fire prevention events", Nothing, "Description,IDNumber", "School visit/102;School visit/103")>
    <InlineData("List of members that attended a stand-by", Nothing, "Description,IDNumber", "Fireworks/101;Fireworks/102;Fireworks/103")>
    <InlineData("Drills (month view)", Nothing, "Description,IDNumber", "Ladders/101;Pump ops/101;Pump ops/102")>
    <InlineData("Top Drill Attendance", Nothing, "Description,IDNumber", "Ladders/101;Pump ops/101;Pump ops/102")>
    <InlineData("Training (month view)", Nothing, "Description,IDNumber", "Firefighter I/101;Hazmat refresher/102;Hazmat refresher/103")>
    <InlineData("Meetings (month view)", Nothing, "Description,IDNumber", "March meeting/102;March meeting/103")>
    <InlineData("Miscellaneous (month view)", Nothing, "Description,IDNumber", "Parade/101;Parade/103")>
    <InlineData("Stand-by (month view)", Nothing, "Description,IDNumber", "Fireworks/101;Fireworks/102;Fireworks/103")>
    <InlineData("Fundraiser Attendance (month view)", Nothing, "Description,IDNumber", "Chicken BBQ/101;Chicken BBQ/102")>
    <InlineData("Drill & Training Attendance (month view)", Nothing, "Description,IDNumber", "Firefighter I/101;Hazmat refresher/102;Hazmat refresher/103;Ladders/101;Pump ops/101;Pump ops/102")>
    <InlineData("Drill & Training Hours (month view)", Nothing, "Description,CreditHours", "Firefighter I/3.00;Hazmat refresher/2.00;Hazmat refresher/2.00;Ladders/2.00;Pump ops/2.00;Pump ops/2.00")>
    <InlineData("List of members that attended incidents", Nothing, "Nature,IDNumber", "EMS CALL/101;STRUCTURE FIRE/101;STRUCTURE FIRE/102")>
    <InlineData("Incidents (month view)", Nothing, "Nature,IDNumber", "EMS CALL/101;STRUCTURE FIRE/101;STRUCTURE FIRE/102")>
    <InlineData("Top Responders", Nothing, "Nature,IDNumber", "EMS CALL/101;STRUCTURE FIRE/101;STRUCTURE FIRE/102")>
    <InlineData("Truck Checks (Month View)", Nothing, "EquipmentDescription,InspectionItem", "Engine 1/Lights;Engine 1/Tires;Tanker 1/Pump")>
    Public Sub LeafShowsTheRowsOfItsEventTypeInTheDates(leaf As String, member As String, columns As String, expected As String)
        Seed()
        Using watcher As New DialogWatcher()
            Assert.Equal(expected, Shown(leaf, 2024, member, columns))
            Assert.Equal("", Shown(leaf, 2022, member, columns))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'Member Hours and the audit rebuild MemberPointsReport: each member's credit hours add up over the events of the
    'dates (incidents carry none); the detailed report lists one member's events by activity. In a year with no
    'events each member keeps only the empty row the rebuild gives every listed member.
    <Fact>
    Public Sub MemberHoursAuditAndDetailedAttendanceListEachMembersEvents()
        Seed()
        Using watcher As New DialogWatcher()
            For Each leaf In {"Member Hours", "Detailed Attendance Audit"}
                Assert.Equal("101=16;102=15;103=12", Hours(ReportsTests.Report(leaf)))
                Assert.Equal("101=0;102=0;103=0", Hours(ReportsTests.Report(leaf, 2022)))
            Next
            Assert.Equal("Drills/;Fire Prevention/School visit;Miscellaneous/Parade;Monthly Meeting/March meeting;Stand-By/Fireworks;Training/Hazmat refresher",
                         Shown("Detailed Member Attendance Report", 2024, "103", "Activity,Description"))
            Assert.Equal("Drills/", Shown("Detailed Member Attendance Report", 2022, "103", "Activity,Description"))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    Private Shared Function Hours(lines As String()) As String
        Return String.Join(";", ReportsTests.DataRows(lines).GroupBy(Function(r) ReportsTests.Cell(lines, r, "IDNumber")).OrderBy(Function(g) g.Key).Select(Function(g) g.Key & "=" & g.Sum(Function(r) Val(ReportsTests.Cell(lines, r, "Hours"))).ToString()))
    End Function
End Class
