''' <summary>
''' Shows a deficient inventory checklist report for a date range the user picks, defaulting that
''' range to the current calendar year on load. Clicking refresh passes the current station and both
''' dates to the local report, fills the dataset for the customer ID from the login form, and
''' renders the report in print layout at 100 percent. A flag set by mouse-wheel events on the form
''' cancels the viewer's next page navigation. Closing the form resets another form's cursor and
''' disposes this one.
''' </summary>
Public Class frmDeficientInventoryChecklistReportViewer
    ''' <summary>
    ''' Field initializers run once when the form is built, so later changes to the login form's
    ''' values are not seen here.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim GlobalMemberID As String = String.Empty
    Dim IDNumber As String = String.Empty
    Dim MouseScroll As Boolean = False

    Private Sub frmDeficientInventoryChecklistReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblselect.Visible = True
            ' Set default dates to the current year
            SetDefaultDates()
            ' DO NOT automatically load the report
            ' User must select dates and click RefreshButton to generate the report
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub SetDefaultDates()
        Try
            ' Set default start date to January 1 of current year and end date to December 31 of current year
            Dim Now_Date As Date = Now.Date
            ' Built from numeric parts, so the current culture does not affect the dates.
            Dim Start As Date = New Date(Now_Date.Year, 1, 1)
            Dim EndDate As Date = New Date(Now_Date.Year, 12, 31)
            StartDateTimePicker.Value = Start
            EndDateTimePicker.Value = EndDate
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        ' Proceed to load the report
        Try
            lblselect.Visible = True
            lblselect.Text = "Please Wait...  Generating Report"
            ' Repaints the form now, so the wait message shows before the fill below blocks the UI
            ' thread.
            Refresh()
            Dim stationParameter As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ' CStr formats the date with the current culture, so the report receives it as text in
            ' that format.
            Dim startDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))
            Dim endDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", CStr(EndDateTimePicker.Value))
            Dim StartingDate As Date = StartDateTimePicker.Value
            Dim EndingDate As Date = EndDateTimePicker.Value
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {stationParameter})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {startDateParameter})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {endDateParameter})

            ' The end bound is moved to 23:59:59 of the chosen day, so rows from that whole day
            ' are included: an end date picked at 14:00 becomes 23:59:59 of that same date. CInt
            ' throws on a non-numeric customer ID, and the Catch below reports it.
            DeficientChecklistReportTableAdapter.Fill(DataDemonDataSet.DeficientChecklistReport, CInt(GlobalCustomerID), StartDateTimePicker.Value, CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59"))
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
            lblselect.Visible = False
            ' The text is reset for the next time the label is shown.
            lblselect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This handles the form's own wheel event, not the viewer's.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' One navigation is cancelled after each mouse wheel event on the form.
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Any error from resetting the other form's cursor is ignored, so Dispose still runs.
            frmMembers.Cursor = System.Windows.Forms.Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub
End Class
