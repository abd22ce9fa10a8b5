' Shows one member's qualifications in a local report: on load it takes the member ID and name
' from frmMembers as report parameters, fills the qualifications table for the logged-in customer
' and that member, and renders it in print layout at 100%. A mouse-wheel flag cancels the next
' page change, and closing the form resets frmMembers' cursor and disposes this form.
Imports Microsoft.Reporting.WinForms

Public Class frmMembersQualificationsReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False
    Private Sub rptMembersQualificationsReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim MemberFilterParameter As New ReportParameter("MemberFilterParameter", frmMembers.txtIDNumber.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MemberFilterParameter})

            Dim MemberParameter As New ReportParameter("MemberParameter", frmMembers.txtIDNumber.Text & "  " & frmMembers.txtFirstName.Text & " " & frmMembers.txtLastName.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MemberParameter})

            lblSelect.Visible = False

            ' CInt throws if GlobalCustomerID is not numeric, and the catch below then shows the
            ' message instead of ending the load.
            Me.MemberQualificationsTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.MemberQualifications, CInt(GlobalCustomerID), CInt(frmMembers.GlobalMemberID))


            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' This only sets a flag, which the next PageNavigation event consumes.
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                ' The flag is cleared first, so each wheel event cancels at most one page change.
                MouseScroll = False

                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            frmMembers.Cursor = Cursors.Default
        Catch

        End Try
        Me.Dispose()
    End Sub


End Class
