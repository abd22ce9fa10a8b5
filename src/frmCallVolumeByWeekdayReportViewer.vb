' Shows an incident report for the logged-in customer over a chosen date range. Loading the form
' presets the two date pickers to the current calendar year. The refresh button sends the station
' and date parameters to the report, fills the incident table for whole days, then redraws the
' viewer. Closing the form resets the selector form's cursor and disposes this form.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Public Class frmCallVolumeByWeekdayReportViewer
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmCallVolumeReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True
            SetDefaultDates()
        Catch
            'do nothing
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            Dim StartDate As Date
            Dim EndDate As Date

            Dim dt As Date = Now.Date
            ' Covers the current year from its first day to its last.
            StartDate = New Date(dt.Year, 1, 1)
            EndDate = New Date(dt.Year, 12, 31)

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
            ' Repaints now so the wait message is visible before the blocking fill.
            Me.Refresh()

            Dim StationParameter As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))
            Dim EndDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", CStr(EndDateTimePicker.Value))
            ' The start is taken at midnight and the end at 23:59:59, so records from any time on
            ' the chosen end day fall inside the range.
            Dim StartDateTime As DateTime = CDate(StartDateTimePicker.Value.ToString("yyyy-MM-dd") + " 00:00:00")
            Dim EndDateTime As DateTime = CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") + " 23:59:59")
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDateParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDateParameter})

            Me.NERIS_Incident_ReportsTableAdapter.Fill(Me.DataDemonDataSet.NERIS_Incident_Reports, CInt(GlobalCustomerID), StartDateTime, EndDateTime)
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            ' On success the label is hidden and its prompt text is restored for the next run.
            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            ' On failure the label stays visible and shows the prompt again instead of the wait
            ' text.
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        'To change cursor back to original value
        Try
            ' Any error from this reset is ignored so closing the form still goes on.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
            'do nothing
        End Try

        'Dispose form so that reload will be called next time
        Me.Dispose()
    End Sub
End Class
