' Shows the cancer bill report for the current station and customer, loaded the same way as the
' other report viewers. A flag set by the form's mouse wheel event lets the next page navigation
' be cancelled, so a wheel turn does not flip the page.
Imports Microsoft.Reporting.WinForms

Public Class frmCancerBillReportViewer
    ''' <summary>
    ''' Copied from the login form when this form is created, and later converted with CInt, so a
    ''' non-numeric ID fails inside the Try.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so a page navigation before any wheel event goes through.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    'load form
    Private Sub frmCancerBillReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Dim s As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Me.ReportViewer1.LocalReport.SetParameters({s})

            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))

            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error generating the report", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Handles the form's wheel event, not the viewer's, and only arms the flag.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True

    End Sub

    ''' <summary>
    ''' Cancels exactly one navigation after each wheel event and then clears the flag. Two wheel
    ''' events before a navigation still cancel only one.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If

        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        Try
            ' Wrapped in a Try so a failed cursor reset still lets the form be disposed.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
