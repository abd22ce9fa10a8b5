''' <summary>
''' Shows a printable incident report for one chosen day. On load, the date picker defaults to
''' today. The refresh button sets the station and date report parameters, fills the incident table
''' for the logged-in customer between the start and end of the picked day, and redraws the viewer
''' at 100% in print layout. A mouse-wheel event on the form sets a shared flag, which makes the
''' viewer cancel its next page change. Closing the form resets the report selector's cursor and
''' disposes the form.
''' </summary>
Public Class frmDailyIncidentReportViewer
    ''' <summary>
    ''' Copied once when the form is created and converted with CInt at each refresh, so a
    ''' non-numeric value ends in the error message box.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub IncidentListReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True
            SetDefaultDates()
        Catch
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            StartDateTimePicker.Value = Now.Date
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            Me.Refresh()

            Dim stationReportParam As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", Data_Demon.frmMainMenu.lblCurrentStation.Text)
            Dim startReportParam As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))

            ' Both bounds take only the date part of the picker, so the fill covers the whole day
            ' from 00:00:00 to 23:59:59, whatever time the picker holds.
            Dim startReportDate As Date = CDate(StartDateTimePicker.Value.ToString("yyyy-MM-dd") & " 00:00:00")
            Dim stopReportDate As Date = CDate(StartDateTimePicker.Value.ToString("yyyy-MM-dd") & " 23:59:59")


            ' Both parameters are set before the fill and RefreshReport, so the rendered report
            ' uses the current station and date.
            ReportViewer1.LocalReport.SetParameters({stationReportParam})
            ReportViewer1.LocalReport.SetParameters({startReportParam})

            Me.NERIS_Incident_ReportsTableAdapter.Fill(Me.DataDemonDataSet.NERIS_Incident_Reports, CInt(GlobalCustomerID), startReportDate, stopReportDate)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            ' The label is hidden only on success; on failure it stays visible, showing the prompt
            ' again.
            lblSelect.Visible = False
            lblSelect.Text = "Select report date to generate report"

        Catch ex As Exception
            lblSelect.Text = "Select report date to generate report"
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        ' Only raises the flag; the PageNavigation handler reads it and clears it.
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' Cancels one page change after each wheel event on the form, then clears the flag so the next
    ''' change goes through.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try

        Me.Dispose()
    End Sub
End Class
