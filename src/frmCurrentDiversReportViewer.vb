Imports Microsoft.Reporting.WinForms


Public Class frmCurrentDiversReportViewer
    ''' <summary>
    ''' Read once when the form is created, so later changes to frmLogin.GlobalCustomerID do not
    ''' reach an open form.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID

    '6/9/23 - Tracks scrolls to ensure only one page change per scroll
    Private MouseScroll As Boolean = False

    Private Sub frmCurrentDiversList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'get and assign report parameter - currently just the current station being viewed in the program
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {
                StationParameter
            })

            'fill the dataset to generate the table
            '----Changed to MemberInformationTableAdapter to fix scba mask assignment
            MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, GlobalCustomerID)

            'set the viewer (ribbon, zoom percent, etc)
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ' Must come after Fill so the report renders the rows just loaded.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Only wheel events the form itself receives set the flag again.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        '6/9/23 - Allows zoom out after zooming in
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' While MouseScroll is set, one page change is cancelled and the flag cleared, so the next
    ''' change goes through. It starts False, so the first page change after opening goes
    ''' through.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            '6/9/23 - Catches whether mouse scroll happened to ensure only one page change occurs
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If

        Catch

        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try

            frmReportSelectorTree.Cursor = Cursors.Default

        Catch

        End Try
        Me.Dispose()
    End Sub
End Class
