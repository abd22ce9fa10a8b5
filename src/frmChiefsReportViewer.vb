' Fills a ReportViewer local report with monthly and year-to-date statistics for the logged-in
' customer, read from a MySQL database. Loading the form only seeds two date ranges into the
' pickers, and nothing is queried until the refresh button handler runs. That handler sets the
' station and date parameters, then calls the count routines one after another. Each routine reads
' the pickers itself, opens its own connection, runs one COUNT or aggregate query filtered by the
' customer ID taken from the login form, and hands its result to the report as a single named
' string parameter. The routines share only the two fields, the picker controls and the report
' viewer, so their order matters only in that all of them finish before RefreshReport renders. A
' failure inside a routine is shown in a message box and swallowed, so the remaining routines and
' the render still run.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class frmChiefsReportViewer
    ''' <summary>
    ''' Read once from the login form when this form instance is constructed. Every routine builds a
    ''' fresh MySqlConnection from this string, so reassigning the login form's value later does not
    ''' reach a viewer that is already open.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = True
    ''' <summary>
    ''' Show the prompt and load default report date values
    ''' </summary>
    Private Sub frmChiefsReportViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The two default-date setters already catch and report their own errors, so this empty
        ' catch only absorbs anything else raised during load and lets the form open anyway.
        Try
            ' The label carries the prompt until a report has been generated. The refresh handler
            ' reuses it for the wait message and hides it again before rendering.
            lblSelect.Visible = True
            SetMonthDefaultDates()
            SetYearDefaultDates()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sets the month start and end date controls to the first day and last day of January of the current year
    ''' </summary>
    Private Sub SetMonthDefaultDates()
        ' Only seeds the month pickers; the count routines read the picker values at refresh time,
        ' so the user can change them before clicking refresh. The seeded range stays in January
        ' whatever the current month is, and January 31 exists in every year, so the Date
        ' constructor cannot fail here.
        Try
            Dim CurrentDate As DateTime = Now.Date ' current date
            Dim TempDate As DateTime = New Date(CurrentDate.Year, 1, 1) 'get the first day of January of the current year
            Dim TempEndDate As DateTime = New Date(CurrentDate.Year, 1, 31) 'get the last day of January of the current year
            MonthStartDateTimePicker.Value = TempDate 'set start date
            MonthEndDateTimePicker.Value = TempEndDate 'set end date

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Seeds the year pickers with the whole current calendar year. The Year routines later extend
    ''' the end value to 23:59:59, so December 31 is included in full. Both dates exist in every
    ''' year, so the Date constructor calls cannot throw.
    ''' </summary>
    Private Sub SetYearDefaultDates()
        Try
            Dim CurrentDate As DateTime = Now.Date ' current date
            Dim TempDate As DateTime = New Date(CurrentDate.Year, 1, 1) 'get the first day of the current year
            Dim TempEndDate As DateTime = New Date(CurrentDate.Year, 12, 31) 'get the last day of the current year
            YearStartDateTimePicker.Value = TempDate 'set start date
            YearEndDateTimePicker.Value = TempEndDate 'set end date

        Catch ex As Exception
            ' A failure is reported under its own caption and leaves the pickers at whatever
            ' values they had, so the form still finishes loading.
            MessageBox.Show(ex.Message, "Year Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Set the Report parameters based on the values the user selected,
    ''' then call all the query routines.
    ''' </summary>
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            ' All the queries below run on the UI thread and block it. The wait cursor and the
            ' label text are the only feedback until rendering finishes.
            Cursor = Cursors.WaitCursor  ' Change The cursor To a wait cursor
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Forces an immediate repaint so the wait text is drawn before the blocking database
            ' calls start. Without it the label change could stay unpainted until the handler
            ' returns.
            Refresh()
            ' The station name comes from the label on the main menu form's default instance, so
            ' the report shows whatever station that form currently displays.
            Dim StationReportParameter As ReportParameter = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ' CType turns the picker's DateTime into text using the current culture's date format.
            ' The count routines instead format dates as yyyy/MM/dd for the database. These five
            ' parameters are only handed to the report, never to a query.
            Dim MonthStartDateReportParameter As ReportParameter = New ReportParameter("StartDateParameter", CType(MonthStartDateTimePicker.Value, String))
            Dim MonthEndDateReportParameter As ReportParameter = New ReportParameter("EndDateParameter", CType(MonthEndDateTimePicker.Value, String))
            Dim YearStartDateReportParameter As ReportParameter = New ReportParameter("YearStartDateParameter", CType(YearStartDateTimePicker.Value, String))
            Dim YearEndDateReportParameter As ReportParameter = New ReportParameter("YearEndDateParameter", CType(YearEndDateTimePicker.Value, String))
            ' Each SetParameters call passes a one-element array. The name in each ReportParameter
            ' must match a parameter declared in the report definition. An exception from any of
            ' these five calls jumps straight to this handler's catch and skips all queries and
            ' the render.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MonthStartDateReportParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MonthEndDateReportParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {YearStartDateReportParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {YearEndDateReportParameter})
            ' From here each routine queries the database and sets one report parameter on its
            ' own. Every one of them catches its own exceptions, so a failing query shows a
            ' message box and the sequence continues with the next call, leaving that parameter
            ' with whatever value it held before.
            MonthCallCount()
            YearCallCount()
            MonthStructureCount()
            YearStructureCount()
            MonthVehicleCount()
            YearVehicleCount()
            MonthVegetationCount()
            YearVegetationCount()
            MonthEmsCount()
            YearEmsCount()
            MonthRescueCount()
            YearRescueCount()
            MonthMvaCount()
            YearMvaCount()
            MonthExtricationCount()
            YearExtricationCount()
            MonthHazardCount()
            YearHazardCount()
            MonthServiceCallCount()
            YearServiceCallCount()
            MonthGoodIntentCallCount()
            YearGoodIntentCallCount()
            MonthFalseAlarmCount()
            YearFalseAlarmCount()
            MonthCancelledEnrouteCount()
            YearCancelledEnrouteCount()
            MonthMutualAidGivenCount()
            YearMutualAidGivenCount()
            MonthMutualAidReceivedCount()
            YearMutualAidReceivedCount()
            ' These two pass a joined attendance row count rather than a quotient. The
            ' enroute-time pair after them are the only routines in this class that divide to
            ' produce an average.
            MonthAveragePersonnel()
            YearAveragePersonnel()
            MonthAvgEnrouteTime()
            YearAvgEnrouteTime()
            ' The member routines take no date range. They count members by their current status
            ' and qualification flags regardless of the pickers.
            ActiveMembersCount()
            InactiveMembersCount()
            ProbationaryMembersCount()
            MilitaryMembersCount()
            MedicalMembersCount()
            DisabilityMembersCount()
            SocialMembersCount()
            CareerMembersCount()
            FirefighterCount()
            InteriorFirefighterCount()
            CfrCount()
            EmtCount()
            ParamedicCount()
            DriverCount()
            DiverCount()
            FirePoliceCount()
            HazMatCount()
            SupportStaffCount()
            JuniorCount()
            StudentCount()
            ' The injury routines join incidents in the date range to per-incident detail tables.
            ' The non-firefighter pair write into MFirefighterDeathsParameter and
            ' YFirefighterDeathsParameter.
            MonthFirefighterInjuries()
            YearFirefighterInjuries()
            MonthNonFirefighterInjuries()
            YearNonFirefighterInjuries()
            ' The last ten calls count Attendance rows by event type, filtered on EventDate
            ' instead of DispatchDate.
            MonthMeetingsCount()
            YearMeetingsCount()
            MonthDrillsCount()
            YearDrillsCount()
            MonthTrainingCount()
            YearTrainingCount()
            MonthMiscCount()
            YearMiscCount()
            MonthStandbyCount()
            YearStandbyCount()
            ' Hidden before rendering so the label does not sit over the report output.
            lblSelect.Visible = False
            'For WYSIWYG display type
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ' ZoomPercent only takes effect while ZoomMode is Percent. A value of 100 shows the
            ' print layout page at actual size.
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ' Renders with every parameter set above. A parameter changed after this call would
            ' not appear until the next refresh.
            ReportViewer1.RefreshReport()
            ' Puts the prompt text back while the label is hidden, so the label holds the prompt
            ' again the next time it is made visible.
            lblSelect.Text = "Select start and end dates to generate report"
            Me.Cursor = Cursors.Default
        Catch Ex As Exception  'An error has occured.
            ' Only exceptions that escape the count routines arrive here, such as one from the
            ' five opening SetParameters calls. The text and cursor are reset, but the label stays
            ' visible because nothing in this path hides it.
            lblSelect.Text = "Select start and end dates to generate report"
            Cursor = Cursors.Default
            MessageBox.Show(Ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts all incidents in the month range. It is the template the incident routines below
    ''' follow: format the two picker dates, create a connection, bind three parameters, run
    ''' ExecuteScalar, close and dispose, then pass the number to the report as a string under one
    ''' parameter name.
    ''' </summary>
    Public Sub MonthCallCount()
        Try
            ' The picker value is converted to text and parsed back before formatting. Quoting the
            ' slashes makes them literal, so the result never takes the culture's date separator.
            ' For the default January start, the string is the current year followed by /01/01
            ' 00:00:00.
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            ' Appending 23:59:59 makes the upper BETWEEN bound cover the whole end day, since
            ' BETWEEN is inclusive at both ends. With the default end picker this gives the
            ' current year followed by /01/31 23:59:59.
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            ' Each routine creates its own connection, so no connection is shared between
            ' routines. A single refresh therefore opens and closes one connection per routine it
            ' calls.
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' There is no type filter, so each incident row of the customer dispatched in the
            ' range is counted once. COUNT(*) without GROUP BY returns exactly one row, holding 0
            ' when nothing matches, so the scalar read below always gets a number.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            ' AddWithValue infers each parameter's type from the .NET value. All three values
            ' therefore go to the server as strings, and the server interprets the date text when
            ' comparing it with DispatchDate.
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            ' ExecuteScalar returns the single cell as Object. Assigning it to an Integer relies
            ' on Visual Basic's implicit late conversion, which this class uses throughout.
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            ' ReportParameter takes string values, so the count is turned into text. A month with
            ' 12 incidents hands the text 12 to the report under MCallsParameter.
            Dim StationReportParameter As ReportParameter = New ReportParameter("MCallsParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            ' The message box blocks until it is dismissed. Control then returns to the refresh
            ' handler, which carries on with YearCallCount.
            MessageBox.Show(ex.Message, "Month Call Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The same total count as the monthly routine, but over the year pickers and passed as
    ''' YCallsParameter. With the load defaults the range runs from January 1 00:00:00 to December
    ''' 31 23:59:59 of the current year.
    ''' </summary>
    Public Sub YearCallCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YCallsParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Call Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type text contains STRUCTURE_FIRE, and
    ''' passes the number as MStructureParameter.
    ''' </summary>
    Public Sub MonthStructureCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' LIKE with % on both sides matches the text anywhere in incident_final_type. An
            ' incident whose type text contains several patterns is counted by every routine whose
            ' pattern it contains. In a MySQL LIKE pattern the underscore matches any single
            ' character, so STRUCTURE_FIRE also matches STRUCTURE FIRE.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%STRUCTURE_FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MStructureParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Structure Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year-range version of the structure count, written to YStructureParameter. The query text is
    ''' the same as the monthly one; only the picker pair, the parameter name and the error caption
    ''' differ.
    ''' </summary>
    Public Sub YearStructureCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%STRUCTURE_FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YStructureParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Structure Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains TRANSPORTATION_FIRE, and
    ''' passes the number as MVehicleParameter.
    ''' </summary>
    Public Sub MonthVehicleCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The underscore in this pattern is a single-character wildcard, as in the structure
            ' query, so any one character between TRANSPORTATION and FIRE matches.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID
                                 AND incident_final_type LIKE '%TRANSPORTATION_FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MVehicleParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Vehicle Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the transportation-fire count. It reads the year pickers and writes
    ''' YVehicleParameter.
    ''' </summary>
    Public Sub YearVehicleCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%TRANSPORTATION_FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YVehicleParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Vehicle Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains OUTSIDE_FIRE.
    ''' </summary>
    Public Sub MonthVegetationCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%OUTSIDE_FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            ' The parameter name is spelled MVegetaionParameter here. The report definition must
            ' declare exactly that spelling for this call to succeed; the yearly routine uses
            ' YVegetationParameter.
            Dim StationReportParameter As ReportParameter = New ReportParameter("MVegetaionParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Vegetation Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the outside-fire count, written to YVegetationParameter.
    ''' </summary>
    Public Sub YearVegetationCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%OUTSIDE_FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YVegetationParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Vegetation Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains MEDICAL, and passes the number
    ''' as MEmsParameter.
    ''' </summary>
    Public Sub MonthEmsCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The substring match also counts any other type text that happens to contain MEDICAL,
            ' not only a type that equals it.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%MEDICAL%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MEmsParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month EMS Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the MEDICAL count, written to YEmsParameter.
    ''' </summary>
    Public Sub YearEmsCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%MEDICAL%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YEmsParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year EMS Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains RESCUE, written to
    ''' MRescueParameter.
    ''' </summary>
    Public Sub MonthRescueCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' Any type text matched by the pattern '%RESCUE, TRANSPORTATION%' also contains
            ' RESCUE. Every incident in the MVA count is therefore counted here as well.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%RESCUE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MRescueParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Rescue Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the rescue count, written to YRescueParameter. The same overlap with the
    ''' yearly MVA count holds.
    ''' </summary>
    Public Sub YearRescueCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%RESCUE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YRescueParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Rescue Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains the exact sequence RESCUE,
    ''' TRANSPORTATION, including the comma and the space, and passes the number as MMvaParameter.
    ''' </summary>
    Public Sub MonthMvaCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The match depends on that exact separator. A type stored with, say, no space after
            ' the comma would not be counted here, although the rescue routine would still count
            ' it.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%RESCUE, TRANSPORTATION%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MMvaParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month MVA Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the MVA count, written to YMvaParameter.
    ''' </summary>
    Public Sub YearMvaCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%RESCUE, TRANSPORTATION%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YMvaParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year MVA Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains EXTRICATION, written to
    ''' MExtricationParameter.
    ''' </summary>
    Public Sub MonthExtricationCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%EXTRICATION%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MExtricationParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Extrication Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the extrication count, written to YExtricationParameter.
    ''' </summary>
    Public Sub YearExtricationCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%EXTRICATION%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YExtricationParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Extrication Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains HAZSIT, and passes the number
    ''' as MHazardParameter.
    ''' </summary>
    Public Sub MonthHazardCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%HAZSIT%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MHazardParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Hazard Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the HAZSIT count, written to YHazardParameter.
    ''' </summary>
    Public Sub YearHazardCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%HAZSIT%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YHazardParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Hazard Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains PUBSERV, and passes the number
    ''' as MServiceCallParameter.
    ''' </summary>
    Public Sub MonthServiceCallCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%PUBSERV%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MServiceCallParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Service Call Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the PUBSERV count, written to YServiceCallParameter.
    ''' </summary>
    Public Sub YearServiceCallCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%PUBSERV%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YServiceCallParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Service Call Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains GOOD_INTENT, written to
    ''' MGoodIntentCallParameter. The underscore wildcard rule applies here too.
    ''' </summary>
    Public Sub MonthGoodIntentCallCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%GOOD_INTENT%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MGoodIntentCallParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Good Intent Call Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the GOOD_INTENT count, written to YGoodIntentCallParameter.
    ''' </summary>
    Public Sub YearGoodIntentCallCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%GOOD_INTENT%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YGoodIntentCallParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Good Intent Call Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose final type contains FALSE_ALARM, written to
    ''' MFalseAlarmParameter.
    ''' </summary>
    Public Sub MonthFalseAlarmCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%FALSE_ALARM%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MFalseAlarmParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month False Alarm Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the FALSE_ALARM count, written to YFalseAlarmParameter.
    ''' </summary>
    Public Sub YearFalseAlarmCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_final_type LIKE '%FALSE_ALARM%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YFalseAlarmParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year False Alarm Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Filters on incident_actions_taken instead of the final type. It counts incidents in the
    ''' month range whose actions text contains CANCELLED and passes the number as
    ''' MCancelledEnrouteParameter.
    ''' </summary>
    Public Sub MonthCancelledEnrouteCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The match is on a different column, so an incident counted here is still counted by
            ' whichever type routines its final type matches.
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_actions_taken LIKE '%CANCELLED%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MCancelledEnrouteParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Cancelled Enroute Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the cancelled count, written to YCancelledEnrouteParameter.
    ''' </summary>
    Public Sub YearCancelledEnrouteCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_actions_taken LIKE '%CANCELLED%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YCancelledEnrouteParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Cancelled Enroute Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Filters on incident_aid_direction. It counts incidents in the month range whose aid
    ''' direction contains GIVEN and passes the number as MMutualAidGivenParameter.
    ''' </summary>
    Public Sub MonthMutualAidGivenCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_aid_direction LIKE '%GIVEN%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MMutualAidGivenParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Mutual Aid Given Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the aid-given count, written to YMutualAidGivenParameter.
    ''' </summary>
    Public Sub YearMutualAidGivenCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_aid_direction LIKE '%GIVEN%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YMutualAidGivenParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Mutual Aid Given Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts incidents in the month range whose aid direction contains RECEIVED, written to
    ''' MMutualAidReceivedParameter. An aid direction containing both words would be counted by both
    ''' routines.
    ''' </summary>
    Public Sub MonthMutualAidReceivedCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_aid_direction LIKE '%RECEIVED%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MMutualAidReceivedParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Mutual Aid Received Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the aid-received count, written to YMutualAidReceivedParameter.
    ''' </summary>
    Public Sub YearMutualAidReceivedCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  
                                 AND incident_aid_direction LIKE '%RECEIVED%' AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YMutualAidReceivedParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Mutual Aid Received Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts IncidentAttendance rows linked to incidents of this customer dispatched in the month
    ''' range, and passes that total as MAvgPersonnelParameter.
    ''' </summary>
    Public Sub MonthAveragePersonnel()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The inner join yields one row per attendance record. An incident with 5 attendance
            ' rows adds 5, and an incident with none adds nothing. The counted column comes from
            ' the join condition, so it is never NULL in the joined rows.
            Dim TotalCallsCountQuery As String = "SELECT Count(IncidentAttendance.NERIS_core_mod_incident_IncidentID) 
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  IncidentAttendance ON NERIS_core_mod_incident.IncidentID = IncidentAttendance.NERIS_core_mod_incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            ' This routine does not divide by the number of incidents. With 3 incidents and 12
            ' attendance rows in the range, the parameter receives 12.
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MAvgPersonnelParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Average Personnel Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the attendance total, written to YAvgPersonnelParameter. With 40
    ''' incidents and 160 attendance rows in the year it receives 160.
    ''' </summary>
    Public Sub YearAveragePersonnel()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(IncidentAttendance.NERIS_core_mod_incident_IncidentID) 
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  IncidentAttendance ON NERIS_core_mod_incident.IncidentID = IncidentAttendance.NERIS_core_mod_incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YAvgPersonnelParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Average Personnel Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Averages, over incidents in the month range, the smallest positive turnout time among each
    ''' incident's unit responses. The result is formatted as two zero-padded fields for
    ''' MAvgEnrouteTimeParameter.
    ''' </summary>
    Public Sub MonthAvgEnrouteTime()
        Try
            ' Running total of the per-incident minimum times, starting at zero.
            Dim TotalTimeValue As New TimeSpan
            ' Number of incidents added to the total. It stays 0 when the query returns no row,
            ' and the division below depends on that.
            Dim TempCount As Integer = 0
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim EnrouteTimeConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' Opened before the command is built. Unlike the count routines, this one reads
            ' several rows through a data reader instead of a single scalar.
            EnrouteTimeConnection.Open()
            ' GROUP BY IncidentID with MIN gives one row per incident, holding the lowest turnout
            ' among its units. Responses with time_turnout of 0 or less are removed before
            ' grouping, so an incident whose units all lack a positive time produces no row and
            ' does not pull the average down.
            Dim EnrouteTimeSelectQuery As String = "SELECT MIN(NERIS_mod_unit_response.time_turnout) AS MinEnrouteTimeSpan
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  NERIS_mod_unit_response ON NERIS_core_mod_incident.IncidentID = NERIS_mod_unit_response.Incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate AND NERIS_mod_unit_response.time_turnout > 0
                                 GROUP BY NERIS_core_mod_incident.IncidentID"
            Dim EnrouteTimeSelectCommand As New MySqlCommand(EnrouteTimeSelectQuery, EnrouteTimeConnection)
            EnrouteTimeSelectCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            EnrouteTimeSelectCommand.Parameters.AddWithValue("@StartDate", StartDate)
            EnrouteTimeSelectCommand.Parameters.AddWithValue("@EndDate", EndDate)
            ' CloseConnection ties the connection to the reader, so closing the reader below also
            ' closes the connection, and the later explicit Close finds it already closed.
            Dim EnrouteTimeReader As MySqlDataReader = EnrouteTimeSelectCommand.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            ' The loop would not run on an empty result anyway, so this check only skips the loop
            ' header.
            If EnrouteTimeReader.HasRows Then
                Do While EnrouteTimeReader.Read
                    ' The cast expects the column to arrive as a TimeSpan, which is how MySql.Data
                    ' returns a TIME value. A value of another type raises an exception, which
                    ' lands in the catch, so no parameter is set for that run.
                    TotalTimeValue += CType(EnrouteTimeReader.Item("MinEnrouteTimeSpan"), TimeSpan)
                    TempCount += 1
                Loop
            End If
            EnrouteTimeReader.Close()
            EnrouteTimeConnection.Close()
            EnrouteTimeSelectCommand.Dispose()
            EnrouteTimeConnection.Dispose()
            ' Adding 0.00001 keeps the divisor above zero. With no rows, 0 / 0.00001 is 0 and the
            ' result is 00:00, whereas 0 / 0 would be NaN and the Integer conversion would throw.
            ' With rows the effect is tiny: 4 incidents totalling 300 seconds give 300 / 4.00001 =
            ' 74.99998, which CType rounds to 75.
            Dim AvgDblDecimalInSeconds As Integer = CType(TotalTimeValue.TotalSeconds / (TempCount + 0.00001), Integer)
            ' Integer division by 60, so 75 seconds gives 1 here.
            Dim AvgHours As Integer = AvgDblDecimalInSeconds \ 60
            ' Whatever is left after removing those 60-second units: 75 - 60 = 15. The Convert
            ' call already receives an Integer, so it changes nothing.
            Dim AvgMinutes As Integer = Convert.ToInt32(AvgDblDecimalInSeconds - (AvgHours * 60))
            ' Both fields are zero-padded to at least two digits, so 75 seconds becomes 01:15. The
            ' first field is the seconds divided by 60, so 100 or more prints three digits: 6000
            ' seconds gives 100:00.
            Dim AvgTimeValue As String = AvgHours.ToString.PadLeft(2, "0") & ":" & AvgMinutes.ToString.PadLeft(2, "0")
            ' Passed as text, so the report shows exactly the string built here, not a time value
            ' it could reformat.
            Dim EnrouteTimeReportParameter As ReportParameter = New ReportParameter("MAvgEnrouteTimeParameter", AvgTimeValue)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EnrouteTimeReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Average Enroute Time Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the enroute average. It reads the year pickers and writes
    ''' YAvgEnrouteTimeParameter; the filter, grouping and arithmetic are the same, so the same
    ''' worked numbers apply.
    ''' </summary>
    Public Sub YearAvgEnrouteTime()
        Try
            Dim TotalTimeValue As New TimeSpan
            Dim TempCount As Integer = 0
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim EnrouteTimeConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            EnrouteTimeConnection.Open()
            Dim EnrouteTimeSelectQuery As String = "SELECT MIN(NERIS_mod_unit_response.time_turnout) AS MinEnrouteTimeSpan
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  NERIS_mod_unit_response ON NERIS_core_mod_incident.IncidentID = NERIS_mod_unit_response.Incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate AND NERIS_mod_unit_response.time_turnout > 0
                                 GROUP BY NERIS_core_mod_incident.IncidentID"
            Dim EnrouteTimeSelectCommand As New MySqlCommand(EnrouteTimeSelectQuery, EnrouteTimeConnection)
            EnrouteTimeSelectCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            EnrouteTimeSelectCommand.Parameters.AddWithValue("@StartDate", StartDate)
            EnrouteTimeSelectCommand.Parameters.AddWithValue("@EndDate", EndDate)
            Dim EnrouteTimeReader As MySqlDataReader = EnrouteTimeSelectCommand.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            ' As in the monthly routine, an empty result leaves the total at zero and the count at
            ' 0.
            If EnrouteTimeReader.HasRows Then
                Do While EnrouteTimeReader.Read
                    TotalTimeValue += CType(EnrouteTimeReader.Item("MinEnrouteTimeSpan"), TimeSpan)
                    TempCount += 1
                Loop
            End If
            EnrouteTimeReader.Close()
            EnrouteTimeConnection.Close()
            EnrouteTimeSelectCommand.Dispose()
            EnrouteTimeConnection.Dispose()
            ' Only the quotient, not the raw sum, is converted to Integer. With no rows the small
            ' addend again turns the result into 0 seconds, which becomes 00:00.
            Dim AvgDblDecimalInSeconds As Integer = CType(TotalTimeValue.TotalSeconds / (TempCount + 0.00001), Integer)
            Dim AvgHours As Integer = AvgDblDecimalInSeconds \ 60
            Dim AvgMinutes As Integer = Convert.ToInt32(AvgDblDecimalInSeconds - (AvgHours * 60))
            Dim AvgTimeValue As String = AvgHours.ToString.PadLeft(2, "0") & ":" & AvgMinutes.ToString.PadLeft(2, "0")
            Dim EnrouteTimeReportParameter As ReportParameter = New ReportParameter("YAvgEnrouteTimeParameter", AvgTimeValue)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EnrouteTimeReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Average Enroute Time Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts NERIS_mod_rescue_ff rows whose incident falls in the month range for this customer,
    ''' and passes the number as MFirefighterInjuriesParameter. Each linked row counts once, so an
    ''' incident with two rows adds 2.
    ''' </summary>
    Public Sub MonthFirefighterInjuries()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' Same join shape as the attendance query. The inner join drops incidents with no
            ' rescue_ff row, and the customer and date filters apply to the incident side.
            Dim TotalCallsCountQuery As String = "SELECT Count(NERIS_mod_rescue_ff.Incident_IncidentID) 
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  NERIS_mod_rescue_ff ON NERIS_core_mod_incident.IncidentID = NERIS_mod_rescue_ff.Incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MFirefighterInjuriesParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Firefighter Injuries Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the rescue_ff count, written to YFirefighterInjuriesParameter.
    ''' </summary>
    Public Sub YearFirefighterInjuries()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(NERIS_mod_rescue_ff.Incident_IncidentID) 
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  NERIS_mod_rescue_ff ON NERIS_core_mod_incident.IncidentID = NERIS_mod_rescue_ff.Incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YFirefighterInjuriesParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Firefighter Injuries Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts NERIS_mod_rescue_nonff rows linked to incidents of this customer in the month range,
    ''' and writes the total to MFirefighterDeathsParameter.
    ''' </summary>
    Public Sub MonthNonFirefighterInjuries()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' One row per linked nonff record, so three records on one incident add 3. Incidents
            ' without such a record add nothing.
            Dim TotalCallsCountQuery As String = "SELECT Count(NERIS_mod_rescue_nonff.Incident_IncidentID) 
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  NERIS_mod_rescue_nonff ON NERIS_core_mod_incident.IncidentID = NERIS_mod_rescue_nonff.Incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("MFirefighterDeathsParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Non Firefighter Injuries Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Unlike the other routines, a failure here also sets the parameter to 0, so the
            ' report does not keep a value from an earlier refresh. The nested empty catch absorbs
            ' a second failure, such as the report not declaring this parameter name.
            Try
                ' CType(0, String) produces the text 0, the same form a successful count of zero
                ' would have.
                Dim StationReportParameter As ReportParameter = New ReportParameter("MFirefighterDeathsParameter", CType(0, String))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the nonff count, written to YFirefighterDeathsParameter.
    ''' </summary>
    Public Sub YearNonFirefighterInjuries()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalCallsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalCallsCountQuery As String = "SELECT Count(NERIS_mod_rescue_nonff.Incident_IncidentID) 
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN  NERIS_mod_rescue_nonff ON NERIS_core_mod_incident.IncidentID = NERIS_mod_rescue_nonff.Incident_IncidentID
                                 WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID  AND NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim TotalCallsCountCommand As New MySqlCommand(TotalCallsCountQuery, TotalCallsConnection)
            TotalCallsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalCallsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalCallsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalCallsConnection.Open()
            Dim TotalCallsCount As Integer = TotalCallsCountCommand.ExecuteScalar
            TotalCallsConnection.Close()
            TotalCallsCountCommand.Dispose()
            TotalCallsConnection.Dispose()
            Dim StationReportParameter As ReportParameter = New ReportParameter("YFirefighterDeathsParameter", CType(TotalCallsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Non Firefighter Injuries Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Same fallback as the monthly routine: after the message box, the yearly parameter is
            ' set to the text 0, and any error doing so is ignored.
            Try
                Dim StationReportParameter As ReportParameter = New ReportParameter("YFirefighterDeathsParameter", CType(0, String))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Counts this customer's MemberInformation rows whose status is ACTIVE, and passes the number
    ''' as ActiveParameter. The date pickers play no part.
    ''' </summary>
    Public Sub ActiveMembersCount()
        Try
            Dim ActiveMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' UCase is MySQL's synonym for UPPER, so Active, active and ACTIVE all match. The
            ' comparison is otherwise exact, so a status with extra spaces would not match.
            Dim ActiveMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='ACTIVE' AND Customers_CustomerID = @CustomerID"
            Dim ActiveCountMembersCommand As New MySqlCommand(ActiveMembersCountQuery, ActiveMembersConnection)
            ActiveCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ActiveMembersConnection.Open()
            ' A COUNT without GROUP BY always returns exactly one row, so the scalar is a number
            ' even when the customer has no members.
            Dim ActiveMembersCount As Integer = ActiveCountMembersCommand.ExecuteScalar
            ActiveMembersConnection.Close()
            ActiveCountMembersCommand.Dispose()
            ActiveMembersConnection.Dispose()
            Dim ActiveMembersReportParameter As ReportParameter = New ReportParameter("ActiveParameter", CType(ActiveMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ActiveMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Active Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is INACTIVE, written to InactiveParameter.
    ''' </summary>
    Public Sub InactiveMembersCount()
        Try
            Dim InactiveMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim InactiveMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='INACTIVE' AND Customers_CustomerID = @CustomerID"
            Dim InactiveCountMembersCommand As New MySqlCommand(InactiveMembersCountQuery, InactiveMembersConnection)
            InactiveCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            InactiveMembersConnection.Open()
            Dim InactiveMembersCount As Integer = InactiveCountMembersCommand.ExecuteScalar
            InactiveMembersConnection.Close()
            InactiveCountMembersCommand.Dispose()
            InactiveMembersConnection.Dispose()
            Dim InactiveMembersReportParameter As ReportParameter = New ReportParameter("InactiveParameter", CType(InactiveMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {InactiveMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Inactive Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is PROBATIONARY, written to ProbationaryParameter.
    ''' </summary>
    Public Sub ProbationaryMembersCount()
        Try
            Dim ProbationaryMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim ProbationaryMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='PROBATIONARY' AND Customers_CustomerID = @CustomerID"
            Dim ProbationaryCountMembersCommand As New MySqlCommand(ProbationaryMembersCountQuery, ProbationaryMembersConnection)
            ProbationaryCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ProbationaryMembersConnection.Open()
            Dim ProbationaryMembersCount As Integer = ProbationaryCountMembersCommand.ExecuteScalar
            ProbationaryMembersConnection.Close()
            ProbationaryCountMembersCommand.Dispose()
            ProbationaryMembersConnection.Dispose()
            Dim ProbationaryMembersReportParameter As ReportParameter = New ReportParameter("ProbationaryParameter", CType(ProbationaryMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ProbationaryMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Probationary Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is CAREER, written to CareerParameter. ACTIVE,
    ''' PROBATIONARY and CAREER are the three statuses the qualification counts below include.
    ''' </summary>
    Public Sub CareerMembersCount()
        Try
            Dim CareerMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim CareerMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='CAREER' AND Customers_CustomerID = @CustomerID"
            Dim CareerCountMembersCommand As New MySqlCommand(CareerMembersCountQuery, CareerMembersConnection)
            CareerCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CareerMembersConnection.Open()
            Dim CareerMembersCount As Integer = CareerCountMembersCommand.ExecuteScalar
            CareerMembersConnection.Close()
            CareerCountMembersCommand.Dispose()
            CareerMembersConnection.Dispose()
            Dim CareerMembersReportParameter As ReportParameter = New ReportParameter("CareerParameter", CType(CareerMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {CareerMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Career Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is MILITARY LEAVE, with a single space, written to
    ''' MilitaryParameter.
    ''' </summary>
    Public Sub MilitaryMembersCount()
        Try
            Dim MilitaryMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim MilitaryMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='MILITARY LEAVE' AND Customers_CustomerID = @CustomerID"
            Dim MilitaryCountMembersCommand As New MySqlCommand(MilitaryMembersCountQuery, MilitaryMembersConnection)
            MilitaryCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MilitaryMembersConnection.Open()
            Dim MilitaryMembersCount As Integer = MilitaryCountMembersCommand.ExecuteScalar
            MilitaryMembersConnection.Close()
            MilitaryCountMembersCommand.Dispose()
            MilitaryMembersConnection.Dispose()
            Dim MilitaryMembersReportParameter As ReportParameter = New ReportParameter("MilitaryParameter", CType(MilitaryMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MilitaryMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Military Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is MEDICAL LEAVE, written to MedicalParameter.
    ''' </summary>
    Public Sub MedicalMembersCount()
        Try
            Dim MedicalMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim MedicalMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='MEDICAL LEAVE' AND Customers_CustomerID = @CustomerID"
            Dim MedicalCountMembersCommand As New MySqlCommand(MedicalMembersCountQuery, MedicalMembersConnection)
            MedicalCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MedicalMembersConnection.Open()
            Dim MedicalMembersCount As Integer = MedicalCountMembersCommand.ExecuteScalar
            MedicalMembersConnection.Close()
            MedicalCountMembersCommand.Dispose()
            MedicalMembersConnection.Dispose()
            Dim MedicalMembersReportParameter As ReportParameter = New ReportParameter("MedicalParameter", CType(MedicalMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MedicalMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Medical Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is DISABILITY, written to DisabilityParameter.
    ''' </summary>
    Public Sub DisabilityMembersCount()
        Try
            Dim DisabilityMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim DisabilityMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='DISABILITY' AND Customers_CustomerID = @CustomerID"
            Dim DisabilityCountMembersCommand As New MySqlCommand(DisabilityMembersCountQuery, DisabilityMembersConnection)
            DisabilityCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DisabilityMembersConnection.Open()
            Dim DisabilityMembersCount As Integer = DisabilityCountMembersCommand.ExecuteScalar
            DisabilityMembersConnection.Close()
            DisabilityCountMembersCommand.Dispose()
            DisabilityMembersConnection.Dispose()
            Dim DisabilityMembersReportParameter As ReportParameter = New ReportParameter("DisabilityParameter", CType(DisabilityMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {DisabilityMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Disability Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members whose upper-cased status is SOCIAL, written to SocialParameter.
    ''' </summary>
    Public Sub SocialMembersCount()
        Try
            Dim SocialMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SocialMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE UCase(Status) ='SOCIAL' AND Customers_CustomerID = @CustomerID"
            Dim SocialCountMembersCommand As New MySqlCommand(SocialMembersCountQuery, SocialMembersConnection)
            SocialCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            SocialMembersConnection.Open()
            Dim SocialMembersCount As Integer = SocialCountMembersCommand.ExecuteScalar
            SocialMembersConnection.Close()
            SocialCountMembersCommand.Dispose()
            SocialMembersConnection.Dispose()
            Dim SocialMembersReportParameter As ReportParameter = New ReportParameter("SocialParameter", CType(SocialMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SocialMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Social Members Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in ACTIVE, PROBATIONARY or CAREER status whose Firefighter flag is true.
    ''' Members on military or medical leave, disability, social or inactive status are left out
    ''' even when flagged.
    ''' </summary>
    Public Sub FirefighterCount()
        Try
            Dim FirefighterMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The parentheses group the three status tests. Without them AND would bind tighter
            ' than OR, and the flag and customer filters would apply only to the CAREER test. The
            ' parser accepts the missing space before AND because the closing parenthesis already
            ' ends the token.
            Dim FirefighterMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY' OR UCase(Status) ='CAREER')AND Firefighter = true AND Customers_CustomerID = @CustomerID"
            Dim FirefighterCountMembersCommand As New MySqlCommand(FirefighterMembersCountQuery, FirefighterMembersConnection)
            FirefighterCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            FirefighterMembersConnection.Open()
            Dim FirefighterMembersCount As Integer = FirefighterCountMembersCommand.ExecuteScalar
            FirefighterMembersConnection.Close()
            FirefighterCountMembersCommand.Dispose()
            FirefighterMembersConnection.Dispose()
            Dim FirefighterMembersReportParameter As ReportParameter = New ReportParameter("FirefighterParameter", CType(FirefighterMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {FirefighterMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Firefighter Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose InteriorFirefighter flag is true. A
    ''' member with both this and the Firefighter flag is counted in both totals.
    ''' </summary>
    Public Sub InteriorFirefighterCount()
        Try
            Dim InteriorFirefighterMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim InteriorFirefighterMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND InteriorFirefighter = true AND Customers_CustomerID = @CustomerID"
            Dim InteriorFirefighterCountMembersCommand As New MySqlCommand(InteriorFirefighterMembersCountQuery, InteriorFirefighterMembersConnection)
            InteriorFirefighterCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            InteriorFirefighterMembersConnection.Open()
            Dim InteriorFirefighterMembersCount As Integer = InteriorFirefighterCountMembersCommand.ExecuteScalar
            InteriorFirefighterMembersConnection.Close()
            InteriorFirefighterCountMembersCommand.Dispose()
            InteriorFirefighterMembersConnection.Dispose()
            Dim InteriorFirefighterMembersReportParameter As ReportParameter = New ReportParameter("InteriorParameter", CType(InteriorFirefighterMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {InteriorFirefighterMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Interior Firefighter Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose CFR flag is true, written to
    ''' CfrParameter.
    ''' </summary>
    Public Sub CfrCount()
        Try
            Dim CfrMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim CfrMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND CFR = true AND Customers_CustomerID = @CustomerID"
            Dim CfrCountMembersCommand As New MySqlCommand(CfrMembersCountQuery, CfrMembersConnection)
            CfrCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CfrMembersConnection.Open()
            Dim CfrMembersCount As Integer = CfrCountMembersCommand.ExecuteScalar
            CfrMembersConnection.Close()
            CfrCountMembersCommand.Dispose()
            CfrMembersConnection.Dispose()
            Dim CfrMembersReportParameter As ReportParameter = New ReportParameter("CfrParameter", CType(CfrMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {CfrMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CFR Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose EMT flag is true, written to
    ''' EmtParameter.
    ''' </summary>
    Public Sub EmtCount()
        Try
            Dim EmtMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim EmtMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND EMT = true AND Customers_CustomerID = @CustomerID"
            Dim EmtCountMembersCommand As New MySqlCommand(EmtMembersCountQuery, EmtMembersConnection)
            EmtCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            EmtMembersConnection.Open()
            Dim EmtMembersCount As Integer = EmtCountMembersCommand.ExecuteScalar
            EmtMembersConnection.Close()
            EmtCountMembersCommand.Dispose()
            EmtMembersConnection.Dispose()
            Dim EmtMembersReportParameter As ReportParameter = New ReportParameter("EmtParameter", CType(EmtMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EmtMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EMT Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose Paramedic flag is true, written to
    ''' ParamedicParameter. Each flag is counted on its own, so a member holding several
    ''' qualifications appears in several totals.
    ''' </summary>
    Public Sub ParamedicCount()
        Try
            Dim ParamedicMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim ParamedicMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND Paramedic = true AND Customers_CustomerID = @CustomerID"
            Dim ParamedicCountMembersCommand As New MySqlCommand(ParamedicMembersCountQuery, ParamedicMembersConnection)
            ParamedicCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ParamedicMembersConnection.Open()
            Dim ParamedicMembersCount As Integer = ParamedicCountMembersCommand.ExecuteScalar
            ParamedicMembersConnection.Close()
            ParamedicCountMembersCommand.Dispose()
            ParamedicMembersConnection.Dispose()
            Dim ParamedicMembersReportParameter As ReportParameter = New ReportParameter("ParamedicParameter", CType(ParamedicMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ParamedicMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Paramedic Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose Driver flag is true, written to
    ''' DriverParameter.
    ''' </summary>
    Public Sub DriverCount()
        Try
            Dim DriverMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim DriverMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND Driver = true AND Customers_CustomerID = @CustomerID"
            Dim DriverCountMembersCommand As New MySqlCommand(DriverMembersCountQuery, DriverMembersConnection)
            DriverCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DriverMembersConnection.Open()
            Dim DriverMembersCount As Integer = DriverCountMembersCommand.ExecuteScalar
            DriverMembersConnection.Close()
            DriverCountMembersCommand.Dispose()
            DriverMembersConnection.Dispose()
            Dim DriverMembersReportParameter As ReportParameter = New ReportParameter("DriverParameter", CType(DriverMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {DriverMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Driver Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose Diver flag is true, written to
    ''' DiverParameter.
    ''' </summary>
    Public Sub DiverCount()
        Try
            Dim DiverMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim DiverMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND Diver = true AND Customers_CustomerID = @CustomerID"
            Dim DiverCountMembersCommand As New MySqlCommand(DiverMembersCountQuery, DiverMembersConnection)
            DiverCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DiverMembersConnection.Open()
            Dim DiverMembersCount As Integer = DiverCountMembersCommand.ExecuteScalar
            DiverMembersConnection.Close()
            DiverCountMembersCommand.Dispose()
            DiverMembersConnection.Dispose()
            Dim DiverMembersReportParameter As ReportParameter = New ReportParameter("DiverParameter", CType(DiverMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {DiverMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Diver Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose FirePolice flag is true, written to
    ''' FirePoliceParameter.
    ''' </summary>
    Public Sub FirePoliceCount()
        Try
            Dim FirePoliceMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim FirePoliceMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND FirePolice = true AND Customers_CustomerID = @CustomerID"
            Dim FirePoliceCountMembersCommand As New MySqlCommand(FirePoliceMembersCountQuery, FirePoliceMembersConnection)
            FirePoliceCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            FirePoliceMembersConnection.Open()
            Dim FirePoliceMembersCount As Integer = FirePoliceCountMembersCommand.ExecuteScalar
            FirePoliceMembersConnection.Close()
            FirePoliceCountMembersCommand.Dispose()
            FirePoliceMembersConnection.Dispose()
            Dim FirePoliceMembersReportParameter As ReportParameter = New ReportParameter("FirePoliceParameter", CType(FirePoliceMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {FirePoliceMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fire Police Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose HazMat flag is true, written to
    ''' HazMatParameter.
    ''' </summary>
    Public Sub HazMatCount()
        Try
            Dim HazMatMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim HazMatMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND HazMat = true AND Customers_CustomerID = @CustomerID"
            Dim HazMatCountMembersCommand As New MySqlCommand(HazMatMembersCountQuery, HazMatMembersConnection)
            HazMatCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            HazMatMembersConnection.Open()
            Dim HazMatMembersCount As Integer = HazMatCountMembersCommand.ExecuteScalar
            HazMatMembersConnection.Close()
            HazMatCountMembersCommand.Dispose()
            HazMatMembersConnection.Dispose()
            Dim HazMatMembersReportParameter As ReportParameter = New ReportParameter("HazMatParameter", CType(HazMatMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {HazMatMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HAZ-MAT Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose SupportStaff flag is true, written to
    ''' SupportParameter.
    ''' </summary>
    Public Sub SupportStaffCount()
        Try
            Dim SupportMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SupportMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND SupportStaff = true AND Customers_CustomerID = @CustomerID"
            Dim SupportCountMembersCommand As New MySqlCommand(SupportMembersCountQuery, SupportMembersConnection)
            SupportCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            SupportMembersConnection.Open()
            Dim SupportMembersCount As Integer = SupportCountMembersCommand.ExecuteScalar
            SupportMembersConnection.Close()
            SupportCountMembersCommand.Dispose()
            SupportMembersConnection.Dispose()
            Dim SupportMembersReportParameter As ReportParameter = New ReportParameter("SupportParameter", CType(SupportMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SupportMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Support Staff Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses who have either the JuniorExplorer or the Rams
    ''' flag set, written to JuniorParameter.
    ''' </summary>
    Public Sub JuniorCount()
        Try
            Dim JuniorMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The inner parentheses keep the two flags as one condition, so a member with both
            ' flags is still counted once. Without them the Rams test would escape the status and
            ' customer filters.
            Dim JuniorMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND (JuniorExplorer = true  OR Rams = true) AND Customers_CustomerID = @CustomerID"
            Dim JuniorCountMembersCommand As New MySqlCommand(JuniorMembersCountQuery, JuniorMembersConnection)
            JuniorCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            JuniorMembersConnection.Open()
            Dim JuniorMembersCount As Integer = JuniorCountMembersCommand.ExecuteScalar
            JuniorMembersConnection.Close()
            JuniorCountMembersCommand.Dispose()
            JuniorMembersConnection.Dispose()
            Dim JuniorMembersReportParameter As ReportParameter = New ReportParameter("JuniorParameter", CType(JuniorMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {JuniorMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Junior Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts members in the three included statuses whose StudentBunkIn flag is true, written to
    ''' StudentParameter.
    ''' </summary>
    Public Sub StudentCount()
        Try
            Dim StudentMembersConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim StudentMembersCountQuery As String = "SELECT Count(*) FROM MemberInformation WHERE (UCase(Status) ='ACTIVE' OR UCase(Status) ='PROBATIONARY'  OR UCase(Status) ='CAREER')AND StudentBunkIn = true AND Customers_CustomerID = @CustomerID"
            Dim StudentCountMembersCommand As New MySqlCommand(StudentMembersCountQuery, StudentMembersConnection)
            StudentCountMembersCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            StudentMembersConnection.Open()
            Dim StudentMembersCount As Integer = StudentCountMembersCommand.ExecuteScalar
            StudentMembersConnection.Close()
            StudentCountMembersCommand.Dispose()
            StudentMembersConnection.Dispose()
            Dim StudentMembersReportParameter As ReportParameter = New ReportParameter("StudentParameter", CType(StudentMembersCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StudentMembersReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Student Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts this customer's Attendance rows in the month range whose event type is MONTHLY
    ''' MEETING; each matching row counts once. The result goes to MMeetingsParameter.
    ''' </summary>
    Public Sub MonthMeetingsCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' EventType is compared exactly after upper-casing rather than with LIKE, so a stored
            ' value of Monthly Meetings, with an extra S, would not be counted. EventDate takes
            ' the same inclusive day bounds as the incident queries.
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'MONTHLY MEETING' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("MMeetingsParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Meetings Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the meetings count, written to YMeetingsParameter.
    ''' </summary>
    Public Sub YearMeetingsCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'MONTHLY MEETING' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("YMeetingsParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Meetings Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Counts Attendance rows in the month range whose upper-cased event type is DRILLS, plural,
    ''' written to MDrillsParameter.
    ''' </summary>
    Public Sub MonthDrillsCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'DRILLS' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("MDrillsParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Drills Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the drills count, written to YDrillsParameter.
    ''' </summary>
    Public Sub YearDrillsCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'DRILLS' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("YDrillsParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Drills Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Counts Attendance rows in the month range whose upper-cased event type is TRAINING, written
    ''' to MTrainingParameter.
    ''' </summary>
    Public Sub MonthTrainingCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'TRAINING' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            ' Opening here, before the command is built, works the same as opening just before
            ' execution. The connection only has to be open by the time ExecuteScalar runs.
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("MTrainingParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Training Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the training count, written to YTrainingParameter.
    ''' </summary>
    Public Sub YearTrainingCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'TRAINING' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("YTrainingParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Training Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts Attendance rows in the month range whose upper-cased event type is MISCELLANEOUS,
    ''' written to MMiscParameter.
    ''' </summary>
    Public Sub MonthMiscCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'MISCELLANEOUS' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("MMiscParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Miscellaneous Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the miscellaneous count, written to YMiscParameter.
    ''' </summary>
    Public Sub YearMiscCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'MISCELLANEOUS' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("YMiscParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Miscellaneous Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts Attendance rows in the month range whose upper-cased event type is STAND-BY, written
    ''' to MStandbyParameter.
    ''' </summary>
    Public Sub MonthStandbyCount()
        Try
            Dim StartDate As String = DateTime.Parse(MonthStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(MonthEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The hyphen is part of the exact match, so STANDBY or STAND BY stored in EventType
            ' would not be counted.
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'STAND-BY' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("MStandbyParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Month Standby Count Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year counterpart of the stand-by count, written to YStandbyParameter. This is the last
    ''' routine the refresh handler calls before rendering.
    ''' </summary>
    Public Sub YearStandbyCount()
        Try
            Dim StartDate As String = DateTime.Parse(YearStartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"
            Dim EndDate As String = DateTime.Parse(YearEndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"
            Dim TotalMeetingsConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim TotalMeetingsCountQuery As String = "SELECT Count(*) FROM Attendance WHERE UCase(EventType) = 'STAND-BY' AND Customers_CustomerID = @CustomerID AND EventDate BETWEEN @StartDate AND @EndDate"
            Dim TotalMeetingsCountCommand As New MySqlCommand(TotalMeetingsCountQuery, TotalMeetingsConnection)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@StartDate", StartDate)
            TotalMeetingsCountCommand.Parameters.AddWithValue("@EndDate", EndDate)
            TotalMeetingsConnection.Open()
            Dim TotalMeetingsCount As Integer = TotalMeetingsCountCommand.ExecuteScalar
            TotalMeetingsConnection.Close()
            TotalMeetingsCountCommand.Dispose()
            TotalMeetingsConnection.Dispose()
            Dim TotalMeetingsCountReportParameter As ReportParameter = New ReportParameter("YStandbyParameter", CType(TotalMeetingsCount, String))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {TotalMeetingsCountReportParameter})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Year Standby Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Runs after the form has closed. It resets the cursor on the report selector form's default
    ''' instance; the empty catch keeps a failure there from preventing the dispose below.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        ' Releases this form and its controls, including the report viewer, once it has closed.
        Dispose()
    End Sub
End Class
