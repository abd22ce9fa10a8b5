' Displays a printable incident report with the current station name passed as a report parameter.
' If NfirsIncident was set before the form loads, the report uses the NFIRS binding sources;
' otherwise it uses NERIS data fetched for the selected incident. A mouse wheel over the form sets
' MouseScroll, which PageNavigation reads and clears. Closing the form resets frmIncidents' cursor
' and disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class frmIncidentReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False
    ' Set by the NFIRS screen's Print: its incident and attendance, which print in place of the NERIS report.
    Friend NfirsIncident, NfirsAttendance As BindingSource

    Private Sub frmIncidentReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Me.Cursor = Cursors.WaitCursor

            'Parameters Region
            Dim param1 As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            'Then set the report parameters for the report
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1})
            ' With no NFIRS source set, the dataset is filled for this customer and the incident
            ' selected on frmNERIS_Incidents, and attendance comes from that form's binding
            ' source.
            If NfirsIncident Is Nothing Then
                Dim IncidentNumber As String = frmNERIS_Incidents.CurrentSelectedIncident
                Me.NERIS_Printable_Incident_ReportTableAdapter.Fill(Me.DataDemonDataSet.NERIS_Printable_Incident_Report, GlobalCustomerID, IncidentNumber)
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource() With {.Name = "DataSet2", .Value = frmNERIS_Incidents.IncidentAttendanceBindingSource})
            Else
                ' The existing first data source keeps its name and only gets NfirsIncident as its
                ' value, so the same report layout shows NFIRS data.
                ReportViewer1.LocalReport.DataSources(0).Value = NfirsIncident
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource() With {.Name = "DataSet2", .Value = NfirsAttendance})
            End If

            ' Rendering waits until the parameter and both data sources are in place.
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is also restored on failure, so it is not left as a wait cursor.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' A wheel event arms a one-shot cancel: the next page change is blocked and the flag
            ' cleared.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch

        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmIncidents.Cursor = Cursors.Default
        Catch

        End Try
        Me.Dispose()
    End Sub
End Class
