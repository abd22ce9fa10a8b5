' Loads and shows a local report of members qualified to operate for the logged-in customer,
' headed with the station named on the main menu. A wheel turn over the form arms a flag that
' cancels the next page change. Closing the form restores the report selector's cursor and
' disposes the form.
Imports Microsoft.Reporting.WinForms
Public Class frmMemberQualifiedDateReportViewer
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Each wheel turn over the form blocks one page change.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmMemberQualifiedDateReportViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            Dim p1 As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})


            ' Rows are filtered by the customer ID copied from the login form when this form was
            ' created. The fill runs before RefreshReport so the render uses the loaded rows.
            Me.QualifiedToOperateReportTableAdapter.Fill(Me.DataDemonDataSet.QualifiedToOperateReport, GlobalCustomerID)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' A failure in any step stops the remaining steps and is only reported, so the form
            ' stays open.
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The flag is cleared as it is used, so one wheel turn cancels one page change.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        Dispose()
    End Sub
End Class
