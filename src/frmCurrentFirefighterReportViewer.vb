' Shows a local report of member information for the station named on the main menu, with rows
' limited to the customer ID taken from the login form. Loading sets the station parameter, fills
' the dataset, fixes the view at print layout and 100 percent zoom, then renders. A wheel event on
' the form raises a flag that cancels the viewer's next page navigation. A failed load or closing
' the form puts the report selector's cursor back to default.
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms.DataVisualization
Public Class frmCurrentFirefighterReportViewer
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so the first page change after opening is not cancelled.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmCurrentFirefighterReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The parameter is set before RefreshReport so that rendering uses the current station
            ' name.
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {StationParameter})


            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()


        Catch ex As Exception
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

                ' The flag is cleared before cancelling, so only one navigation is blocked; later
                ' navigations go through until the wheel moves again.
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
