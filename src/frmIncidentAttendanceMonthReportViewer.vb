' Shows an incident attendance report for a chosen date range. On load, the two date pickers are
' set to the current calendar year. The refresh button passes the station and dates to the report
' as parameters, fills the dataset for the customer ID read from frmLogin, and redraws the viewer.
' A wheel event sets a flag that the page-navigation handler uses to cancel one page change.
Imports Microsoft.Reporting.WinForms
Public Class frmIncidentAttendanceMonthReportViewer
    ''' <summary>
    ''' Both values are copied from frmLogin once, when the form is created, so later changes there
    ''' are not seen here.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set by the wheel handler and cleared by the page-navigation handler.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub rptIncidentAttendanceMonthReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            lblSelect.Visible = True
            SetDefaultDates()
        Catch

        End Try
    End Sub

    Private Sub SetDefaultDates()

        Try
            Dim CurrentDate As DateTime = Now().Date
            Dim CurrentYear As String = CurrentDate.ToString("yyyy")
            Dim FirstDay As String
            Dim LastDay As String

            ' Under the invariant culture these strings are read as month/day/year, so the range
            ' is 1 January to 31 December whatever the machine's culture.
            FirstDay = "1/1/" & CurrentYear
            Dim StartDate As Date = Convert.ToDateTime(FirstDay, Globalization.CultureInfo.InvariantCulture)
            LastDay = "12/31/" & CurrentYear
            Dim EndDate As Date = Convert.ToDateTime(LastDay, Globalization.CultureInfo.InvariantCulture)


            StartDateTimePicker.Value = StartDate
            EndDateTimePicker.Value = EndDate

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait message shows before the fill blocks the form.
            Refresh()

            Dim rvStaiton As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim rvStartDate As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim rvEndDate As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)

            ' Widens the picked days to whole days, so rows at any time on the end day fall inside
            ' the range.
            Dim StartDateDate As Date = CDate(StartDateTimePicker.Value.ToString("yyyy-MM-dd") & " 00:00:00")
            Dim EndDateDate As Date = CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59")

            ReportViewer1.LocalReport.SetParameters(rvStaiton)
            ReportViewer1.LocalReport.SetParameters(rvStartDate)
            ReportViewer1.LocalReport.SetParameters(rvEndDate)

            ' The query uses the widened bounds, while the report parameters get the raw picker
            ' values.
            IncidentAttendanceReportTableAdapter.Fill(DataDemonDataSet.IncidentAttendanceReport, GlobalCustomerID, StartDateDate, EndDateDate)

            'This sets the viewer to page mode
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            ' The label stays visible with the prompt text after a failure.
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        MouseScroll = True

    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' A wheel event on the form cancels the next page change once.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
            'do nothing
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        ' Disposes the form once it has closed.
        MyBase.Dispose()

    End Sub
 
End Class
