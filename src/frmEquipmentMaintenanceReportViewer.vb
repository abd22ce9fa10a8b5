Public Class frmEquipmentMaintenanceReportViewer
    ' Declare global variables
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Read once when the form is created; later changes on the login form are not seen here.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' The inventory item whose maintenance log is printed: the one selected on the maintenance
    ''' screen that opened this viewer.
    ''' </summary>
    Dim EquipmentID As String = String.Empty
    ''' <summary>
    ''' Set by a wheel event on the form and cleared only when a page turn is cancelled, so it stays
    ''' set until some page turn consumes it.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmEquipmentMaintenanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' The prompt stays visible until a report has been generated.
            lblSelect.Visible = True

            ' Check if the form exists and has been loaded
            If frmMaintenance.IsHandleCreated Then
                ' The item selected in the maintenance screen's inventory grid
                EquipmentID = CStr(frmMaintenance.CurrentSelectedEquipmentID)
            End If

            ' Set start and end date to report defaults
            Call SetDefaultDates()

            Call LookUpInventoryItem()

            ' The item is already chosen, so the log for the default dates is shown straight away.
            Call RefreshButton_Click(sender, e)

        Catch ex As Exception

            MessageBox.Show(ex.Message, " Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub SetDefaultDates()

        ' Set start and end date to report defaults
        Try

            Dim dateValue As Date = Now.Date

            ' Set start and end date to report defaults
            Dim startDate As DateTime = New Date(dateValue.Year, 1, 1)
            Dim endDate As DateTime = New Date(dateValue.Year, 12, 31)

            StartDateTimePicker.Value = startDate
            EndDateTimePicker.Value = endDate

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click

        Try

            ' Verify item
            If Not IsNumeric(EquipmentID) Then
                MessageBox.Show("You must select an item!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Refresh repaints now, so the wait text shows before the blocking fill and render.
            lblSelect.Visible = True : lblSelect.Text = "Please Wait...  Generating Report" : Refresh()

            ' Declare report parameters
            Dim reportParameterStation As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim reportParameterStartDate As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))
            Dim reportParameterEndDate As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", CStr(EndDateTimePicker.Value))
            Dim reportParameterInventoryItem As New Microsoft.Reporting.WinForms.ReportParameter("InventoryItemParameter", lblItemName.Text)

            ' Set the report parameters for the report
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterEndDate})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterStartDate})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterInventoryItem})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterStation})

            ' This line of code loads data into the 'DataDemonDataSet.EquipmentMaintenanceReport' table.
            Call EquipmentMaintenanceReportTableAdapter.Fill(Me.DataDemonDataSet.EquipmentMaintenanceReport, CInt(GlobalCustomerID), CInt(EquipmentID), StartDateTimePicker.Value, EndDateTimePicker.Value)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout) ' Set to Print Layout for page navigation
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            lblSelect.Visible = False : lblSelect.Text = "Select dates to generate report"

            Exit Sub

        Catch ex As Exception

            lblSelect.Text = "Select dates to generate report"
            MessageBox.Show(ex.Message, "Error Generating Report", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Exit Sub

    End Sub

    Private Sub LookUpInventoryItem()

        ' Find the name of the item whose log is printed
        Try

            lblItemName.Text = String.Empty

            If Not IsNumeric(EquipmentID) Then Exit Sub

            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            conn.Open()

            Dim SQLstring As String = "SELECT InventoryItem FROM Inventory WHERE Customers_CustomerID = @CustomerID AND EquipmentID = @EquipmentID"

            Dim command As New MySql.Data.MySqlClient.MySqlCommand(SQLstring, conn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@EquipmentID", EquipmentID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader

            reader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows = True Then
                While reader.Read
                    lblItemName.Text = reader("InventoryItem").ToString
                End While
            End If

            reader.Close() : conn.Close() : command.Dispose() : conn.Dispose()

            Exit Sub

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Error Looking up inventory item", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Exit Sub

    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel

        ' This procedure controls the page movement of the report by only allowing Mouse Clicks

        MouseScroll = True ' Set mouse scroll event to true

    End Sub

    ''' <summary>
    ''' Cancels exactly one page turn per raised flag, then lowers the flag so the next turn goes
    ''' through.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        ' This procedure controls the page movement of the report by only allowing Mouse Clicks

        Try

            If MouseScroll = True Then

                MouseScroll = False ' Reset mouse scroll -- set to false

                ' Cancel the mouse scroll event
                e.Cancel = True

            End If

        Catch ex As Exception

        End Try

    End Sub

    ' Procedure to close form.
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed

        ' Close and dispose of this form
        MyBase.Dispose()

    End Sub

End Class
