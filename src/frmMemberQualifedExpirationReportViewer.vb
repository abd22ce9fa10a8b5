' Shows the qualified-to-operate report for the logged-in customer, with the current station from
' the main menu passed in as a report parameter. On load the station parameter is set, the report
' table is filled, and the viewer switches to print layout at 100% zoom. A mouse-wheel scroll sets
' a shared flag, and the next page navigation is cancelled and clears it. Closing the form
' restores the report selector's default cursor.
Option Explicit On
Public Class frmMemberQualifedExpirationReportViewer
    ''' <summary>
    ''' Read once when the form instance is created, so later changes to frmLogin.GlobalCustomerID
    ''' are not seen.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False


    Private Sub frmMemberQualifedExpirationReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Dim StationReport = frmMainMenu.lblCurrentStation.Text
            Dim StationParameter = New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", StationReport)
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParameter})
            ' CInt throws if GlobalCustomerID is empty or not numeric; the Catch then shows the
            ' message and the table stays unfilled.
            Me.QualifiedToOperateReportTableAdapter.Fill(Me.DataDemonDataSet.QualifiedToOperateReport, CInt(GlobalCustomerID))
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' Runs even after a failure, so the viewer still renders with whatever data was loaded.
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        'Set this variable to True if the mouse wheel is scrolled
        Me.MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The first page navigation after each wheel scroll is cancelled.
            If Me.MouseScroll Then
                'Cancel the current event if this variable is True
                Me.MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
