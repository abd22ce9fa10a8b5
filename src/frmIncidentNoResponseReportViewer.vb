''' <summary>
''' Shows the no-response incident report for a date range the user picks. On load the two pickers
''' are set to 1 January and 31 December of the current year. Refresh passes the current station and
''' both dates to the report as parameters. It then fills the report table for the customer ID,
''' using date strings that cover whole days, and renders the report at 100% in print layout. A
''' mouse-wheel flag makes the next page navigation cancel, and closing the form resets the selector
''' tree's cursor.
''' </summary>
Public Class frmIncidentNoResponseReportViewer

    ''' <summary>
    ''' Read once, when the form is created.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set by the form's wheel handler and cleared by the page-navigation handler, so at most one
    ''' navigation is cancelled per wheel event.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    ''' <summary>
    ''' Errors here are swallowed, but SetDefaultDates reports its own errors in a message box.
    ''' </summary>
    Private Sub frmIncidentNoResponseReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True
            SetDefaultDates()

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Now.Date drops the time of day, so a run on 2024-05-10 gives 2024-01-01 to 2024-12-31.
    ''' </summary>
    Private Sub SetDefaultDates()
        Try
            Dim CurrentDate As DateTime = Now.Date
            Dim DefaultStartDate As DateTime = New Date(CurrentDate.Year, 1, 1)
            Dim DefaultEndDate As DateTime = New Date(CurrentDate.Year, 12, 31)

            StartDateTimePicker.Value = DefaultStartDate
            EndDateTimePicker.Value = DefaultEndDate

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait text shows before the fill blocks the UI thread.
            Refresh()
            Dim StationParameter As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDateParameter As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", EndDateTimePicker.Value)

            Dim StartDateString As String = Date.Parse(StartDateTimePicker.Value).ToString("yyyy'/'MM'/'dd ") & " 00:00:00"
            ' Quoted slashes keep "/" whatever the culture's date separator is. 23:59:59 takes in
            ' the whole last day, e.g. 2024/12/31 23:59:59.
            Dim EndDateString As String = Date.Parse(EndDateTimePicker.Value).ToString("yyyy'/'MM'/'dd") & " 23:59:59"

            ' Each call sets one parameter, and each name must match a parameter defined in the
            ' report, or the call throws and the catch below shows the message.
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParameter})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {EndDateParameter})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StartDateParameter})

            ' ClearBeforeFill is set, so this replaces the rows of any earlier run.
            NoResponceReportTableAdapter.Fill(DataDemonDataSet.NoResponceReport, GlobalCustomerID, StartDateString, EndDateString)
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
            ' Hiding the label and resetting its text leaves the prompt ready for the next time it
            ' is shown.
            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            ' On failure the label stays visible and shows the prompt again in place of the wait
            ' text.
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub
    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Each wheel event on the form arms one cancel.
            If MouseScroll = True Then
                MouseScroll = False
                ' Cancelling here keeps the report on its current page.
                e.Cancel = True
            Else
                Return
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Any error while resetting the cursor is ignored, so Dispose still runs.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch

        End Try
        MyBase.Dispose()
    End Sub
End Class
