Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

''' <summary>
''' Length of service of every member (from the member records), filled when the form opens.
''' </summary>
Public Class frmLengthOfServiceReportViewer

    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub frmLengthOfServiceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(StationParameter)

            ' ClearBeforeFill is set, so this replaces any earlier rows.
            MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))

            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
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
            ' The first page change after each wheel event is cancelled once.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Restores the selector form's cursor when this viewer closes.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
