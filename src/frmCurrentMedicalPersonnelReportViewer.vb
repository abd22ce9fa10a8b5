' Renders member information for the medical personnel report, passing the main menu's station
' label as a report parameter and filling the dataset with rows for the customer ID from the login
' form. The display is set to print layout at a fixed 100 percent zoom before the report is
' refreshed. Wheel events on the form arm a one-shot flag that cancels the viewer's next page
' navigation. Both a failed load and closing the form reset the report selector's cursor to
' default.
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms.DataVisualization
Public Class frmCurrentMedicalPersonnelReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so only a page change that follows a wheel event is cancelled.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmCurrentMedicalPersonnelReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParameter})


            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()


        Catch ex As Exception
            ' The cursor is reset here as well as on close, so a failed load does not leave the
            ' selector's cursor changed while the error is shown.
            frmReportSelectorTree.Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        Try

            If MouseScroll = True Then

                MouseScroll = False

                e.Cancel = True

            End If

        Catch

        End Try

    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Try

            frmReportSelectorTree.Cursor = Cursors.Default

        Catch

        End Try
        MyBase.Dispose()
    End Sub

End Class
