' Form that shows the completed education report for a chosen date range. On load, the two date
' pickers default to the first and last day of the current year. The refresh button passes the
' station and dates to the report as parameters, fills the report's table for the logged-in
' customer, and redraws it. The MouseScroll flag links the form's wheel handler to the
' page-navigation handler so that one page change can be cancelled. Closing resets the selector
' form's cursor and disposes this form.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.SqlClient
Imports System.Security.AccessControl
Imports System.Runtime.Remoting
Imports Microsoft.VisualBasic.Logging
Imports System.Globalization

Public Class frmCompletedEducationReportViewer
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Copied once when the form is created; the fill later converts it with CInt, so a non-numeric
    ''' value throws and is reported by the refresh handler's catch.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set by the wheel handler and cleared by the page-navigation handler.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmCompletedEducationReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblselect.Visible = True
            ' SetDefaultDates shows its own error box, so this catch only covers the label change.
            Call SetDefaultDates()
        Catch
        End Try
    End Sub
    Private Sub SetDefaultDates()
        Try
            Dim CurrentYear As String = Now.Date.ToString("yyyy", CultureInfo.InvariantCulture)
            ' Both strings are parsed month-first under the invariant culture, giving January 1
            ' and December 31 of the current year whatever the user's locale.
            Dim StartofThisYear As Date = Convert.ToDateTime("1/1/" & CurrentYear, CultureInfo.InvariantCulture)
            Dim EndofThisYear As Date = Convert.ToDateTime("12/31/" & CurrentYear, CultureInfo.InvariantCulture)
            StartDateTimePicker.Value = StartofThisYear
            EndDateTimePicker.Value = EndofThisYear
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblselect.Visible = True
            lblselect.Text = "Please Wait...  Generating Report"
            ' Repaints the form so the wait text appears before the fill blocks the UI thread.
            Me.Refresh()
            Dim Station As ReportParameter = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDate As ReportParameter = New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDate As ReportParameter = New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            Dim SDate As Date = StartDateTimePicker.Value
            Dim Edate As Date = EndDateTimePicker.Value
            ' All three parameters are set before the fill and RefreshReport, so the report
            ' renders with the current station and dates.
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Station})
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDate})
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDate})
            ' Uses the same picker values as the report parameters, so the data and the shown
            ' range agree.
            CompletedEducationReportTableAdapter.Fill(Me.DataDemonDataSet.CompletedEducationReport, CInt(GlobalCustomerID), StartDateTimePicker.Value, EndDateTimePicker.Value)
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
            ' Only reached on success; after an exception the label keeps the wait text.
            lblselect.Visible = False
            lblselect.Text = "Select start and end dates to generate report"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        'stops the reportviewer from scrolling when the mouse scroll button is used in the report viewer.
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        'stops the reportviewer from scrolling when the mouse scroll button is used in the report viewer.
        Try
            ' The flag is cleared on first use, so only one page change is cancelled per wheel
            ' event; it starts False, so page changes before any wheel use go through.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Restores the default cursor on the report selector form before this form is
            ' disposed.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub
End Class
