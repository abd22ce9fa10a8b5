' Shows the SCBA pack inventory report for the logged-in customer, with the current station passed
' as a report parameter. Load sets the parameter, fills the dataset and lays the report out as
' full print pages. A mouse-wheel event on the form sets a flag that cancels the next page change
' once. Closing restores the report selector's default cursor.
Imports Microsoft.Reporting.WinForms

Public Class frmScbaPackInventoryReportViewer

    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so a page change before any wheel scroll goes through.
    ''' </summary>
    Private MouseScroll As Boolean = False

    Private Sub frmScbaPackInventoryReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})
            ' CInt throws if the customer ID is not numeric; the catch below reports it.
            Me.ScbaPackInventoryTableAdapter.Fill(Me.DataDemonDataSet.ScbaPackInventory, CInt(GlobalCustomerID))
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
            ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Clearing the flag here means only one page change is cancelled per wheel event;
            ' later ones go through.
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
        MyBase.Dispose()
    End Sub

End Class
