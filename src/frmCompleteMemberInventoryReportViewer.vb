' Displays the member inventory report for the logged-in customer at the current station. On load
' it passes the station label as a report parameter, fills the MemberInventory table, and renders
' in print layout at 100% zoom. A mouse wheel event sets a flag that cancels the next page change.
' Closing resets the report selector's cursor and disposes the form.
Imports Microsoft.Reporting.WinForms
Public Class frmCompleteMemberInventoryReportViewer
    ''' <summary>
    ''' Read once when the form is created, so a later change to the login form's value does not
    ''' reach this instance.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so a page change before any wheel event goes through.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmCompleteMemberInventoryReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim p1 As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ' Set before the fill and RefreshReport, so the first render already shows the station
            ' name.
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})
            Me.MemberInventoryTableAdapter.FillByAllMembers(Me.DataDemonDataSet.MemberInventory, GlobalCustomerID)
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Clearing the flag here means each wheel event cancels at most one page change.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch : End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch : End Try
        Me.Dispose()
    End Sub


End Class
