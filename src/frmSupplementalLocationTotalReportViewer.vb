' Shows a local report of NERIS incident records for the logged-in customer over a chosen date
' range. On load, the date pickers default to the current calendar year. The refresh button sends
' the station, date and detail parameters to the report, fills the dataset through the table
' adapter, then redraws in print layout at 100 percent. A mouse-wheel flag lets the next
' page-navigation event be cancelled. Closing the form resets the selector tree's cursor and
' disposes the form.
Imports Microsoft.Reporting.WinForms


Public Class frmSupplementalLocationTotalReportViewer
    ''' <summary>
    ''' Read from the login form when this form is created, and later converted with CInt, so a
    ''' non-numeric value makes refresh fail and show an error box.
    ''' </summary>
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False
    Private Sub frmSupplementalLocationTotalReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True

            SetDefaultDates()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            Dim currentDateTime As DateTime = Now.Date
            ' Covers January 1 through December 31 of whatever year the clock reports.
            Dim startDate As DateTime = New Date(currentDateTime.Year, 1, 1)
            Dim endDate As DateTime = New Date(currentDateTime.Year, 12, 31)

            StartDateTimePicker.Value = startDate
            EndDateTimePicker.Value = endDate
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Forces the wait message to paint before the blocking fill and render below.
            Me.Refresh()

            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateParameter As New ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))
            Dim EndDateParameter As New ReportParameter("EndDateParameter", CStr(EndDateTimePicker.Value))
            Dim ShowDetailsParameter As New ReportParameter("ShowDetailsParameter", ShowDetailsComboBox.Text)
            ' Rebuilding the dates as midnight and 23:59:59 makes the query include the whole end
            ' day; CDate parses the text using the current culture.
            Dim startDate As DateTime = CDate(StartDateTimePicker.Value.ToString("yyyy-MM-dd") & " 00:00:00")
            Dim endDate As DateTime = CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59")

            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDateParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDateParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ShowDetailsParameter})

            NERIS_Incident_ReportsTableAdapter.Fill(DataDemonDataSet.NERIS_Incident_Reports, CInt(GlobalCustomerID), startDate, endDate)


            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            ' The label is hidden only on success; on failure it stays visible with the prompt
            ' text restored.
            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub
    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Each wheel event on the form cancels only one navigation, because the flag is
            ' cleared as it is consumed.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception

        End Try
        Me.Dispose()
    End Sub

End Class
