'Reports: each leaf of the Apparatus, Incidents, Inventory and SCBA branches (with the seven NFIRS
'entries joined to Incidents) shows the rows its query computes for the chosen period, on records made here.
'The Logs leaves, Incident List Filtered, the maintenance leaves and Pack Inventory are checked in ReportsTests.
Public Class ReportsIncidentsTests

    'ReportsTests' department plus: NERIS incidents (an alarm answered in a personal vehicle, a lift assist nobody
    'answered, three on New Year 2025), unit times, NFIRS incidents with aid and casualties, checklists,
    'equipment and member inventory, and SCBA packs, cylinders and masks with their maintenance.
    Private Shared Function Seed() As Integer
        Dim c = ReportsTests.Seed()
        ' The crew entry names member 103 in a personal vehicle. Apparatus Usage expects exactly
        ' one row for it, ApparatusName=Personal Vehicle with Nature=ALARM. Personal Vehicle Usage
        ' expects it as the Clark row.
        ReportsTests.AddIncident(c, "2024-09-09 20:00:00", "ALARM", "ALARMS_NONMED||FIRE_ALARM", {({"103", "Personal Vehicle", "Firefighter"})})
        ' With an empty crew this incident is the StaffCount=0 row that Incident No Response
        ' expects, beside the StaffCount=2 row of a crewed call. It is also the LIFT ASSIST row
        ' that Incident List looks for.
        ReportsTests.AddIncident(c, "2024-10-10 10:00:00", "LIFT ASSIST", "PUBSERV||CITIZEN_ASSIST", {})
        ' The three calls test the edges of one day: with the dates set to January 1st 2025, the
        ' Daily Incident Report must show the 08:00 and 23:30 calls (2 rows) and leave out the
        ' 00:30 call of January 2nd. Being in 2025, none of them reaches the 2024 reports.
        For Each dispatch In {({"2025-01-01 08:00:00", "WIRES DOWN"}), ({"2025-01-01 23:30:00", "MVA"}), ({"2025-01-02 00:30:00", "EMS CALL"})}
            ReportsTests.AddIncident(c, dispatch(0), dispatch(1), "PUBSERV||OTHER", {})
        Next
        ' MIN keeps the lookup to a single value where a nature repeats, as EMS CALL does once the
        ' New Year call exists; it takes the incident with the lowest ID. The unit rows that
        ' follow give the structure fire two units and the EMS call one, and Average Enroute Times
        ' must show one row for each.
        Dim neris = Function(nature As String) CInt(Db.Scalar("SELECT MIN(IncidentID) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0 AND Nature = @p1", c, nature))
        'The alarm's unit went enroute before its dispatch time, so it has no enroute time to count.
        Db.Exec("INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_IncidentID, unit_id_reported, time_dispatch, time_enroute_to_scene, time_turnout) VALUES " &
                "(@p0, @p1, 'E1', '2024-03-07 14:00:00', '2024-03-07 14:03:00', '00:01:30'), (@p0, @p1, 'T1', '2024-03-07 14:00:00', '2024-03-07 14:05:00', '00:02:00'), " &
                "(@p0, @p2, 'E1', '2024-06-01 09:00:00', '2024-06-01 09:02:00', NULL), (@p0, @p3, 'E1', '2024-09-09 20:00:00', '2024-09-09 19:59:00', NULL)", c, neris("STRUCTURE FIRE"), neris("EMS CALL"), neris("ALARM"))

        ' Times are four-digit HHMM strings, and Average Onscene Times expects 2401's 1000 and
        ' 1009 back unchanged. Incident 2309 falls in 2023, so every NFIRS leaf expects 2 rows for
        ' 2024. MutualAidType 3 and 4 are the values Mutual and Automatic Aid Totals must show for
        ' 2401 and 2402.
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, DispatchDateNFIRS, DispatchTimeNFIRS, OnSceneDateNFIRS, OnSceneTimeNFIRS, IncidentTypeNFIRS, PrimaryActionTaken, MutualAidType, ThierFDIDNumber) VALUES " &
                "(@p0, 2401, '2024-02-02', '1000', '2024-02-02', '1009', '111', '11', 3, '99001'), (@p0, 2402, '2024-08-15', '1300', '2024-08-15', '1306', '321', '32', 4, '99002'), " &
                "(@p0, 2309, '2023-02-02', '0800', '2023-02-02', '0810', '321', '32', 3, '99001')", c)
        ' Looks up the row ID of an NFIRS number. Each number appears once in this department, so
        ' the plain SELECT returns one value, converted with CInt for the casualty inserts.
        Dim nfirs = Function(n As Integer) CInt(Db.Scalar("SELECT IncidentID FROM Incidents WHERE Customers_CustomerID = @p0 AND IncidentNFIRS = @p1", c, n))
        ' FDID 99001 is listed again under a second customer. Mutual Aid Given by Department must
        ' still show 2401 exactly once, with Smithtown FD, so its join has to keep to the
        ' department's own list.
        Db.Exec("INSERT INTO MutualAidList (Customers_CustomerID, FDIDNumber, Department) VALUES (@p0, '99001', 'Smithtown FD'), (@p0, '99002', 'Jonesville FD'), (@p1, '99001', 'Elsewhere FD')", c, Db.NewCustomer())
        Db.Exec("INSERT INTO FireServiceCasualty (Customers_CustomerID, Incidents_IncidentID, IncidentNFIRS, CasualtyNumber, LastName, FirstName) VALUES (@p0, @p1, 2401, 1, 'Adams', 'Amy'), (@p0, @p2, 2402, 2, 'Baker', 'Bob')", c, nfirs(2401), nfirs(2402))
        ' Both civilian casualties belong to 2401, so the Civillian Casualty List shows 2 rows
        ' from one incident. The firefighter casualties above are spread over 2401 and 2402.
        Db.Exec("INSERT INTO CivillianFireCasualty (Customers_CustomerID, Incidents_IncidentID, IncidentNFIRS, CasualtyNumber, LastName, FirstName) VALUES (@p0, @p1, 2401, 1, 'Doe', 'Jane'), (@p0, @p1, 2401, 2, 'Roe', 'Rick')", c, nfirs(2401))

        'Checks (equipment and inventory) on the last evening of 2024 belong to 2024: the whole end day counts.
        Db.Exec("INSERT INTO EquipmentInspections (Customers_CustomerID, InspectionID, EquipmentType, EquipmentDescription, InspectionItem, `TimeStamp`, Comments, Checked) VALUES " &
                "(@p0, 1, 'Apparatus', 'Engine 1', 'Tires', '2024-04-04 08:00:00', '', 'YES'), (@p0, 1, 'Apparatus', 'Engine 1', 'Lights', '2024-04-04 08:00:00', '', 'NO'), " &
                "(@p0, 2, 'SCBA', 'P-1', 'Cylinder', '2024-05-05 08:00:00', 'low air', 'YES'), (@p0, 3, 'Apparatus', 'Engine 1', 'Pump', '2023-04-04 08:00:00', '', 'NO'), (@p0, 4, 'Apparatus', 'Tanker 1', 'Pump', '2024-12-31 18:00:00', '', 'NO')", c)

        Db.Exec("INSERT INTO EquipmentLocations (Customers_CustomerID, EquipmentLocation, FireStation) VALUES (@p0, 'Engine 1', 'Station 1'), (@p0, 'Tanker 1', 'Station 1')", c)
        ' The place lookup returns the location ID as an untyped scalar, which is passed straight
        ' back as a query parameter without conversion.
        Dim place = Function(name As String) Db.Scalar("SELECT EquipmentLocationsID FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = @p1", c, name)
        ' INV-1 to INV-3 sit on apparatus with no member; INV-4 to INV-6 are personal, two for
        ' member 101 and one for 102. Compartment List for Engine 1 gives Axe in C1 and Hose in
        ' C2. Inventory by Item for Hose finds INV-2 and INV-3, and Member Inventory for 101 gives
        ' Helmet and Boots.
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, InventoryNumber, InventoryItem, Compartment, PersonalInventory, EquipmentLocation_LocationID, MemberInformation_MemberID) VALUES " &
                "(@p0, 'INV-1', 'Axe', 'C1', 0, @p1, NULL), (@p0, 'INV-2', 'Hose', 'C2', 0, @p1, NULL), (@p0, 'INV-3', 'Hose', 'C1', 0, @p2, NULL), " &
                "(@p0, 'INV-4', 'Helmet', NULL, 1, NULL, @p3), (@p0, 'INV-5', 'Boots', NULL, 1, NULL, @p3), (@p0, 'INV-6', 'Coat', NULL, 1, NULL, @p4)",
                c, place("Engine 1"), place("Tanker 1"), ReportsTests.MemberId(c, "101"), ReportsTests.MemberId(c, "102"))
        Dim item = Function(number As String) Db.Scalar("SELECT EquipmentID FROM Inventory WHERE Customers_CustomerID = @p0 AND InventoryNumber = @p1", c, number)
        ' Of the five scans, the 2023 one drops out of 2024, leaving 4 for the completed
        ' checklist, Clark's evening scan on December 31st among them. The deficient checklist
        ' keeps 3: the two NO scans and INV-3's YES scan that carries 'cracked', but not INV-1's
        ' YES scan without a comment. The inspections follow the same pattern: 4 in 2024, and 3
        ' once the plain YES on Tires is left out.
        Db.Exec("INSERT INTO ScannedInventory (Customers_CustomerID, Inventory_EquipmentID, Inventory_InventoryNumber, UserName, Comments, Checked, Location, LastScanDate) VALUES " &
                "(@p0, @p1, 'INV-1', 'Adams', NULL, 'YES', 'Engine 1', '2024-03-03 08:00:00'), (@p0, @p2, 'INV-2', 'Adams', NULL, 'NO', 'Engine 1', '2024-03-03 08:00:00'), " &
                "(@p0, @p3, 'INV-3', 'Baker', 'cracked', 'YES', 'Tanker 1', '2024-03-03 08:00:00'), (@p0, @p1, 'INV-1', 'Adams', NULL, 'NO', 'Engine 1', '2023-03-03 08:00:00'), (@p0, @p3, 'INV-3', 'Clark', NULL, 'NO', 'Tanker 1', '2024-12-31 18:00:00')",
                c, item("INV-1"), item("INV-2"), item("INV-3"))

        ' The same rows are made for packs, cylinders and masks by building each table and column
        ' name from the kind, e.g. ScbaPackInventory, PackNumber, ScbaPackID and ScbaPackMaint for
        ' Pack.
        For Each kind In {"Pack", "Cylinder", "Mask"}
            ' k is the kind's first character, so the numbers become P-1/P-2, C-1/C-2 and M-1/M-2,
            ' which the inventory and maintenance leaves look for.
            Dim k = kind(0)
            Db.Exec("INSERT INTO Scba" & kind & "Inventory (Customers_CustomerID, " & kind & "Number) VALUES (@p0, @p1), (@p0, @p2)", c, k & "-1", k & "-2")
            Dim id = Function(number As String) Db.Scalar("SELECT Scba" & kind & "ID FROM Scba" & kind & "Inventory WHERE Customers_CustomerID = @p0 AND " & kind & "Number = @p1", c, number)
            ' Item -1 gets logs in February 2024, July 2024 and July 2023, and item -2 one in
            ' March 2024. The maintenance leaf picked for -1 must show just the two 2024 logs, so
            ' both the period and the chosen item narrow it.
            Db.Exec("INSERT INTO Scba" & kind & "Maint (Customers_CustomerID, Scba" & kind & "Inventory_Scba" & kind & "ID, LogDate, MaintItem) VALUES " &
                    "(@p0, @p1, '2024-02-02', 'Flow test'), (@p0, @p1, '2024-07-07', 'Repair'), (@p0, @p1, '2023-07-07', 'Old repair'), (@p0, @p2, '2024-03-03', 'Other unit')", c, id(k & "-1"), id(k & "-2"))
        Next
        Return c
    End Function

    'Each leaf (Branch/Leaf; a choice as ComboName=start of its item) shows the rows of its query in 2024 (2025 for the
    'daily report, whose one date is January 1st); each "Column=Value|Column=Value" in cells picks out exactly one row.
    'Where the leaf has dates, an empty period (2022) gives an empty report, once for each query.
    <Theory>
    <InlineData("Apparatus/Apparatus Usage", Nothing, 3, True, "ApparatusName=E1|Nature=STRUCTURE FIRE;ApparatusName=POV|Nature=EMS CALL;ApparatusName=Personal Vehicle|Nature=ALARM")>
    <InlineData("Apparatus/Completed Equipment Checklist", Nothing, 4, True, "EquipmentDescription=Tanker 1;InspectionItem=Tires;InspectionItem=Lights|Checked=NO;InspectionItem=Cylinder")>
    <InlineData("Apparatus/Deficient Equipment Checklist", Nothing, 3, True, "EquipmentDescription=Tanker 1;InspectionItem=Lights;InspectionItem=Cylinder|Comments=low air")>
    <InlineData("SCBA/Completed Equipment Checklist", Nothing, 4, False, "InspectionItem=Cylinder|EquipmentType=SCBA")>
    <InlineData("SCBA/Deficient Equipment Checklist", Nothing, 3, False, "InspectionItem=Cylinder|EquipmentType=SCBA")>
    <InlineData("Incidents/Daily Incident Report", Nothing, 2, True, "Nature=WIRES DOWN|sn_street_name=Main;Nature=MVA")>
    <InlineData("Incidents/Incident List", Nothing, 4, True, "Nature=STRUCTURE FIRE;Nature=LIFT ASSIST")>
    <InlineData("Incidents/Incident No Response", Nothing, 4, True, "StaffCount=2;StaffCount=0")>
    <InlineData("Incidents/Incident Summary by Dispatch Information", Nothing, 4, False, "Nature=ALARM;Nature=EMS CALL")>
    <InlineData("Incidents/Average Enroute Times", Nothing, 2, True, "Nature=STRUCTURE FIRE|TurnoutTimeSpan=00:01:30;Nature=EMS CALL")>
    <InlineData("Incidents/Call Volume Totals by Weekday", Nothing, 4, False, "Nature=LIFT ASSIST")>
    <InlineData("Incidents/Call Volume Totals by Month", Nothing, 4, False, "Nature=LIFT ASSIST")>
    <InlineData("Incidents/Personal Vehicle Usage", Nothing, 2, True, "LastName=Adams|ApparatusName=POV;LastName=Clark|ApparatusName=Personal Vehicle")>
    <InlineData("Incidents/Supplemental Location Totals", Nothing, 4, False, "Nature=ALARM")>
    <InlineData("Incidents/Incident Summary by NFIRS Type", Nothing, 2, True, "IncidentNFIRS=2401|IncidentTypeNFIRS=111;IncidentNFIRS=2402|IncidentTypeNFIRS=321")>
    <InlineData("Incidents/Incident Summary by NFIRS Action Taken", Nothing, 2, False, "IncidentNFIRS=2401|PrimaryActionTaken=11;IncidentNFIRS=2402|PrimaryActionTaken=32")>
    <InlineData("Incidents/Average Onscene Times", Nothing, 2, False, "IncidentNFIRS=2401|DispatchTimeNFIRS=1000|OnSceneTimeNFIRS=1009")>
    <InlineData("Incidents/Firefighter Casualty List", Nothing, 2, False, "CasualtyNumber=1|LastName=Adams;CasualtyNumber=2|LastName=Baker")>
    <InlineData("Incidents/Civillian Casualty List", Nothing, 2, False, "CasualtyNumber=1|LastName=Doe;CasualtyNumber=2|LastName=Roe")>
    <InlineData("Incidents/Mutual Aid Given by Department", Nothing, 2, True, "IncidentNFIRS=2401|Department=Smithtown FD;IncidentNFIRS=2402|Department=Jonesville FD")>
    <InlineData("Incidents/Mutual and Automatic Aid Totals", Nothing, 2, False, "IncidentNFIRS=2401|MutualAidType=3;IncidentNFIRS=2402|MutualAidType=4")>
    <InlineData("Inventory/Member Inventory", "MemberComboBox=101 ", 2, False, "InventoryItem=Helmet;InventoryItem=Boots")>
    <InlineData("Inventory/Completed Inventory Checklist", Nothing, 4, True, "UserName=Clark;Inventory_InventoryNumber=INV-2|Checked=NO")>
    <InlineData("Inventory/Deficient Inventory Checklist", Nothing, 3, True, "UserName=Clark;InventoryNumber=INV-2|InventoryItem=Hose;InventoryNumber=INV-3|Comments=cracked")>
    <InlineData("Inventory/Compartment List", "EquipmentLocationComboBox=Engine 1", 2, False, "InventoryItem=Axe|Compartment=C1;InventoryItem=Hose|Compartment=C2")>
    <InlineData("Inventory/Inventory by Location", "EquipmentLocationComboBox=Tanker 1", 1, False, "InventoryNumber=INV-3|EquipmentLocation=Tanker 1")>
    <InlineData("Inventory/Inventory by Item", "InventoryItemComboBox=Hose", 2, False, "InventoryNumber=INV-2|EquipmentLocation=Engine 1;InventoryNumber=INV-3|EquipmentLocation=Tanker 1")>
    <InlineData("Inventory/Complete Equipment Inventory", Nothing, 3, False, "InventoryItem=Axe|EquipmentLocation=Engine 1")>
    <InlineData("Inventory/Complete Member Inventory", Nothing, 3, False, "LastName=Adams|InventoryItem=Boots;LastName=Baker|InventoryItem=Coat")>
    <InlineData("SCBA/Cylinder Inventory", Nothing, 2, False, "CylinderNumber=C-1;CylinderNumber=C-2")>
    <InlineData("SCBA/Mask Inventory", Nothing, 2, False, "MaskNumber=M-1;MaskNumber=M-2")>
    <InlineData("SCBA/Pack Maintenance", "IdNumberComboBox=P-1", 2, True, "PackNumber=P-1|MaintItem=Flow test;PackNumber=P-1|MaintItem=Repair")>
    <InlineData("SCBA/Cylinder Maintenance", "IdNumberComboBox=C-1", 2, True, "CylinderNumber=C-1|MaintItem=Flow test;CylinderNumber=C-1|MaintItem=Repair")>
    <InlineData("SCBA/Mask Maintenance", "IdNumberComboBox=M-1", 2, True, "MaskNumber=M-1|MaintItem=Flow test;MaskNumber=M-1|MaintItem=Repair")>
    Public Sub LeafShowsTheRowsOfItsQueryForThePeriod(path As String, pick As String, rows As Integer, emptyToo As Boolean, cells As String)
        ' The returned customer ID is not kept; the checks below read only what the report shows.
        Seed()
        Dim year = If(path.EndsWith("Daily Incident Report"), 2025, 2024)
        ' Whatever the watcher gathers in Seen must stay empty. It is checked once after the
        ' period's report and once after the 2022 one, so a case can fail on that even when its
        ' rows match.
        Using watcher As New DialogWatcher()
            Dim lines = Show(path, year, pick)
            Assert.Empty(watcher.Seen)
            Dim shown = ReportsTests.DataRows(lines)
            ' The count is exact, so a leaf that adds an unexpected row fails here even when every
            ' wanted row is present.
            Assert.Equal(rows, shown.Length)
            For Each wanted In cells.Split(";"c)
                ' Each wanted entry splits first on '|' into pairs and then on '=' into column and
                ' value. For example, 'IncidentNFIRS=2401|IncidentTypeNFIRS=111' becomes two
                ' pairs, so no value in cells may hold ';', '|' or '='.
                Dim pairs = wanted.Split("|"c).Select(Function(p) p.Split("="c))
                ' A wanted entry must match exactly one row on every pair: zero means the row is
                ' missing, and two means the entry is not specific enough or the row repeats. The
                ' failure message joins the whole report so the shown rows can be read.
                Assert.True(shown.Count(Function(r) pairs.All(Function(p) ReportsTests.Cell(lines, r, p(0)) = p(1))) = 1, wanted & " in " & String.Join(vbLf, lines))
            Next
            ' Only leaves marked emptyToo are rerun for 2022, with the same pick, and must have no
            ' data rows.
            If emptyToo Then Assert.Empty(ReportsTests.DataRows(Show(path, 2022, pick)))
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'The leaf under its branch (some leaf texts repeat across branches) for the dates of the year, with the viewer's
    'choice combo, if any, set to the item that starts with the picked text ("ComboName=text").
    Private Shared Function Show(path As String, year As Integer, pick As String) As String()
        Return ReportsTests.Shown(path,
            Sub(f)
                ' Dates are set first, then the choice, both on the form f handed to this action
                ' by ReportsTests.Shown.
                ReportsTests.SetDates(f, year)
                If pick IsNot Nothing Then
                    ' 'MemberComboBox=101 ' splits into the control name and the prefix '101 '.
                    ' The trailing space keeps the prefix from matching an item whose number only
                    ' begins with 101.
                    Dim choice = pick.Split("="c)
                    ' Find searches nested controls too. If no control has the name, indexing the
                    ' empty result throws, and First below throws when no item starts with the
                    ' prefix, so a mistyped pick fails the case instead of leaving the combo as it
                    ' was.
                    Dim combo = CType(f.Controls.Find(choice(0), True)(0), ComboBox)
                    ' SelectedItem is set to the item object found rather than to its text, which
                    ' in WinForms raises the combo's selection-change events.
                    combo.SelectedItem = combo.Items.Cast(Of Object).First(Function(i) i.ToString().StartsWith(choice(1)))
                End If
            End Sub)
    End Function
End Class
