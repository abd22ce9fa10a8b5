Imports Microsoft.Reporting.WinForms

Public Class frmOfficerReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID

    'Tracks scrolls to ensure only one page change per scroll
    Private MouseScroll As Boolean = False

    Private Sub frmOfficerReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'report parameter - the year being viewed on the officers form
            Dim YearParameter As New ReportParameter("YearParameter", frmOfficers.SelectedYear)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {
                YearParameter
            })

            'fill the dataset to generate the table, same year filter as the officers form
            OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
            OfficerCreditBindingSource.Filter = frmOfficers.OfficerCreditBindingSource.Filter

            'set the viewer (ribbon, zoom percent, etc)
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        'Allows zoom out after zooming in
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            'Catches whether mouse scroll happened to ensure only one page change occurs
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
