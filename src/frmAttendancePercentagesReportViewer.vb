''' <summary>
''' Builds an attendance report for the logged-in customer over a chosen date range. The Refresh
''' handler first clears that customer's rows in the MemberPointsReport table. It then refills the
''' table from the Incidents, NERIS incident and event Attendance tables, adds one row per member
''' with a listed status, loads the rows into the dataset and renders the local report. Five count
''' methods total incidents, drills, meetings and miscellaneous events for the range and pass them,
''' with a grand total, to the report as parameters. The counts share form fields and must run in
''' the handler's order, because the NERIS count adds onto the incident count and the miscellaneous
''' count sums all four. Each database step catches its own errors and shows a message, so the
''' handler goes on to the next step after a failure.
''' </summary>
Public Class frmAttendancePercentagesReportViewer

    ''' <summary>
    ''' Copied from the login form once, when this form is constructed, so a later change on the
    ''' login form is not seen here until a new instance is created.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString

    ''' <summary>
    ''' Every query below filters or fills on this ID, so rows and counts are always scoped to one
    ''' customer in tables that are shared across customers.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID    ' This is the current person logged in.

    ''' <summary>
    ''' One PageNavigation is cancelled after each wheel event.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    ''' <summary>
    ''' The four counters are form state shared by the Count methods. The Refresh handler resets
    ''' them to zero before counting, so a count that fails shows as 0 rather than keeping the
    ''' previous run's value.
    ''' </summary>
    Dim IncidentCount As Integer = 0
    Dim DrillCount As Integer = 0
    Dim MeetingCount As Integer = 0
    Dim MiscCount As Integer = 0
    ''' <summary>
    ''' Only CountMisc sets this, as the sum of the other four, so it is correct only after all the
    ''' earlier counts have run.
    ''' </summary>
    Dim TotalCount As Integer = 0

    ''' <summary>
    ''' Shows the prompt label and defaults the pickers to the current year. Any exception here is
    ''' swallowed, so the form still opens with the designer's dates.
    ''' </summary>
    Private Sub frmMemberHoursReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            lblSelect.Visible = True

            SetDefaultDates()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets the pickers to January 1 through December 31 of the current year. The dates are
    ''' built from the year number. If setting them fails, the pickers keep their designer values
    ''' and a Date Error box is shown.
    ''' </summary>
    Private Sub SetDefaultDates()

        Try

            ' Reading the clock once keeps both ends in the same year, even if this runs across
            ' midnight at year end.
            Dim Today As Date = Now.Date

            Dim StartDate As Date = New Date(Today.Year, 1, 1)

            Dim EndDate As Date = New Date(Today.Year, 12, 31)

            StartDateTimePicker.Value = StartDate

            EndDateTimePicker.Value = EndDate

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Runs the whole report pipeline synchronously on the UI thread: set parameters, rebuild the
    ''' table rows, count, fill the dataset, render. Each helper shows its own error box and
    ''' returns, so a failing step does not stop the later ones.
    ''' </summary>
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        ' Run the report again

        Try

            Cursor = Cursors.WaitCursor

            lblSelect.Visible = True

            lblSelect.Text = "Please Wait...  Generating Report"

            ' Forces the label and wait cursor to paint before the long database work blocks the
            ' message loop; without it the old screen would stay frozen until the report finishes.
            Me.Refresh()

            ' The station name is read from the main menu's label text at the moment of refresh.
            Dim StationParameter As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            Dim StartDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", StartDateTimePicker.Value)

            Dim EndDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", EndDateTimePicker.Value)

            Dim StartDate As Date = StartDateTimePicker.Value           ' Set start date for the report entries

            Dim EndDate As Date = EndDateTimePicker.Value               ' Set end date for the report entries

            ' Parameters are set one call at a time. The count parameters are added later by the
            ' Count methods, so the report receives all of them before RefreshReport.
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParameter})

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StartDateParameter})

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {EndDateParameter})

            ' The delete must come before the inserts; otherwise rows from earlier refreshes would
            ' pile up and members would be counted again on each run.
            DeleteMemberPointsTable()

            UpdateMemberPointsTableWithIncidents()

            UpdateMemberPointsTableWithIncidentsNERIS()

            UpdateMemberPointsTableWithEvents()

            ' Runs after the activity inserts, so every listed member gets one extra row whether
            ' or not they have any activity in the range.
            InsertMembersIntoMemberPointsReportTable()

            ' Reset before counting because CountIncidentsNERIS adds to IncidentCount and
            ' CountMisc sums all four; leftovers from a prior run would otherwise leak into this
            ' report.
            IncidentCount = 0

            DrillCount = 0

            MeetingCount = 0

            MiscCount = 0

            TotalCount = 0

            ' Order matters: CountIncidents assigns IncidentCount, CountIncidentsNERIS then adds
            ' to it, and CountMisc must be last because it computes the total from the other three
            ' counts.
            CountIncidents()

            CountIncidentsNERIS()

            CountDrills()

            CountMeetings()

            CountMisc()

            ' Loads only this customer's rows, which were just rebuilt by the steps above, into
            ' the dataset the report is bound to.
            Me.MemberPointsReportTableAdapter.Fill(Me.DataDemonDataSet.MemberPointsReport, GlobalCustomerID)

            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)                                        ' set report to display page size

            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent

            Me.ReportViewer1.ZoomPercent = 100

            Me.ReportViewer1.RefreshReport()

            ' Hides the label on success and restores its prompt text so it reads correctly the
            ' next time it is shown.
            lblSelect.Visible = False

            lblSelect.Text = "Select start and end dates to generate report"

            Cursor = Cursors.Default

        Catch ex As Exception
            ' On failure the label stays visible but goes back to the prompt text in place of the
            ' wait message.
            lblSelect.Text = "Select start and end dates to generate report"

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Removes only the rows tagged with the current customer ID, leaving other customers' rows in
    ''' the shared table untouched.
    ''' </summary>
    Private Sub DeleteMemberPointsTable()
        ' Delete all records in the Member Points table that are for this customer

        ' This deletes both Incidents and Events from the Member Points table

        Try

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            Query = "DELETE FROM MemberPointsReport WHERE Customers_CustomerID = @CustomerID"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            MySqlConn.Open()

            command.ExecuteNonQuery()       ' Execute the MySQL saved to "Query"

            MySqlConn.Close()

            MySqlConn.Dispose()

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Deleting Records", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Adds one row per IncidentAttendance record whose incident's DispatchDateNFIRS falls inside
    ''' the picked range, inclusive of both whole days.
    ''' </summary>
    Private Sub UpdateMemberPointsTableWithIncidents()
        ' Explanation multiple where 

        ' Where a = 'x' AND/OR b = 'y'

        'Where         Is the query identifier 
        'a = 'x"       Is a comparison where 'a' is the item in the table 'x' is the selected item from the drop down list
        'AND           Is the Boolean operator connecting two comparisons


        ' This updates the Member Points table with Incidents

        Try
            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            ' The slashes are quoted so they stay literal slashes instead of the culture's date
            ' separator. Appending midnight to the start and 23:59:59 to the end makes the BETWEEN
            ' cover both whole days. For example, start and end on the same day match everything
            ' from 00:00:00 to 23:59:59 that day.
            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd ") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            ' Incidents whose DispatchDateNFIRS falls in the range are added, one row per
            ' attending member, with Activity set to 'Incidents' and no Hours.
            Query = "INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Activity, EventDate, Customers_CustomerID ) SELECT  MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, 'Incidents', Incidents.DispatchDateNFIRS, Incidents.Customers_CustomerID FROM Incidents INNER JOIN IncidentAttendance ON Incidents.IncidentID = IncidentAttendance.Incidents_IncidentID INNER JOIN MemberInformation ON IncidentAttendance.MemberInformation_MemberID = MemberInformation.MemberID WHERE (Incidents.Customers_CustomerID = @CustomerID) AND (Incidents.DispatchDateNFIRS BETWEEN @StartDate AND @EndDate)"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            command.ExecuteNonQuery()       ' Execute the MySQL saved to "Query"

            MySqlConn.Close()

            MySqlConn.Dispose()

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Updating Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Same job as the Incidents insert, but reads incidents from the NERIS incident table and
    ''' dates them by its DispatchDate. Those rows are also given the Activity value 'Incidents'.
    ''' </summary>
    Private Sub UpdateMemberPointsTableWithIncidentsNERIS()
        ' Explanation multiple where 

        ' Where a = 'x' AND/OR b = 'y'

        'Where         Is the query identifier 
        'a = 'x"       Is a comparison where 'a' is the item in the table 'x' is the selected item from the drop down list
        'AND           Is the Boolean operator connecting two comparisons


        ' This updates the Member Points table with Incidents

        Try
            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd ") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            ' The join to the unit response table repeats a member's row once per unit response on
            ' the incident. The GROUP BY on incident and member collapses those back to one row
            ' per member per incident, so an incident with three unit responses still gives each
            ' attendee one row.
            Query = "INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Activity, EventDate, Customers_CustomerID )
                                 SELECT  MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, 
		                         'Incidents', NERIS_core_mod_incident.DispatchDate, NERIS_core_mod_incident.Customers_CustomerID
                                 FROM NERIS_core_mod_incident 
                                 INNER JOIN IncidentAttendance ON NERIS_core_mod_incident.IncidentID = IncidentAttendance.NERIS_core_mod_incident_IncidentID 
                                 INNER JOIN NERIS_mod_unit_response ON NERIS_core_mod_incident.IncidentID = NERIS_mod_unit_response.Incident_IncidentID
                                 INNER JOIN MemberInformation ON IncidentAttendance.MemberInformation_MemberID =  MemberInformation.MemberID
                                 WHERE (NERIS_core_mod_incident.Customers_CustomerID = @CustomerID) AND (NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate)
                                 GROUP BY NERIS_core_mod_incident.IncidentID, MemberInformation.MemberID "

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            command.ExecuteNonQuery()       ' Execute the MySQL saved to "Query"

            MySqlConn.Close()

            MySqlConn.Dispose()

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Updating Incidents NERIS", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Adds one row per AttendanceLink record for events in the range. Unlike the incident inserts,
    ''' this fills Hours, taken from the link's CreditHours.
    ''' </summary>
    Private Sub UpdateMemberPointsTableWithEvents()
        ' Explanation multiple where 

        ' Where a = 'x' AND/OR b = 'y'

        'Where         Is the query identifier 
        'a = 'x"       Is a comparison where 'a' is the item in the table 'x' is the selected item from the drop down list
        'AND           Is the Boolean operator connecting two comparisons


        ' This updates the Member Points table with Events

        Try
            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd ") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            ' Activity is copied from the event's EventType, so each event row carries whatever
            ' type text the event was saved with.
            Query = "INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Activity, Hours, EventDate, Customers_CustomerID ) SELECT  MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, Attendance.EventType, AttendanceLink.CreditHours, Attendance.EventDate, Attendance.Customers_CustomerID FROM Attendance INNER JOIN AttendanceLink ON Attendance.EventID = AttendanceLink.Attendance_EventID INNER JOIN MemberInformation ON AttendanceLink.MemberInformation_MemberID = MemberInformation.MemberID WHERE (Attendance.Customers_CustomerID = @CustomerID) AND (Attendance.EventDate BETWEEN @StartDate AND @EndDate)"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            command.ExecuteNonQuery()       ' Execute the MySQL saved to "Query"

            MySqlConn.Close()

            MySqlConn.Dispose()

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Updating Events", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Gives every member with a listed status a row, so members with no incidents or events still
    ''' appear in the report.
    ''' </summary>
    Private Sub InsertMembersIntoMemberPointsReportTable()

        ' This insert all members at the station into the Member Points Report table

        ' This is used to insert members into the table that did not attend any incidents or events

        Try

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            ' Only the seven statuses named here are included; a member with any other Status
            ' value gets no row from this insert. These rows have the Activity value 'Drills' and
            ' no EventDate or Hours.
            Query = "INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Activity, Customers_CustomerID ) " &
                "SELECT  MemberID, IDNumber, LastName, FirstName, MI,Suffix, 'Drills', Customers_CustomerID FROM  MemberInformation " &
             "WHERE (Customers_CustomerID = @CustomerID) AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL' OR Status = 'ASSOCIATE' OR Status = 'CAREER'  OR Status = 'SUPPORT STAFF')"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            MySqlConn.Open()

            command.ExecuteNonQuery()       ' Execute the MySQL saved to "Query"

            MySqlConn.Close()

            MySqlConn.Dispose()

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Inserting All Members", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Counts incident records, not attendance rows, for the range. It assigns IncidentCount rather
    ''' than adding to it, so it must run before CountIncidentsNERIS.
    ''' </summary>
    Public Sub CountIncidents()

        ' Get the total number of incidents in the date range selected

        Try

            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            Query = "SELECT Count(*) FROM Incidents " &
                     "WHERE Customers_CustomerID = @CustomerID " &
                     "AND DispatchDateNFIRS BETWEEN @StartDate " &
                     "AND @EndDate"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            ' Count(*) always returns one row, so with no matching incidents this stores 0.
            IncidentCount = CType(command.ExecuteScalar(), Integer)

            MySqlConn.Close()

            command.Dispose()

            MySqlConn.Dispose()

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Counting Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Adds the NERIS incident count to IncidentCount from CountIncidents and sends the combined
    ''' figure as the incident parameter. For example, 12 incidents in the Incidents table plus 3
    ''' NERIS incidents gives 15.
    ''' </summary>
    Public Sub CountIncidentsNERIS()

        ' Get the total number of incidents in the date range selected

        Try

            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            Query = "SELECT Count(*) FROM NERIS_core_mod_incident " &
                     "WHERE Customers_CustomerID = @CustomerID " &
                     "AND DispatchDate BETWEEN @StartDate " &
                     "AND @EndDate"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            ' Adds rather than assigns, so IncidentCount must hold the CountIncidents result
            ' before this runs.
            IncidentCount += command.ExecuteScalar()

            MySqlConn.Close()

            command.Dispose()

            MySqlConn.Dispose()

            ' The incident parameter is set here, after both incident sources are counted, rather
            ' than in CountIncidents, so the report receives the combined total.
            Dim IncidentCountParameter As New Microsoft.Reporting.WinForms.ReportParameter("IncidentCountParameter", IncidentCount)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {IncidentCountParameter})

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Counting Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Counts drill events themselves (not attendees) in the Attendance table for the range, and
    ''' passes the number to the report.
    ''' </summary>
    Public Sub CountDrills()

        ' Get the total number of drills held in the date range selected


        Try

            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            ' The match is exact on the EventType text 'Drills'. Events saved with any other type
            ' text are not counted in this or any other category.
            Query = "SELECT Count(*) FROM Attendance " &
                     "WHERE Customers_CustomerID = @CustomerID " &
                     " AND  EventType = 'Drills'" &
                     " AND EventDate Between @StartDate " &
                     "AND @EndDate"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            DrillCount = CType(command.ExecuteScalar(), Integer)

            MySqlConn.Close()

            command.Dispose()

            MySqlConn.Dispose()

            Dim DrillCountParameter As New Microsoft.Reporting.WinForms.ReportParameter("DrillCountParameter", DrillCount)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {DrillCountParameter})

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Counting Drills", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Counts events whose EventType is exactly 'Monthly Meeting' in the range, and passes the
    ''' number to the report.
    ''' </summary>
    Public Sub CountMeetings()

        ' Get the total number of Meetings in the date range selected


        Try

            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            Query = "SELECT Count(*) FROM Attendance " &
                     "WHERE Customers_CustomerID = @CustomerID " &
                     " AND  EventType = 'Monthly Meeting'" &
                     " AND EventDate Between @StartDate " &
                     "AND @EndDate"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            MeetingCount = CType(command.ExecuteScalar(), Integer)

            MySqlConn.Close()

            command.Dispose()

            MySqlConn.Dispose()

            Dim MeetingCountParameter As New Microsoft.Reporting.WinForms.ReportParameter("MeetingCountParameter", MeetingCount)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MeetingCountParameter})

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Counting Meetins", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Counts events whose EventType is exactly 'Miscellaneous', then computes and sends the grand
    ''' total. Because the total is built here, this must be the last count called.
    ''' </summary>
    Public Sub CountMisc()

        ' Get the total number of Miscellaneous Events in the date range selected

        Try

            Dim StartDateTimeSearchString As String
            Dim EndDateTimeSearchString As String

            StartDateTimeSearchString = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 00:00:00"

            EndDateTimeSearchString = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            Dim MySqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            Dim Query As String

            Query = "SELECT Count(*) FROM Attendance " &
                     "WHERE Customers_CustomerID = @CustomerID " &
                     " AND  EventType = 'Miscellaneous'" &
                     " AND EventDate Between @StartDate " &
                     "AND @EndDate"

            Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(Query, MySqlConn)

            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDateTimeSearchString)
            command.Parameters.AddWithValue("@EndDate", EndDateTimeSearchString)

            MySqlConn.Open()

            MiscCount = CType(command.ExecuteScalar(), Integer)

            MySqlConn.Close()

            command.Dispose()

            MySqlConn.Dispose()

            Dim MiscCountParameter As New Microsoft.Reporting.WinForms.ReportParameter("MiscCountParameter", MiscCount)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MiscCountParameter})

            ' For example, 15 incidents, 4 drills, 2 meetings and 1 miscellaneous event give a
            ' total of 22. Event types other than the three counted are not part of the total.
            TotalCount = IncidentCount + DrillCount + MeetingCount + MiscCount

            Dim TotalCountParameter As New Microsoft.Reporting.WinForms.ReportParameter("TotalCountParameter", TotalCount)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {TotalCountParameter})

        Catch ex As Exception

            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error Counting Miscellaneous", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Handles the form's wheel event and only raises the flag; the flag takes effect when the
    ''' viewer next raises PageNavigation.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' Scroll up and down on the report to get the next page

        MouseScroll = True

    End Sub

    ''' <summary>
    ''' The flag is consumed by the first page change after a wheel event, so only that one change
    ''' is cancelled. Later page changes proceed normally until the wheel turns again.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        ' Scroll up and down on the report to get the next page

        Try

            If MouseScroll = True Then

                MouseScroll = False

                e.Cancel = True

            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Restores the normal cursor on the report selector form so its tree can be used again once
    ''' this viewer closes.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed

        ' This allows you to get back anc click on an item on the tree view after viewing the report

        Try

            frmReportSelectorTree.Cursor = Cursors.Default

        Catch ex As Exception

            Cursor = Cursors.Default

        End Try

        ' Disposes this form after it closes, so a new instance is needed to show the report
        ' again.
        MyBase.Dispose()

    End Sub


End Class
