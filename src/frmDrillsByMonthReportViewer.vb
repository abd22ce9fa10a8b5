Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class frmDrillsByMonthReportViewer
    ''' <summary>
    ''' These are copied once when the form is created, so later logins are not seen.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False
    Private Sub rptDrillsByMonthReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblselect.Visible = True
            SetDefaultDates()
        Catch
        End Try
    End Sub
    Private Sub SetDefaultDates()
        Try
            'get current day to reset calendar month - this ensures selected dates rather than current date
            Dim CurrentDate As Date = Now.Date
            ' The dates are built from year, month and day, so the year 2024 gives 1 January 2024
            ' and 31 December 2024 whatever the regional date order.
            Dim Start_Date As Date = New Date(CurrentDate.Year, 1, 1)
            Dim End_Date As Date = New Date(CurrentDate.Year, 12, 31)
            StartDateTimePicker.Value = Start_Date
            EndDateTimePicker.Value = End_Date
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error",
        MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try 'generate report
            lblselect.Visible = True
            lblselect.Text = "Please Wait...  Generating Report"
            ' Repaint now so the wait notice shows before Fill blocks the UI thread.
            Me.Refresh()


            Dim SelectedStation As String = frmMainMenu.lblCurrentStation.Text
            Dim userCriteria1 As New ReportParameter("StationParameter", SelectedStation)
            Dim userCriteria2 As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim userCriteria3 As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            Dim Start_Date As Date = StartDateTimePicker.Value
            Dim End_Date As Date = EndDateTimePicker.Value

            ' The parameters must be set before RefreshReport, which reads them.
            ReportViewer1.LocalReport.SetParameters(userCriteria1)
            ReportViewer1.LocalReport.SetParameters(userCriteria2)
            ReportViewer1.LocalReport.SetParameters(userCriteria3)
            ' Rows are limited to this account and date range; ClearBeforeFill replaces the rows
            ' of any earlier run.
            Me.EventAttendanceReportTableAdapter.Fill(Me.DataDemonDataSet.EventAttendanceReport, GlobalCustomerID, StartDateTimePicker.Value, EndDateTimePicker.Value)

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
            lblselect.Visible = False
            ' Restore the prompt text so the label can be shown again later.
            lblselect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            lblselect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report",
       MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ReportViewer_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub
    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The first page change after a wheel event is cancelled once.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Try
            'safety code to reset cursor in case report viewer form is closed while form is still processing and cursor is shown as busy signal
            'turns back to pointer instead of hour glass
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub
End Class
