' Builds a LOSAP points report for a chosen date range by recomputing this customer's rows in the
' LosapReportCapped table on the server, then filling and rendering them. Loading only presets the
' pickers to the current year. The refresh click sets the report parameters and calls
' RebuildLosapTable, which runs five statements in order through RunReportQuery. It then fills
' LosapReportCapped for the logged-in customer. Every statement is scoped by the same customer ID
' and date bounds, and each runs on its own connection. The MouseScroll flag ties the wheel
' handler to page navigation.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

''' <summary>
''' LOSAP points of every member for the chosen dates, each activity capped at the department's
''' maximum annual credit. Rebuilds this customer's rows in LosapReportCapped, then fills them.
''' </summary>
Public Class frmLosapReportViewer

    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub frmLosapReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True
            SetDefaultDates()
        Catch
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            ' January 1 through December 31 of the current year.
            Dim CurrentDate As Date = Now.Date
            Dim Start_Date As Date = New Date(CurrentDate.Year, 1, 1)
            Dim End_Date As Date = New Date(CurrentDate.Year, 12, 31)
            StartDateTimePicker.Value = Start_Date
            EndDateTimePicker.Value = End_Date
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Forces a repaint so the wait text shows before the rebuild and fill block the UI
            ' thread.
            Refresh()

            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateParameter As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDateParameter As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            ' 00:00:00 on the start date and 23:59:59 on the end date keep both whole days.
            Dim Sdate As Date = StartDateTimePicker.Value.ToString("yyyy-MM-dd") + " 00:00:00"
            ' Both strings convert implicitly to Date values that keep their times and reach the
            ' server as parameters, so BETWEEN includes an event at 18:00 on the end date.
            Dim EDate As Date = EndDateTimePicker.Value.ToString("yyyy-MM-dd") + " 23:59:59"

            ReportViewer1.LocalReport.SetParameters(StationParameter)
            ReportViewer1.LocalReport.SetParameters(StartDateParameter)
            ReportViewer1.LocalReport.SetParameters(EndDateParameter)

            ' The rebuild must finish before the fill below, which reads whatever rows it left; a
            ' failed step inside it has already shown its own message.
            RebuildLosapTable(Sdate, EDate)

            ' Reads this customer's rows back, the capped points included.
            LosapReportCappedTableAdapter.Fill(DataDemonDataSet.LosapReportCapped, GlobalCustomerID)

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"

        Catch ex As Exception
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds this customer's rows in LosapReportCapped for the chosen dates: one row per member
    ''' and activity with the points earned, the department's maximum annual credit for that
    ''' activity from MaxLosapCredit (frmLosapSetup) as Limit, and CappedPoints, the points cut
    ''' down to the limit. An activity without a limit keeps all its points. Event types map to
    ''' the setup's columns; the two custom types match by name; incidents use the Fire / Rescue
    ''' Calls limit.
    ''' </summary>
    Private Sub RebuildLosapTable(StartDate As Date, EndDate As Date)
        ' Clearing the customer's old rows first keeps a second refresh from adding a second set.
        RunReportQuery("DELETE FROM LosapReportCapped WHERE Customers_CustomerID = @CustomerID", StartDate, EndDate, "Error Deleting Records")

        ' One row per member and event type: three Drills events worth 10, 10 and 5 points give
        ' that member a Drills row with Points 25. Limit and CappedPoints are left for the updates
        ' below.
        RunReportQuery("INSERT INTO LosapReportCapped ( Customers_CustomerID, Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Activity, Points ) " &
                       "SELECT Attendance.Customers_CustomerID, MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, " &
                       "Attendance.EventType, SUM(Attendance.LosapPoints) " &
                       "FROM Attendance INNER JOIN AttendanceLink ON Attendance.EventID = AttendanceLink.Attendance_EventID " &
                       "INNER JOIN MemberInformation ON AttendanceLink.MemberInformation_MemberID = MemberInformation.MemberID " &
                       "WHERE (Attendance.Customers_CustomerID = @CustomerID) AND (Attendance.EventDate BETWEEN @StartDate AND @EndDate) " &
                       "GROUP BY MemberInformation.MemberID, Attendance.EventType", StartDate, EndDate, "Error Updating Events")

        ' Incidents attended in the range become one 'Incidents' row per member that sums each
        ' incident's AttendancePoints; this literal matches the CASE branch that reads the Fire
        ' column.
        RunReportQuery("INSERT INTO LosapReportCapped ( Customers_CustomerID, Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Activity, Points ) " &
                       "SELECT NERIS_core_mod_incident.Customers_CustomerID, MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, " &
                       "'Incidents', SUM(NERIS_core_mod_incident.AttendancePoints) " &
                       "FROM NERIS_core_mod_incident INNER JOIN IncidentAttendance ON NERIS_core_mod_incident.IncidentID = IncidentAttendance.NERIS_core_mod_incident_IncidentID " &
                       "INNER JOIN MemberInformation ON IncidentAttendance.MemberInformation_MemberID = MemberInformation.MemberID " &
                       "WHERE (NERIS_core_mod_incident.Customers_CustomerID = @CustomerID) AND (NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate) " &
                       "GROUP BY MemberInformation.MemberID", StartDate, EndDate, "Error Updating Incidents")

        ' Simple CASE branches are tried in order, so a custom name equal to a built-in type such
        ' as 'Drills' takes the built-in column, and an activity matching nothing gets NULL. Limit
        ' is backquoted because LIMIT is a MySQL keyword. If the customer has no MaxLosapCredit
        ' row, the join matches nothing and no row is changed.
        RunReportQuery("UPDATE LosapReportCapped INNER JOIN MaxLosapCredit ON LosapReportCapped.Customers_CustomerID = MaxLosapCredit.Customers_CustomerID " &
                       "SET LosapReportCapped.`Limit` = CASE LosapReportCapped.Activity " &
                       "WHEN 'Drills' THEN MaxLosapCredit.Drills WHEN 'Training' THEN MaxLosapCredit.Training WHEN 'Monthly Meeting' THEN MaxLosapCredit.Meetings " &
                       "WHEN 'Miscellaneous' THEN MaxLosapCredit.Misc WHEN 'Stand-By' THEN MaxLosapCredit.StandBy WHEN 'Fire Prevention' THEN MaxLosapCredit.FirePrevention " &
                       "WHEN 'Disability' THEN MaxLosapCredit.Disability WHEN 'Military Service' THEN MaxLosapCredit.Military WHEN 'Incidents' THEN MaxLosapCredit.Fire " &
                       "WHEN MaxLosapCredit.Custom1_Name THEN MaxLosapCredit.Custom1_MaxCredit WHEN MaxLosapCredit.Custom2_Name THEN MaxLosapCredit.Custom2_MaxCredit END " &
                       "WHERE LosapReportCapped.Customers_CustomerID = @CustomerID", StartDate, EndDate, "Error Reading LOSAP Limits")

        ' Continuing the example, a Drills limit of 20 gives CappedPoints 20, a limit of 30 leaves
        ' 25, and a NULL limit keeps all 25 points.
        RunReportQuery("UPDATE LosapReportCapped SET CappedPoints = IF(`Limit` IS NULL, Points, LEAST(Points, `Limit`)) WHERE Customers_CustomerID = @CustomerID", StartDate, EndDate, "Error Capping LOSAP Points")
    End Sub

    ''' <summary>
    ''' Runs one statement for this customer and the chosen dates. An error is shown and the steps
    ''' after it still run.
    ''' </summary>
    Private Sub RunReportQuery(Query As String, StartDate As Date, EndDate As Date, ErrorTitle As String)
        Try
            ' A new connection per statement; all three parameters are bound even when the
            ' statement uses only @CustomerID.
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim command As MySqlCommand = New MySqlCommand(Query, MySqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDate)
            command.Parameters.AddWithValue("@EndDate", EndDate)
            MySqlConn.Open()
            command.ExecuteNonQuery()
            MySqlConn.Close()
            command.Dispose()
            MySqlConn.Dispose()
        Catch ex As Exception
            ' Restores this form's cursor before the message box titled for the failing step.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' A page change with no wheel event before it is left alone.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The first page change after each wheel event is cancelled once.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resets the report selector's cursor, ignoring any error, then disposes this form.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
