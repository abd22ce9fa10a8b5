' Loads and shows a local report of member information for the logged-in customer, headed with the
' station named on the main menu. The report parameter is set and the dataset filled before the
' viewer renders in print layout at 100 percent. A wheel turn over the form cancels the next page
' change, and closing the form restores the report selector's cursor.
Imports Microsoft.Reporting.WinForms
Public Class frmMemberStatusReportViewer
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' A page change is cancelled only after a wheel turn over the form.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmMemberStatusReportViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim p1 As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})

            ' The customer ID comes from the login form's value when this form was created.
            ' Filling before RefreshReport means the first render already has the rows.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' The selector's cursor is reset here as well as on close, because a failed load
            ' leaves this form open.
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The flag is cleared when it cancels, so later navigation runs until the wheel turns
            ' again.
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
