' Shows a local report of incident records for the logged-in customer and the current station over
' a date range the user picks. On load, the date pickers are set to span the current calendar
' year. The refresh handler passes the station and dates to the report, fills the dataset for the
' whole chosen days, and then redraws the report. A mouse-wheel event sets a flag that cancels the
' next page navigation.
Imports Microsoft.Reporting.WinForms

Public Class frmIncidentListReportViewer
    ''' <summary>
    ''' The field initializer reads the login form's value once, when this form is created. Later
    ''' changes on the login form are not seen here.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub IncidentListReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True
            SetDefaultDates()

        Catch
            ' Do nothing
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            Dim nowDate As Date = Now.Date
            Dim firstDate As Date = New Date(nowDate.Year, 1, 1)
            Dim lastDate As Date = New Date(nowDate.Year, 12, 31)

            StartDateTimePicker.Value = firstDate
            EndDateTimePicker.Value = lastDate
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click

        Try


            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait message is visible before the fill blocks the UI thread.
            Refresh()

            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim BeginDateParameter As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDateParameter As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            ' The bounds run from midnight on the start day to 23:59:59 on the end day, so records
            ' anywhere on the last day are included.
            Dim Sdate As Date = StartDateTimePicker.Value.ToString("yyyy-MM-dd") + " 00:00:00"
            Dim EDate As Date = EndDateTimePicker.Value.ToString("yyyy-MM-dd") + " 23:59:59"

            ReportViewer1.LocalReport.SetParameters(StationParameter)
            ReportViewer1.LocalReport.SetParameters(EndDateParameter)
            ReportViewer1.LocalReport.SetParameters(BeginDateParameter)


            ' This fill must happen before RefreshReport so the report renders the newly queried
            ' rows.
            NERIS_Incident_ReportsTableAdapter.Fill(DataDemonDataSet.NERIS_Incident_Reports, GlobalCustomerID, Sdate, EDate)

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()

            ' On success the label is hidden and its prompt text is restored. On error the catch
            ' leaves the label visible with the prompt.
            lblSelect.Visible = False
            lblSelect.Text = "Select start and end dates to generate report"

        Catch ex As Exception
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' One page change is cancelled after each wheel event over the form.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch

        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed

        Try
            ' Any failure is ignored so that closing still reaches Dispose.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
            ' Do nothing
        End Try

        Dispose()

    End Sub

End Class
