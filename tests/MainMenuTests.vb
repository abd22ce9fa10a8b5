Imports System.Reflection

'Main menu: the dashboard that Load fills, and the idle log-out.
Public Class MainMenuTests

    <Fact>
    Public Sub DashboardCountsTheSelectedYearsIncidentsAndMutualAid()
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' The current year is used so that the rows dated this year fall in the period the
        ' dashboard counts and last year's rows fall outside it.
        Dim year = Now.Year
        ' Two NERIS rows are dated 5 March of this year (one FIRE, one MEDICAL) and one is dated
        ' last year. The assertions expect last year's outside fire and its department to be left
        ' out of both the chart and the grid.
        Db.Exec("INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, DispatchDate, incident_final_type, incident_aid_direction, incident_aid_department_name) VALUES " &
                "(@p0, @p1, '|FIRE||STRUCTURE_FIRE', 'GIVEN', 'NORTH RIVER VOLUNTEER FIRE,EAST HILL FIRE DEPT'), " &
                "(@p0, @p1, '|MEDICAL||INJURY', 'RECEIVED', 'EAST HILL FIRE DEPT'), " &
                "(@p0, @p2, '|FIRE||OUTSIDE_FIRE', 'GIVEN', 'LAST YEAR FIRE DEPT')", customer, New DateTime(year, 3, 5), New DateTime(year - 1, 3, 5))
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, DispatchDateNFIRS, IncidentTypeNFIRS) VALUES (@p0, @p1, '111')", customer, New DateTime(year, 3, 9))
        Using watcher As New DialogWatcher()
            Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
            menu.Show()
            ' Fire is expected to be 2 because this year's NERIS structure fire and the NFIRS row
            ' of type 111 both count. EMS is expected to be 1, from the medical row.
            Dim byType = menu.IncidenTotalsPieChart.Series(0).Points.ToDictionary(Function(p) p.AxisLabel, Function(p) p.YValues(0))
            Assert.Equal(2.0, byType("Fire"))
            Assert.Equal(1.0, byType("EMS"))
            ' Points(2) is March, the third month. The two NERIS rows of 5 March and the NFIRS row
            ' of 9 March give 3.
            Assert.Equal(3.0, menu.IncidentCountByMonthChart.Series(0).Points(2).YValues(0))
            Dim grid = menu.MutualAidDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "=" & r.Cells(1).Value).ToList()
            ' Each given department is expected once, so the comma-separated list is split, and
            ' the names are shown shortened. A blank row follows, then the total for aid received.
            Assert.Equal({"NORTH RIVER=1", "EAST HILL FIRE=1", "=", "MUTUAL AID RECEIVED=1"}, grid)
            menu.Close()
        End Using
    End Sub

    <Fact>
    Public Sub IdleForAutologoutTimeClosesTheMainMenuThroughAutoLogout()
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        Using watcher As New DialogWatcher()
            ' A TimeRemaining of 1 makes the log-out countdown end almost at once instead of
            ' waiting.
            watcher.OnShown("frmAutoLogout") = Sub(f) CType(f, Data_Demon.frmAutoLogout).TimeRemaining = 1
            Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
            menu.Show()
            Assert.Equal("20", menu.AutologoutTime)
            DialogWatcher.PumpUntil(Function() False, 1) 'lets the windows map, which moves the pointer over them
            ' ftLastActivity is private, so it is set by reflection. Backdating it 21 minutes puts
            ' the menu one minute past the 20 asserted above.
            GetType(Data_Demon.frmMainMenu).GetField("ftLastActivity", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(menu, DateTime.Now.AddMinutes(-21))
            ' This shortens the inactivity check so that its next tick comes well within the
            ' pump's wait.
            menu.tmrInactive.Interval = 100
            Assert.True(DialogWatcher.PumpUntil(Function() Not menu.Visible), String.Join(" / ", watcher.Seen))
            Assert.Contains("frmAutoLogout", watcher.Seen)
            Assert.True(menu.AutoShutdown)
        End Using
    End Sub
End Class
