' Shows the birthday list report for the current station and customer. On load it sets the station
' parameter, fills the member table, then renders the report in print layout at 100% zoom. Closing
' the form resets the report selector's cursor and disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class frmBirthdayListReportViewer
    ''' <summary>
    ''' Copied from the login form once, when this form is created, so an open viewer keeps the ID
    ''' it started with.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmBirthdayList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Dim s As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Me.ReportViewer1.LocalReport.SetParameters({s})

            ' A non-numeric ID makes CInt throw, and the Catch below reports it.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))

            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Resets the selector's cursor on failure too, not only on close.
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
