Imports Microsoft.Reporting.WinForms

Public Class frmCompleteEquipmentInventoryReportViewer

    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID

    'this will be a weird one, I want to intercept the mouse scroll functionality.
    ' so we set a module level bool MouseScroll
    ' we also add a handler to the mouse scroll that just sets the MouseScroll variable true
    ' then in the Page Navigation event handler
    ' we wrap in a Try - Catch
    ' and we check whether MouseScroll is set, if so, we set it to False and then Cancel the action
    Private MouseScroll As Boolean = False

    Private Sub frmCompleteEquipmentInventoryReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The station comes from the main menu's label text, so the report shows whatever
            ' station that label holds when this form loads.
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})
            ' ClearBeforeFill is set, so the table is emptied before the rows for the logged-in
            ' customer are loaded.
            Me.InventoryByLocationTableAdapter.Fill(Me.DataDemonDataSet.InventoryByLocation, GlobalCustomerID)

            ' Print layout and 100 percent zoom are set before the refresh so the first render
            ' uses them.
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent

            ReportViewer1.ZoomPercent = 100

            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This handles the form's wheel event, not the viewer's own.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        'set our global variable
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        'if our global MouseScroll is set
        Try
            ' Only one page turn is cancelled per wheel event, since the flag is cleared here and
            ' only the wheel handler sets it again.
            If MouseScroll = True Then
                'set MouseScroll to False
                MouseScroll = False
                ' cancel the event
                e.Cancel = True
            End If
        Catch
            'do nothing
        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        'this line changes the cursor to its default shape
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
            'do nothing
        End Try

        MyBase.Dispose()
    End Sub

End Class
