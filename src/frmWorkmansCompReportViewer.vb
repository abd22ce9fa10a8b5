''' <summary>
''' Loads a local report showing member information for the logged-in customer, labelled with the
''' station shown on the main menu, in print layout at 100% zoom. A mouse-wheel flag makes the
''' viewer cancel the next page navigation, and closing the form restores the selector form's
''' cursor.
''' </summary>
Public Class frmWorkmansCompReportViewer

    ''' <summary>
    ''' Copied once when the form is created, so a later change to the login form's value is not
    ''' seen here.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private MouseScroll As Boolean = False

    'fill the report viewer with the table containing the membership list selected
    Private Sub frmWorkmansCompReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            'sets the parameter for the report
            Dim parameter As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)

            ' The parameter is set before the data fill and the final refresh, so the refreshed
            ' report shows this station name.
            ReportViewer1.LocalReport.SetParameters(parameter)

            MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)

            'Display report in print layout and control zoom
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

    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        Try
            If MouseScroll = True Then
                MouseScroll = False
                ' A wheel movement cancels only the next page change, then the flag resets so
                ' buttons navigate normally.
                e.Cancel = True
            End If
        Catch

        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed

        Try
            ' Failures are ignored so that the form is still disposed.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try

        MyBase.Dispose()

    End Sub

End Class
