''' <summary>
''' Displays the current alerts report for the logged-in customer. It passes the station label and
''' the sort column and sort order held by frmCurrentAlerts as report parameters. On load it sets
''' those parameters, fills CurrentAlerts, and renders in print layout at 100% zoom, and any failure
''' is shown in a message box. A mouse wheel event on the form sets a flag that cancels the next
''' page navigation and is then cleared. Closing resets the report selector's cursor and disposes
''' the form.
''' </summary>
Public Class frmCurrentAlarmsReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so a page change before any wheel event goes through.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmCurrentAlarmsReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Reads the customer ID again at load time, and the fill below uses this local copy
            ' rather than the field set when the form was created.
            Dim CustomerID As String = frmLogin.GlobalCustomerID
            Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("SortColumnParameter", frmCurrentAlerts.SortColumn)
            Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("SortOrderParameter", frmCurrentAlerts.SortOrder)
            ' Each call passes a one-element array, so the parameters are added one at a time, and
            ' all three are in place before the fill and refresh.
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p1})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p2})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p3})
            Me.CurrentAlertsTableAdapter.Fill(Me.DataDemonDataSet.CurrentAlerts, CustomerID)
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll = True Then
                MouseScroll = False
                ' Cancelling stops the viewer from changing page for this one navigation.
                e.Cancel = True
            End If
        Catch : End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Kept in its own Try so that a failure while setting the cursor still lets Dispose
            ' run.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch : End Try
        Me.Dispose()
    End Sub


End Class
