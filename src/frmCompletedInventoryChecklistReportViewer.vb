' Shows a local report of completed inventory checklists for the logged-in customer over a chosen
' date range. On load, the date pickers default to the current calendar year. The refresh button
' passes station and date parameters to the report, fills the dataset through the table adapter,
' then renders the report at 100% in print layout. A flag set by mouse-wheel events lets the
' page-navigation handler cancel the next page change, so scrolling does not flip pages.
Imports Microsoft.Reporting.WinForms

Public Class frmCompletedInventoryChecklistReportViewer
    ''' <summary>
    ''' Both values are copied from the login form once, when this form is constructed, so later
    ''' changes there are not seen here.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim GlobalMemberID As String = String.Empty
    Dim IDNumber As String = String.Empty
    ''' <summary>
    ''' Set by the form's mouse-wheel handler and cleared by the next page-navigation event, which
    ''' that event then cancels.
    ''' </summary>
    Private MouseScroll As Boolean = False

    Private Sub frmCompletedInventoryChecklistReportViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            lblselect.Visible = True
            SetDefaultDates()
        Catch
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            Dim CurrentDate As Date = Now.Date
            ' Builds 1 January and 31 December of the current year from numeric year, month
            ' and day values.
            Dim StartDate As Date = New Date(CurrentDate.Year, 1, 1)
            Dim EndDate As Date = New Date(CurrentDate.Year, 12, 31)
            StartDateTimePicker.Value = StartDate
            EndDateTimePicker.Value = EndDate
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As System.Object, e As System.EventArgs) Handles RefreshButton.Click

        Try
            lblselect.Visible = True
            lblselect.Text = "Please Wait...  Generating Report"
            ' Repaints the form so the wait message shows before the blocking fill and render
            ' steps run.
            Me.Refresh()
            Dim Station As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateConverted As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDateConverted As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            Dim StartDate As Date = StartDateTimePicker.Value
            ' Moves the end to 23:59:59 of the chosen day so the whole day passes the query
            ' filter. For example, a picked 31 December becomes 31 December 23:59:59. The report
            ' parameter keeps the raw picker value.
            Dim EndDate As Date = CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59")
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Station})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDateConverted})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDateConverted})
            ' CInt throws on a non-numeric customer ID, which lands in the error message box
            ' below.
            CompletedChecklistReportTableAdapter.Fill(DataDemonDataSet.CompletedChecklistReport, CInt(GlobalCustomerID), StartDate, EndDate)
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
            lblselect.Visible = False
            lblselect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' With no preceding wheel event, navigation from the viewer's toolbar goes ahead
            ' normally.
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True 'Cancel page forward/back going on by scroll mouse
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmMembers.Cursor = Cursors.Default
        Catch
        End Try
        Dispose()
    End Sub

End Class
