' Shows the SCBA mask inventory report for the logged-in customer, passing the main menu's current
' station as StationParameter. Load sets that parameter before filling the table and refreshing,
' so the first render already carries it. A wheel flag set on the form makes the viewer cancel the
' next page change. Closing resets the report selector's cursor and disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class frmScbaMaskInventoryReportViewer
    ''' <summary>
    ''' Copied at construction; later changes on the login form are not seen here.
    ''' </summary>
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private MouseScroll As Boolean = False

    Private Sub frmScbaMaskInventoryReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim CompanyID = frmMainMenu.lblCurrentStation.Text
            Dim Paramater1 As New ReportParameter("StationParameter", CompanyID)
            ReportViewer1.LocalReport.SetParameters({Paramater1})

            ' The customer ID from login is passed to the adapter's Fill along with the target
            ' table.
            Me.ScbaMaskInventoryTableAdapter.Fill(Me.DataDemonDataSet.ScbaMaskInventory, GlobalCustomerID)

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Blocks one page change per wheel event, then clears the flag.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Wrapped in its own Try so a failure here cannot skip the Dispose below.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub
End Class
