' Lets the user pick a date range and shows the deficient equipment checklist report for it. On
' load the range defaults to the current calendar year. The refresh button passes the current
' station and both dates to the report. It then fills the dataset table from the customer ID and
' date range and renders the report. A mouse wheel flag cancels the next page change, and closing
' the form resets another form's cursor.
Imports Microsoft.Reporting.WinForms
Public Class frmDeficientEquipmentChecklistReportViewer
    ''' <summary>
    ''' Field initializers run when the form is constructed, so both values are copied from frmLogin
    ''' once per instance, and later changes there are not seen.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim GlobalMemberID As String = String.Empty
    Dim IDNumber As String = String.Empty
    ''' <summary>
    ''' Set by the form's mouse wheel handler and cleared by the page navigation handler.
    ''' </summary>
    Private MouseScroll As Boolean = False

    Private Sub frmDeficientEquipmentChecklistReportViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblselect.Visible = True
            '  set report to start of current year
            SetDefaultDates()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            Dim datInThisYear As Date = Now.Date
            ' Built from the year number, so no date order is assumed. For 2025 this
            ' gives 1/1/2025 and 12/31/2025.
            Dim dtmFirstDateInThisYear As Date = New Date(datInThisYear.Year, 1, 1)
            Dim dtmLastDateInThisYear As Date = New Date(datInThisYear.Year, 12, 31)
            StartDateTimePicker.Value = dtmFirstDateInThisYear
            EndDateTimePicker.Value = dtmLastDateInThisYear
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        Try
            lblselect.Visible = True
            lblselect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait text shows before the Fill call holds the UI thread.
            Me.Refresh()
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateTimePickerString As String = CType(Me.StartDateTimePicker.Value, String)
            Dim StartDateTimePickerParam As New ReportParameter("StartDateParameter", StartDateTimePickerString)
            Dim EndDateTimePickerString As String = CType(Me.EndDateTimePicker.Value, String)
            Dim EndDateTimePickerParam As New ReportParameter("EndDateParameter", EndDateTimePickerString)
            Dim datStart As Date = StartDateTimePicker.Value
            Dim datEnd As Date = EndDateTimePicker.Value

            ' Each call sets one named parameter, and the report must define all three names.
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDateTimePickerParam})
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDateTimePickerParam})
            ' CInt throws on non-numeric customer text, and the Catch below reports it. The end
            ' date becomes 23:59:59 of its day so rows later on that day still count, e.g.
            ' 12/31/2025 becomes 2025-12-31 23:59:59. The start keeps the picker's value as is.
            Me.DeficientEquipmentChecklistReportTableAdapter.Fill(Me.DataDemonDataSet.DeficientEquipmentChecklistReport, CInt(GlobalCustomerID), StartDateTimePicker.Value, CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59"))

            ' The report renders as print pages at a fixed 100% zoom on each refresh.
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100

            Me.ReportViewer1.RefreshReport()

            ' On success the prompt is hidden and its text is reset for the next run.
            lblselect.Visible = False
            lblselect.Text = "Select start and end dates to generate report"

        Catch ex As Exception
            ' On failure the label stays visible and shows the prompt again instead of the wait
            ' text.
            lblselect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This handles wheel events on the form itself, not on the viewer control.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' Cancels one page change after each mouse wheel on the form, then clears the flag so the next
    ''' change goes through.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frm_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Try
            ' Any error while resetting the cursor is ignored so the dispose below still runs.
            frmMembers.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
        MyBase.Dispose()
    End Sub

End Class
