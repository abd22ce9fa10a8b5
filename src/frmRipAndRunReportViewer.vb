Imports Microsoft.Reporting.WinForms

''' <summary>
''' Prints the rip-and-run sheet (rptRipAndRun.rdlc) of the incident selected in
''' frmNERIS_Incidents, from the same printable incident rows as the incident report.
''' </summary>
Public Class frmRipAndRunReportViewer
    ''' <summary>
    ''' Loads the printable incident rows for the incident selected on frmNERIS_Incidents, filtered
    ''' by the logged-in customer, and renders them in print layout at 100 percent zoom. The station
    ''' name from the main menu is set as the only report parameter before the fill. MouseScroll
    ''' links the wheel handler to the page-navigation handler, so the first page change after a
    ''' wheel event is cancelled. Closing resets frmNERIS_Incidents' cursor and disposes this form.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub frmRipAndRunReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The wait cursor is reset both after rendering and in the Catch, so a failed fill or
            ' render does not leave it showing.
            Me.Cursor = Cursors.WaitCursor

            Dim IncidentNumber As String = frmNERIS_Incidents.CurrentSelectedIncident

            Dim param1 As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1})
            Me.NERIS_Printable_Incident_ReportTableAdapter.Fill(Me.DataDemonDataSet.NERIS_Printable_Incident_Report, GlobalCustomerID, IncidentNumber)

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch

        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Any error here is swallowed so that Dispose below still runs.
            frmNERIS_Incidents.Cursor = Cursors.Default
        Catch

        End Try
        Me.Dispose()
    End Sub
End Class
