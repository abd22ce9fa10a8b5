''' <summary>
''' Shows a report for the current station. On load it passes the main menu's station label as the
''' report parameter, fills member information for the logged-in customer and renders at 100% print
''' layout. A wheel event on the form sets a flag that cancels the viewer's next page navigation.
''' Closing resets the selector tree's cursor, then disposes the form.
''' </summary>
Public Class frmCurrentTechnicalRescueTeamReportViewer
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private MouseScroll As Boolean = False
    Private Sub frmCurrentTechnicalRescueTeamReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim StationParameter As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParameter})

            ' CInt throws if the customer ID is not numeric; the Catch then resets the selector
            ' cursor and shows the message.
            MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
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

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation 'the only reason this is here is to prevent the view from shifting a little if the usercontrols intercepts the mouse scroll
        Try
            ' Each wheel event arms one cancel, so only the next page change is dropped.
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

        ' Dispose sits outside the Try, so it still runs if resetting the cursor fails.
        Dispose()
    End Sub
End Class
