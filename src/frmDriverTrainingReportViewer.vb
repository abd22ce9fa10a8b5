Imports Microsoft.Reporting.WinForms

''' <summary>
''' Shows the driving hours of the member currently open in frmMembers, filling and rendering at
''' once on load with no date or member choice of its own.
''' </summary>
Public Class frmDriverTrainingReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False
    Private Sub rptDriverTrainingReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The member's ID number alone, while MemberParameter below adds the first and last
            ' names after two spaces.
            Dim MemberFilterParameter As New ReportParameter("MemberFilterParameter", frmMembers.txtIDNumber.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MemberFilterParameter})

            Dim MemberParameter As New ReportParameter("MemberParameter", frmMembers.txtIDNumber.Text & "  " & frmMembers.txtFirstName.Text & " " & frmMembers.txtLastName.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MemberParameter})

            ' Hidden at once because the report is built during load. CInt in the fill throws if
            ' either ID is not numeric, and the Catch then shows the message and skips the
            ' refresh.
            lblSelect.Visible = False

            ' The driving hours of the member selected in frmMembers.
            Me.DrivingHoursTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.DrivingHours, CInt(GlobalCustomerID), CInt(frmMembers.GlobalMemberID))


            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The form's MouseWheel handler sets this flag, so the first page change after a wheel
            ' event is cancelled.
            If MouseScroll Then
                MouseScroll = False

                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Resets the cursor of frmMembers, the form this viewer reads from, and Me.Dispose
            ' runs even if this throws.
            frmMembers.Cursor = Cursors.Default
        Catch

        End Try
        Me.Dispose()
    End Sub


End Class
