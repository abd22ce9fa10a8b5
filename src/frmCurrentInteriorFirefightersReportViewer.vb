' Shows a local report of member information for the current station, filled only with rows for
' the logged-in customer. Load sets the station parameter and fills the data before it renders the
' report. A wheel event on the form sets a flag, and the page-navigation handler uses it to cancel
' one page change. Closing the form resets the selector tree's cursor and disposes the form.
Imports Microsoft.Reporting.WinForms

Public Class frmCurrentInteriorFirefightersReportViewer
    ''' <summary>
    ''' Read once when the form is created; CInt in Load throws if this value is not numeric.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False ' Starts false so the first page change goes through

    Private Sub frmCurrentInteriorFirefightersReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The parameter is set before RefreshReport so the first render already shows the
            ' station name from the main menu.
            Dim param1 = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(param1)

            ' A non-numeric ID makes CInt throw here, which skips the display setup and the
            ' refresh and goes straight to the message box.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))


            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' On failure the selector tree's cursor is put back to default, as is also done when
            ' the form closes.
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' This handles the form's own wheel event, not one raised by the report viewer.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub
    ''' <summary>
    ''' The flag starts false and each form wheel event sets it, so the next page change is
    ''' cancelled once.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        ' The empty Catch swallows any error here, so navigation simply goes ahead.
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
        ' Dispose runs after the cursor reset, even if that reset threw.
        MyBase.Dispose()
    End Sub

End Class
