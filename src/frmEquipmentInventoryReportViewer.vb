' Shows one customer's equipment inventory report for a single location in a ReportViewer. On load
' it sets the station parameter. If the equipment inventory form is open, it reports that form's
' location straight away. Otherwise it fills a combo box with the customer's locations from MySQL
' and waits for the user to pick one. Picking a location sets the location parameter, refills the
' typed dataset through the table adapter and refreshes the report. A flag set by mouse wheel
' events cancels the next page navigation.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frmEquipmentInventoryReportViewer

    ''' <summary>
    ''' These field initializers run when the form instance is constructed, so they copy the other
    ''' forms' values at that moment.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Later edits to the inventory form's location text box are not seen by this form.
    ''' </summary>
    Dim SelectedLocation As String = frmEquipmentInventory.EquipmentLocationTextBox1.Text
    Dim MouseScroll As Boolean = False 'Flag to determine if report page change is from mouse scrolling

    Private Sub rptEquipmentInventoryReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            'Load current station to the report
            Dim CurrentStation As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {CurrentStation})

            ' IsHandleCreated on the default instance is used as the test for whether the
            ' inventory form is currently open.
            If frmEquipmentInventory.IsHandleCreated Then
                'If the equipment inventory form is open, go directly to the report for its location
                lblEquipmentLocation.Visible = False
                EquipmentLocationComboBox.Visible = False
                lblSelect.Visible = False
                Dim SelectedEquipmentLocationParameter As New ReportParameter("LocationParameter", SelectedLocation)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SelectedEquipmentLocationParameter})
                ' CInt throws if the customer ID is not numeric, and the Catch below then reports
                ' it as a load error.
                Me.InventoryByLocationTableAdapter.FillByLocation(Me.DataDemonDataSet.InventoryByLocation, CInt(GlobalCustomerID), SelectedLocation)
                ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

                Me.ReportViewer1.RefreshReport()
                ' The inventory form's cursor is reset here and in the Catch, so it is restored
                ' whether or not the load succeeds.
                frmEquipmentInventory.Cursor = Cursors.Default
            Else
                lblEquipmentLocation.Visible = True
                EquipmentLocationComboBox.Visible = True
                lblSelect.Visible = True
                LoadEquipmentLocations()
            End If

        Catch ex As Exception
            frmEquipmentInventory.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadEquipmentLocations()
        Try
            EquipmentLocationComboBox.Items.Clear()

            'Open connection to database
            Using EquipmentLocationConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            EquipmentLocationConnection.Open()

            ' The customer ID is passed as a parameter, and ORDER BY makes the combo list
            ' alphabetical.
            Dim EquipmentLocationQuery As String = "SELECT EquipmentLocation FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID ORDER BY EquipmentLocation"
            Dim EquipmentLocationSQLCommand As New MySqlCommand(EquipmentLocationQuery, EquipmentLocationConnection)
            EquipmentLocationSQLCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection closes the connection when the reader closes, and the Using block
            ' disposes it again on exit.
            Dim EquipmentLocationDataReader As MySqlDataReader = EquipmentLocationSQLCommand.ExecuteReader(CommandBehavior.CloseConnection)

            ' If there are no rows, the combo stays empty, so SelectedIndexChanged never fires and
            ' the report stays blank.
            If EquipmentLocationDataReader.HasRows Then
                While EquipmentLocationDataReader.Read
                    EquipmentLocationComboBox.Items.Add(EquipmentLocationDataReader("EquipmentLocation").ToString)
                End While
            End If

            'Close and Dispose of EquipmentLocationConnection
            EquipmentLocationDataReader.Close()
            EquipmentLocationConnection.Close()
            EquipmentLocationSQLCommand.Dispose()
            EquipmentLocationConnection.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Location Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EquipmentLocationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EquipmentLocationComboBox.SelectedIndexChanged
        Try
            lblSelect.Visible = False
            ' The combo's Text is used both as the report parameter and as the fill filter.
            Dim SelectedEquipmentLocationParameter As New ReportParameter("LocationParameter", EquipmentLocationComboBox.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SelectedEquipmentLocationParameter})
            Me.InventoryByLocationTableAdapter.FillByLocation(Me.DataDemonDataSet.InventoryByLocation, CInt(GlobalCustomerID), EquipmentLocationComboBox.Text)
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ' Zoom is reset to 100 percent on every selection.
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            frmEquipmentInventory.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' Only the PageNavigation handler clears this flag, so it stays set until the next
        ' navigation.
        MouseScroll = True 'If MouseWheel event occurs set flag that report page navigation is initiated by mouse scrolling
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                MouseScroll = False 'Reset the mouse scrolling flag
                ' Other ways of paging, such as the toolbar buttons, are not affected.
                e.Cancel = True 'Cancel page navigation by mouse scrolling, all other means of page navigation works
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        ' Errors from restoring the selector's cursor are swallowed, so Dispose always runs when
        ' the form closes.
        Dispose()
    End Sub
End Class
