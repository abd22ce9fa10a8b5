' Counts incidents in each calendar month of SelectedYear for GlobalCustomerID, and charts
' incident totals per year. GetMonthlyIncidentTotalsNFIRS overwrites the twelve form-level month
' counters (JanCount through DecCount) with counts from the Incidents table.
' GetMonthlyIncidentTotalsNERIS then adds counts from NERIS_core_mod_incident onto the same
' counters, so the NFIRS method must run first on each refresh or the sums mix old values with new
' ones. Both methods run twelve parameterized COUNT(*) queries over one open connection, and both
' show any failure in a message box instead of throwing it. LoadChartsYearlyTotal reads Year0Count
' through Year9Count after calling the two yearly methods, then rebuilds the first series of
' IncidentCountByYearChart from those counters.
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each month counter is set by plain assignment, which wipes whatever an earlier refresh or
    ''' the NERIS pass left there. This method is the first half of the monthly total and must be
    ''' called before GetMonthlyIncidentTotalsNERIS.
    ''' </summary>
    Public Sub GetMonthlyIncidentTotalsNFIRS()

        ' Declared outside the Try so that the Finally block can still dispose it when Open or a
        ' query throws.
        Dim NFIRSMySqlConn As MySqlConnection = Nothing
        Try
            'Get incidents count for current year by month
            Dim StartDate As String = String.Empty
            Dim EndDate As String = String.Empty
            'Get incidents count for current year by month
            NFIRSMySqlConn = New MySqlConnection(MySqlDatabaseConnectionString)
            NFIRSMySqlConn.Open()
            'Calculate month starting count
            StartDate = SelectedYear & "-01-01 00:00:00"
            EndDate = SelectedYear & "-01-31 23:59:59"
            ' The same SQL text is repeated for every month and only the two date parameters
            ' change. A change to the table or filter must therefore be made in all twelve blocks,
            ' and again in the NERIS method.
            Dim SQLQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim NFIRSMySqlCommand As MySqlCommand = New MySqlCommand(SQLQuery, NFIRSMySqlConn)
            ' The customer ID and date strings are bound as parameters rather than joined into the
            ' SQL text. AddWithValue infers each parameter type from its .NET value, which is a
            ' String for both dates.
            NFIRSMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            NFIRSMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            NFIRSMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            ' COUNT(*) always returns exactly one row, so ExecuteScalar yields a number even when
            ' no incident matches, and the counter becomes 0 rather than Nothing. CInt narrows
            ' that number and throws OverflowException into the Catch if it ever exceeds
            ' Int32.MaxValue.
            JanCount = CInt(NFIRSMySqlCommand.ExecuteScalar())
            ' The command is released before the next month's command is created on the same open
            ' connection.
            NFIRSMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-02-01 00:00:00"
            EndDate = SelectedYear & "-02-29 23:59:59"
            Dim FebQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim FebMySqlCommand As MySqlCommand = New MySqlCommand(FebQuery, NFIRSMySqlConn)
            FebMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            FebMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            FebMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            ' Same pattern as January: assignment replaces the old February value with this
            ' table's count for the window above.
            FebCount = CInt(FebMySqlCommand.ExecuteScalar())
            FebMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-03-01 00:00:00"
            EndDate = SelectedYear & "-03-31 23:59:59"
            Dim MarQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim MarMySqlCommand = New MySqlCommand(MarQuery, NFIRSMySqlConn)
            MarMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MarMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            MarMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            MarCount = CInt(MarMySqlCommand.ExecuteScalar())
            MarMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-04-01 00:00:00"
            EndDate = SelectedYear & "-04-30 23:59:59"
            Dim AprQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim AprMySqlCommand = New MySqlCommand(AprQuery, NFIRSMySqlConn)
            AprMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            AprMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            AprMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            AprCount = CInt(AprMySqlCommand.ExecuteScalar())
            AprMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-05-01 00:00:00"
            EndDate = SelectedYear & "-05-31 23:59:59"
            Dim MayQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim MayMySqlCommand = New MySqlCommand(MayQuery, NFIRSMySqlConn)
            MayMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MayMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            MayMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            MayCount = CInt(MayMySqlCommand.ExecuteScalar())
            MayMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-06-01 00:00:00"
            EndDate = SelectedYear & "-06-30 23:59:59"
            Dim JunQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim JunMySqlCommand = New MySqlCommand(JunQuery, NFIRSMySqlConn)
            JunMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            JunMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            JunMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            JunCount = CInt(JunMySqlCommand.ExecuteScalar())
            JunMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-07-01"
            EndDate = SelectedYear & "-07-31 23:59:59"
            Dim JulQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim JulMySqlCommand = New MySqlCommand(JulQuery, NFIRSMySqlConn)
            JulMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            JulMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            JulMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            JulCount = CInt(JulMySqlCommand.ExecuteScalar())
            JulMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-08-01 00:00:00"
            EndDate = SelectedYear & "-08-31 23:59:59"
            Dim AugQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim AugMySqlCommand = New MySqlCommand(AugQuery, NFIRSMySqlConn)
            AugMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            AugMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            AugMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            AugCount = CInt(AugMySqlCommand.ExecuteScalar())
            AugMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-09-01 00:00:00"
            EndDate = SelectedYear & "-09-30 23:59:59"
            Dim SepQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim SepMySqlCommand = New MySqlCommand(SepQuery, NFIRSMySqlConn)
            SepMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            SepMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            SepMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            SepCount = CInt(SepMySqlCommand.ExecuteScalar())
            SepMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-10-01 00:00:00"
            EndDate = SelectedYear & "-10-31 23:59:59"
            Dim OctQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim OctMySqlCommand = New MySqlCommand(OctQuery, NFIRSMySqlConn)
            OctMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            OctMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            OctMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            OctCount = CInt(OctMySqlCommand.ExecuteScalar())
            OctMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-11-01 00:00:00"
            EndDate = SelectedYear & "-11-30 23:59:59"
            Dim NovQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim NovMySqlCommand = New MySqlCommand(NovQuery, NFIRSMySqlConn)
            NovMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            NovMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            NovMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            NovCount = CInt(NovMySqlCommand.ExecuteScalar())
            NovMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-12-01 00:00:00"
            EndDate = SelectedYear & "-12-31 23:59:59"
            Dim DecQuery As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            Dim DecMySqlCommand = New MySqlCommand(DecQuery, NFIRSMySqlConn)
            DecMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DecMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DecMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DecCount = CInt(DecMySqlCommand.ExecuteScalar())
            DecMySqlCommand.Dispose()
            ' These two lines end the success path. The Finally below disposes the connection
            ' again, which covers the paths where an exception skipped them.
            NFIRSMySqlConn.Close()
            NFIRSMySqlConn.Dispose()
        Catch ex As Exception
            ' Any failure lands here, including a failed Open, a query error or an overflow in
            ' CInt. Counters assigned before the failing month keep their new values, while later
            ' ones keep their previous values. The twelve totals can then come partly from this
            ' run and partly from an earlier one.
            MessageBox.Show(ex.Message, "Error loading monthly incident count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on both success and failure. The Nothing check covers an exception thrown by
            ' the MySqlConnection constructor before the variable was assigned.
            If NFIRSMySqlConn IsNot Nothing Then NFIRSMySqlConn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Adds NERIS incident counts onto the twelve month counters with +=, so it relies on
    ''' GetMonthlyIncidentTotalsNFIRS having just reset them. Calling it twice in a row counts the
    ''' NERIS incidents twice. For example, if the NFIRS pass sets MarCount to 12 and 5 NERIS rows
    ''' match March, MarCount ends at 17.
    ''' </summary>
    Public Sub GetMonthlyIncidentTotalsNERIS()

        Dim NERISMySqlConn As MySqlConnection = Nothing
        Try
            'Get incidents count for current year by month
            Dim StartDate As String = String.Empty
            Dim EndDate As String = String.Empty
            'Get incidents count for current year by month
            NERISMySqlConn = New MySqlConnection(MySqlDatabaseConnectionString)
            NERISMySqlConn.Open()
            'Calculate month starting count
            StartDate = SelectedYear & "-01-01 00:00:00"
            EndDate = SelectedYear & "-01-31 23:59:59"
            ' Uses the same month windows as the NFIRS pass, but counts rows of
            ' NERIS_core_mod_incident and filters on that table's DispatchDate column instead of
            ' DispatchDateNFIRS.
            Dim SQLQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim NERISMySqlCommand As MySqlCommand = New MySqlCommand(SQLQuery, NERISMySqlConn)
            NERISMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            NERISMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            NERISMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            ' Accumulating instead of assigning is what turns JanCount into the combined total of
            ' both tables.
            JanCount += CInt(NERISMySqlCommand.ExecuteScalar())
            NERISMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-02-01 00:00:00"
            EndDate = SelectedYear & "-02-29 23:59:59"
            Dim FebQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim FebMySqlCommand As MySqlCommand = New MySqlCommand(FebQuery, NERISMySqlConn)
            FebMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            FebMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            FebMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            FebCount += CInt(FebMySqlCommand.ExecuteScalar())
            FebMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-03-01 00:00:00"
            EndDate = SelectedYear & "-03-31 23:59:59"
            Dim MarQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim MarMySqlCommand = New MySqlCommand(MarQuery, NERISMySqlConn)
            MarMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MarMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            MarMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            MarCount += CInt(MarMySqlCommand.ExecuteScalar())
            MarMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-04-01 00:00:00"
            EndDate = SelectedYear & "-04-30 23:59:59"
            Dim AprQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim AprMySqlCommand = New MySqlCommand(AprQuery, NERISMySqlConn)
            AprMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            AprMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            AprMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            AprCount += CInt(AprMySqlCommand.ExecuteScalar())
            AprMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-05-01 00:00:00"
            EndDate = SelectedYear & "-05-31 23:59:59"
            Dim MayQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim MayMySqlCommand = New MySqlCommand(MayQuery, NERISMySqlConn)
            MayMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MayMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            MayMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            MayCount += CInt(MayMySqlCommand.ExecuteScalar())
            MayMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-06-01 00:00:00"
            EndDate = SelectedYear & "-06-30 23:59:59"
            Dim JunQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim JunMySqlCommand = New MySqlCommand(JunQuery, NERISMySqlConn)
            JunMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            JunMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            JunMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            JunCount += CInt(JunMySqlCommand.ExecuteScalar())
            JunMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-07-01 00:00:00"
            EndDate = SelectedYear & "-07-31 23:59:59"
            Dim JulQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim JulMySqlCommand = New MySqlCommand(JulQuery, NERISMySqlConn)
            JulMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            JulMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            JulMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            JulCount += CInt(JulMySqlCommand.ExecuteScalar())
            JulMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-08-01 00:00:00"
            EndDate = SelectedYear & "-08-31 23:59:59"
            Dim AugQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim AugMySqlCommand = New MySqlCommand(AugQuery, NERISMySqlConn)
            AugMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            AugMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            AugMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            AugCount += CInt(AugMySqlCommand.ExecuteScalar())
            AugMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-09-01 00:00:00"
            EndDate = SelectedYear & "-09-30 23:59:59"
            Dim SepQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim SepMySqlCommand = New MySqlCommand(SepQuery, NERISMySqlConn)
            SepMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            SepMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            SepMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            SepCount += CInt(SepMySqlCommand.ExecuteScalar())
            SepMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-10-01 00:00:00"
            EndDate = SelectedYear & "-10-31 23:59:59"
            Dim OctQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim OctMySqlCommand = New MySqlCommand(OctQuery, NERISMySqlConn)
            OctMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            OctMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            OctMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            OctCount += CInt(OctMySqlCommand.ExecuteScalar())
            OctMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-11-01 00:00:00"
            EndDate = SelectedYear & "-11-30 23:59:59"
            Dim NovQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim NovMySqlCommand = New MySqlCommand(NovQuery, NERISMySqlConn)
            NovMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            NovMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            NovMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            NovCount += CInt(NovMySqlCommand.ExecuteScalar())
            NovMySqlCommand.Dispose()
            'Calculate month starting count
            StartDate = SelectedYear & "-12-01 00:00:00"
            EndDate = SelectedYear & "-12-31 23:59:59"
            Dim DecQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim DecMySqlCommand = New MySqlCommand(DecQuery, NERISMySqlConn)
            DecMySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DecMySqlCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DecMySqlCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DecCount += CInt(DecMySqlCommand.ExecuteScalar())
            DecMySqlCommand.Dispose()
            ' Close and Dispose mirror the NFIRS method, and the Finally disposes the connection
            ' on the paths that skip them.
            NERISMySqlConn.Close()
            NERISMySqlConn.Dispose()
        Catch ex As Exception
            ' If a query fails partway through, months before it already hold NFIRS plus NERIS
            ' counts. Months after it hold only their NFIRS counts, because their += was never
            ' reached.
            MessageBox.Show(ex.Message, "Error loading monthly incident count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Guards the case where the constructor threw and the variable is still Nothing.
            If NERISMySqlConn IsNot Nothing Then NERISMySqlConn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the yearly chart points from scratch for the current year and the nine years before
    ''' it, showing a wait cursor while the data loads.
    ''' </summary>
    Public Sub LoadChartsYearlyTotal()

        Try

            'Set main menu cursor to busy
            Cursor = Cursors.WaitCursor

            'Get totals for current and past years
            GetYearlyIncidentTotalsNFIRS()
            ' Year0Count through Year9Count are read only after both calls return, so any new work
            ' that changes those counters belongs before this point.
            GetYearlyIncidentTotalsNERIS()

            'Set chart to display and get totals
            Dim CY0 As String = CurrentYear
            ' CurrentYear - 1 is computed as a number and then converted to a String for use as an
            ' axis label. With a CurrentYear of N, CY1 holds the text of N-1 and CY9 holds the
            ' text of N-9.
            Dim CY1 As String = CurrentYear - 1
            Dim CY2 As String = CurrentYear - 2
            Dim CY3 As String = CurrentYear - 3
            Dim CY4 As String = CurrentYear - 4
            Dim CY5 As String = CurrentYear - 5
            Dim CY6 As String = CurrentYear - 6
            Dim CY7 As String = CurrentYear - 7
            Dim CY8 As String = CurrentYear - 8
            Dim CY9 As String = CurrentYear - 9

            ' A width of 0 hides the X axis line, and turning off the major grid removes the
            ' vertical grid lines, leaving only the year labels along the bottom.
            IncidentCountByYearChart.ChartAreas(0).AxisX.LineWidth = 0
            IncidentCountByYearChart.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            ' An interval of 1 puts a label on every category, so no year label is skipped when
            ' several points are shown.
            IncidentCountByYearChart.ChartAreas(0).AxisX.Interval = 1
            ' Clearing first stops repeated calls from appending a second set of points after the
            ' old ones.
            IncidentCountByYearChart.Series(0).Points.Clear()

            ' The current year is always plotted, even with a count of 0, so the series is never
            ' empty.
            IncidentCountByYearChart.Series(0).Points.AddXY(CY0, Year0Count)
            ' Earlier years are added only when their count is above zero, so years with no
            ' incidents drop out, including a gap year in the middle of the range. Points are
            ' added newest first, so the current year is the first category. For example, if only
            ' Year0Count and Year2Count are positive, the chart shows two points labeled N and
            ' N-2.
            If Year1Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY1, Year1Count)
            If Year2Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY2, Year2Count)
            If Year3Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY3, Year3Count)
            If Year4Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY4, Year4Count)
            If Year5Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY5, Year5Count)
            If Year6Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY6, Year6Count)
            If Year7Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY7, Year7Count)
            If Year8Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY8, Year8Count)
            If Year9Count > 0 Then IncidentCountByYearChart.Series(0).Points.AddXY(CY9, Year9Count)
            'Set main menu cursor back to default
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored here as well, because an exception jumps past the reset at
            ' the end of the Try and would otherwise leave the wait cursor showing.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading yearly charts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
