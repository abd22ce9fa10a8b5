' Shows ISO credit hours of one event type for the customer in GlobalCustomerID over a date range.
' The event type comes from frmReportSelectorTree.EventType and is used twice: as a report
' parameter, and as the binding-source filter on the rows that FillByISO returns. The pickers
' start at the current year on load, and each refresh click rebuilds the parameters, the data and
' the view. MouseScroll ties the wheel handler to the page-navigation handler.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

''' <summary>
''' ISO credit hours of the event type the report selector set (Drills for Drill Hours, Training
''' for Training Hours) in the chosen dates.
''' </summary>
Public Class frmISOtrainingHoursReportViewer

    ''' <summary>
    ''' Read once from frmLogin when the form is built; GlobalCustomerID is passed to FillByISO on
    ''' every refresh.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub frmISOtrainingHoursReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
            ' Repaints now so the wait text is shown before the blocking fill.
            Refresh()

            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateParameter As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDateParameter As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            ' 00:00:00 on the start date and 23:59:59 on the end date keep both whole days.
            Dim Sdate As Date = StartDateTimePicker.Value.ToString("yyyy-MM-dd") + " 00:00:00"
            Dim EDate As Date = EndDateTimePicker.Value.ToString("yyyy-MM-dd") + " 23:59:59"

            ReportViewer1.LocalReport.SetParameters(StationParameter)
            ReportViewer1.LocalReport.SetParameters(StartDateParameter)
            ReportViewer1.LocalReport.SetParameters(EndDateParameter)
            ' Read from the selector on each click, so the report shows and filters on the value
            ' current when the button is pressed.
            Dim EventTypeParameter As New ReportParameter("EventTypeParameter", frmReportSelectorTree.EventType)
            ReportViewer1.LocalReport.SetParameters(EventTypeParameter)

            ' FillByISO receives only the customer and the whole-day bounds. The event type is
            ' applied next by the binding-source filter, so an EventType of "Drills" gives the
            ' filter text "EventType = 'Drills'", and rows of other types stay in the table but
            ' are hidden.
            EventAttendanceReportTableAdapter.FillByISO(DataDemonDataSet.EventAttendanceReport, GlobalCustomerID, Sdate, EDate)
            ' Only the event type the selector entry chose.
            EventAttendanceReportBindingSource.Filter = "EventType = '" & frmReportSelectorTree.EventType & "'"

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"

        Catch ex As Exception
            ' Only the success path hides the label, so after an error it stays visible with the
            ' prompt text.
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' The flag is cleared by whichever page change comes next, including one from the toolbar, so
    ''' that change is the one cancelled.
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

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Errors from the cursor reset are swallowed so that Dispose still runs.
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
