' Shows a local report of member information for the current station, filled only with rows for
' the logged-in customer. Load sets the station parameter and fills the data before it renders the
' report. A wheel event on the form makes the page-navigation handler cancel the next page change.
' Closing the form resets the selector tree's cursor and disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class frmDriversLicenseReportViewer
    ''' <summary>
    ''' Read once when the form is created; CInt in Load throws if this value is not numeric.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False ' Starts false so the first page change goes through

    Private Sub frmDriversLicenseReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The parameter must be set before either RefreshReport call so the rendered report
            ' uses the current station name.
            Dim param1 = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(param1)

            ' Only rows for this customer are loaded; if the conversion fails, the remaining setup
            ' in this block is skipped.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))


            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Unlike the other viewer, a failed load here leaves the selector tree's cursor
            ' unchanged until the form closes.
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' This runs after the Try whether or not loading succeeded, so a successful load refreshes
        ' the report twice.
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub
    ''' <summary>
    ''' Cancels one page change after each wheel event on the form.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True ' Scroll cancels the first time
            End If
        Catch
        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default

        Catch
        End Try
        ' The form is disposed after the cursor reset, even if that reset threw.
        MyBase.Dispose()
    End Sub

End Class
