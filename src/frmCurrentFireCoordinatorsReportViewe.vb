Public Class frmCurrentFireCoordinatorsReportViewe

    ''' <summary>
    ''' Copied once when the form is created. CInt below throws on an empty or non-numeric ID, which
    ''' ends in the Load Error message.
    ''' </summary>
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Dim MouseScroll As Boolean = False

    Private Sub frmCurrentFireCoordinatorsReportViewe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Dim StationParam As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            ' Runs before Fill, so a report lacking StationParameter fails here before any data is
            ' queried.
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParam})

            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception

            frmReportSelectorTree.Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        MouseScroll = True

    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        ' If the navigation is occurring from turning a page rather than from dragging the scroll bars then cancel the event
        Try
            ' The flag starts False and each wheel turn sets it, so the first page change
            ' after a wheel turn is cancelled.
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
