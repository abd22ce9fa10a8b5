Imports Data_Demon.frmMainMenu
Imports Microsoft.Reporting.WinForms

Public Class frmCurrentFirePoliceReportViewer

    'Close Procedure
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Read once when the form is created; later changes on frmLogin are not seen.
    ''' </summary>
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmCurrentFirePoliceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Dim LocalStationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {LocalStationParameter})

            ' Rows are limited to this customer ID.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)

            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Dim MouseScroll As Boolean = False

    ''' <summary>
    ''' Each wheel turn arms the flag, so the next page navigation is cancelled and scrolling does
    ''' not skip pages.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' One navigation is cancelled per flag; clearing it lets the following one through.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
