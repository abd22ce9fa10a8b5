' Shows an equipment checklist report for one location of the logged-in customer in a local
' ReportViewer. Load always passes the station name. If the inventory form has a handle, its
' location drives an immediate fill and render; otherwise the customer's locations fill a combo
' box, and picking one builds the report. Each build sets the location parameter, fills
' InventoryByLocation by customer and location, then refreshes the viewer.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frmPrintChecklistReportViewer
    ''' <summary>
    ''' These values are copied from other forms when this form is constructed, so a location typed
    ''' into the inventory form afterwards does not reach this report.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim SelectedLocation As String = frmEquipmentInventory.EquipmentLocationTextBox1.Text
    ''' <summary>
    ''' Each wheel event on this form cancels just the next page navigation.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub rptPrintChecklistReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Send a param to the report with the current station name
            Dim stationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(stationParameter)

            ' A created handle means the inventory form has been shown, so its location is used
            ' and the picker controls stay hidden.
            If frmEquipmentInventory.IsHandleCreated = True Then
                lblSelect.Visible = False
                lblEquipmentLocation.Visible = False
                EquipmentLocationComboBox.Visible = False

                Dim locationParameter As New ReportParameter("LocationParameter", SelectedLocation)
                ReportViewer1.LocalReport.SetParameters(locationParameter)
                lblSelect.Visible = False

                ' CInt throws when the customer ID is not numeric; the Catch below then restores
                ' the inventory form's cursor and shows the message.
                InventoryByLocationTableAdapter.FillByLocation(DataDemonDataSet.InventoryByLocation, CInt(GlobalCustomerID), SelectedLocation)
                ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ' Zoom is fixed at 100 percent only on this path; the combo-box path keeps the
                ' viewer's current zoom.
                ReportViewer1.ZoomPercent = 100
                ReportViewer1.RefreshReport()
                frmEquipmentInventory.Cursor = Cursors.Default

            Else
                lblSelect.Visible = True
                lblEquipmentLocation.Visible = True
                EquipmentLocationComboBox.Visible = True
                LoadEquipmentLocations()
            End If
        Catch ex As Exception
            frmEquipmentInventory.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadEquipmentLocations() ' Loads Equip Locations in a given category, into the combo box
        Try
            ' Clearing first keeps repeated calls from listing each location twice.
            EquipmentLocationComboBox.Items.Clear()

            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()

            ' Rows are filtered by customer only, and sorted so the list reads alphabetically.
            Dim Query As String = "SELECT EquipmentLocation FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID ORDER BY EquipmentLocation"
            Dim Command As New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection.
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows = True Then

                While Reader.Read
                    EquipmentLocationComboBox.Items.Add(Reader.Item("EquipmentLocation").ToString)
                End While
            End If

            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Location Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EquipmentLocationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EquipmentLocationComboBox.SelectedIndexChanged
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repainting now shows the wait text before the synchronous fill blocks the form.
            Refresh()

            ' Update the locationParameter parameter
            Dim locationParameter As New ReportParameter("LocationParameter", EquipmentLocationComboBox.Text)
            ReportViewer1.LocalReport.SetParameters(locationParameter)
            lblSelect.Visible = False

            InventoryByLocationTableAdapter.FillByLocation(DataDemonDataSet.InventoryByLocation, CInt(GlobalCustomerID), EquipmentLocationComboBox.Text)
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            lblSelect.Visible = False
        Catch ex As Exception
            ' On failure the label goes back to its prompt so the user can pick again.
            lblSelect.Text = "Select equipment location to generate report"
            frmEquipmentInventory.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The flag is cleared here, so several wheel events before one navigation still cancel
            ' only that one, and later navigations pass.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Errors are ignored so that the form is still disposed if the selector form cannot be
            ' reached.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
