Imports Microsoft.Reporting.WinForms
Public Class frmMemberJournalReportViewer

    ''' <summary>
    ''' This value is read once, when the form is created.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub frmMemberJournalReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Parameter names must match those defined in rptMemberJournal.rdlc, or SetParameters
            ' throws.
            Dim reportParameter As New ReportParameter("MemberFilterParameter", frmMembers.txtIDNumber.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {reportParameter})
            Dim reportParameter1 As New ReportParameter("MemberParameter", frmMembers.txtIDNumber.Text + "  " + frmMembers.txtFirstName.Text + " " + frmMembers.txtLastName.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {reportParameter1})
            lblSelect.Visible = False
            ' CInt throws if either ID is empty or not a number. The catch then shows a Load
            ' Error, and the viewer is never refreshed.
            JournalTableAdapter.FillBySelectedMember(DataDemonDataSet.Journal, CInt(GlobalCustomerID), CInt(frmMembers.GlobalMemberID))
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        'allowed zoom on mouse wheel event
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        'Disabled page navigation from mouse scrool
        'allowed it if clicked toolbar button from viewer
        Try
            ' Only one page change is cancelled per wheel event. Clearing the flag lets the next
            ' toolbar click go through.
            If MouseScroll Then
                MouseScroll = False ' Continue only 1 time
                e.Cancel = True
            End If
        Catch
            'Nothing todo
        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            'need to set cursor to default since it changed to Hand when list box was used
            frmMembers.Cursor = Cursors.Default
        Catch
            'no problem if cursor not set
        End Try
        Me.Dispose()
    End Sub

End Class
