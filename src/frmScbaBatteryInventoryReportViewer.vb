' Shows a local report of the ScbaBatteryInventory table for the logged-in customer, passing the
' station shown on the main menu as a report parameter. Loading sets that parameter, fills the
' dataset table by customer ID, then renders at 100% in print layout. A wheel flag cancels the
' next page change.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frmScbaBatteryInventoryReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set on each wheel event and cleared by the next page change, so only one change is cancelled
    ''' per pending flag.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmScbaBatteryInventoryReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim Parameters(0) As ReportParameter
            Parameters(0) = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(Parameters)
            ScbaBatteryInventoryTableAdapter.Fill(DataDemonDataSet.ScbaBatteryInventory, CInt(GlobalCustomerID))
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' The selector's cursor is reset on failure too.
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Cancels one page change after each wheel event.
            If MouseScroll = True Then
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
        ' Disposed on close so the form isn't reused.
        MyBase.Dispose()
    End Sub
End Class
