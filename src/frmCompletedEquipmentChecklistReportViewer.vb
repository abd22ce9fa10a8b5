''' <summary>
''' Shows a report of completed equipment checklists for a chosen date range. On load, the date
''' pickers are set to the first and last day of the current year. The Refresh button passes the
''' current station and both dates to the report as parameters. It then fills the report's dataset
''' table for the logged-in customer and date range, and renders it in print layout at 100% zoom. A
''' mouse-wheel event on the form sets a flag, and that flag cancels the next page navigation raised
''' by ReportViewer1.
''' </summary>
Public Class frmCompletedEquipmentChecklistReportViewer
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Read from the login form when this form is created, and later converted with CInt for the
    ''' data query.
    ''' </summary>
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private GlobalMemberID As String = String.Empty
    Private IDNumber As String = String.Empty
    Dim MouseScroll As Boolean = False

    Private Sub frmCompletedEquipmentChecklistReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblselect.Visible = True
            SetDefaultDates()
        Catch
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try

            ' Only the year of today's date is used, to build fixed start and end dates for that
            ' year.
            Dim currentDate As DateTime = (Now.Date) 'Get the current date
            Dim AsOfThisDay As String = currentDate.ToString("yyyy")
            ' The invariant culture reads month first, so "12/31/" below means December 31.
            Dim Starting As Date = Convert.ToDateTime("1/1/" & AsOfThisDay, Globalization.CultureInfo.InvariantCulture)
            Dim Ending As Date = Convert.ToDateTime("12/31/" & AsOfThisDay, Globalization.CultureInfo.InvariantCulture)

            StartDateTimePicker.Value = Starting
            EndDateTimePicker.Value = Ending

        Catch ex As Exception
            ' On failure, the pickers keep whatever values they already had.
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblselect.Visible = True
            lblselect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait message is visible before the blocking fill below.
            Me.Refresh()

            Dim rparam1 As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim rparam2 As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))
            Dim rparam3 As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", CStr(EndDateTimePicker.Value))

            Dim FilterStart As DateTime = (StartDateTimePicker.Value)
            Dim FilterEnd As DateTime = (EndDateTimePicker.Value)

            ReportViewer2.LocalReport.SetParameters(rparam1)
            ReportViewer2.LocalReport.SetParameters(rparam2)
            ReportViewer2.LocalReport.SetParameters(rparam3)

            ' The end bound becomes 23:59:59 on the end day, so rows from later that day are
            ' included. An empty or non-numeric customer ID makes CInt throw, and the Catch below
            ' handles it.
            Me.CompletedEquipmentCkecklistReportTableAdapter.Fill(Me.DataDemonDataSet.CompletedEquipmentCkecklistReport, CInt(GlobalCustomerID), StartDateTimePicker.Value, CDate(EndDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59"))

            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer2.ZoomPercent = 100

            ReportViewer2.RefreshReport()

            ' The label is hidden only on success, with its prompt text restored for later.
            lblselect.Visible = False
            lblselect.Text = "Select start and end dates to generate report"

        Catch ex As Exception
            ' On error, the label stays visible and shows the prompt again.
            lblselect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Only the first navigation after a wheel event is cancelled, because the flag is
            ' cleared here.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True ' Stops logging of undesired pages
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub frm_Close(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosed
        Try
            ' Any error here is ignored, so the form is still disposed.
            frmMembers.Cursor = Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub

End Class
