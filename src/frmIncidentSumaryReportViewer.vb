' Shows an incident summary report for a chosen date range. On load the pickers default to the
' current calendar year. The refresh button passes station and date parameters to the local
' report, fills the incident table for the logged-in customer across whole days, then renders the
' report in print layout. A flag shared by the mouse-wheel and page-navigation handlers stops
' wheel scrolling from turning pages.
Imports Microsoft.Reporting.WinForms
Public Class frmIncidentSumaryReportViewer

    ''' <summary>
    ''' Read once, when this form instance is created, so a later change to the login value is not
    ''' seen here.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub rptIncidentSumaryReportViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            lblSelect.Visible = True

            SetDefaultDates()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub SetDefaultDates()
        Try
            ' The date part only, so the year bounds below carry no time of day.
            Dim TodaysDate As DateTime = Now.Date

            Dim FirstDayOfYear As DateTime = New Date(TodaysDate.Year, 1, 1)

            Dim LastDayOfYear As DateTime = New Date(TodaysDate.Year, 12, 31)

            StartDateTimePicker.Value = FirstDayOfYear
            EndDateTimePicker.Value = LastDayOfYear

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) _
        Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Forces a repaint so the wait message appears before the blocking fill starts.
            Me.Refresh()

            Dim StationLabel As String = frmMainMenu.lblCurrentStation.Text
            Dim StationParameter As New ReportParameter("StationParameter", StationLabel)
            ' The picker value is converted to text implicitly, and this text is what the report
            ' shows as its date parameter.
            Dim StartDateText As String = StartDateTimePicker.Value
            Dim StartDateParameter As New ReportParameter("StartDateParameter", StartDateText)
            Dim EndDateText As String = EndDateTimePicker.Value
            Dim EndDateParameter As New ReportParameter("EndDateParameter", EndDateText)

            'Load start and end dates
            Dim StartDateAM As Date = StartDateTimePicker.Value.ToString("yyyy-MM-dd") & " 00:00:00"
            Dim EndDatePM As Date = EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59"

            ' The parameters are set before the data is filled and the report is refreshed.
            ReportViewer1.LocalReport.SetParameters(StationParameter)
            ReportViewer1.LocalReport.SetParameters(EndDateParameter)
            ReportViewer1.LocalReport.SetParameters(StartDateParameter)

            NERIS_Incident_ReportsTableAdapter.Fill(DataDemonDataSet.NERIS_Incident_Reports,
             GlobalCustomerID, StartDateAM, EndDatePM)

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100 'adjust to make report fit on pg

            ReportViewer1.RefreshReport()
            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"

        Catch ex As Exception
            ' The prompt is restored, but the label stays visible after a failure.
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' Only wheel events raised on the form itself set this flag.
        MouseScroll = True
    End Sub
    ''' <summary>
    ''' Each wheel event cancels only the next page change, because the flag is cleared here.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If (MouseScroll = True) Then
                MouseScroll = False
                e.Cancel = True
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub frm_Close(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed

        Try
            ' Puts the selector tree's cursor back to the default once this viewer closes.
            frmReportSelectorTree.Cursor = Cursors.Default

        Catch ex As Exception

        End Try

        Me.Dispose()

    End Sub
End Class
