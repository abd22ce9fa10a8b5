' Lets the user pick one of the logged-in customer's equipment locations and shows an inventory
' report for that location. On load, the location combo box is filled from the EquipmentLocations
' table. Choosing an entry passes the location to the local report as a parameter, fills the
' InventoryByLocation table through the table adapter and refreshes the viewer. A mouse-wheel flag
' cancels the viewer's next page change.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frmCompartmentListReportViewer

    ''' <summary>
    ''' These values are copied from frmLogin when the form is constructed, so later changes there
    ''' are not seen by this instance.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString

    Dim SelectedLocation As String = frmEquipmentInventory.EquipmentLocationTextBox1.Text
    ''' <summary>
    ''' Set by a wheel event on the form and cleared by the next PageNavigation, which it cancels.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmCompartmentListReportViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            lblSelect.Visible = True
            lblEquipmentLocation.Visible = True
            EquipmentLocationComboBox.Visible = True
            LoadEquipmentLocations()

        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub LoadEquipmentLocations()
        Dim mySqlConn As MySqlConnection = Nothing
        Try
            ' Clearing first keeps a repeated call from listing each location twice.
            EquipmentLocationComboBox.Items.Clear()
            mySqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            mySqlConn.Open()
            Dim query = "SELECT EquipmentLocation FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID ORDER BY EquipmentLocation"
            Dim cmd As New MySqlCommand(query, mySqlConn)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader also close the connection; if an exception
            ' skips the cleanup below, the Finally block still disposes the connection.
            Dim dataReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            ' With no rows the combo box stays empty, so no selection can occur and the report is
            ' never filled.
            If dataReader.HasRows Then
                While dataReader.Read
                    EquipmentLocationComboBox.Items.Add(dataReader("EquipmentLocation").ToString())
                End While
            End If

            dataReader.Close()
            mySqlConn.Close()
            cmd.Dispose()
            mySqlConn.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Location Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If mySqlConn IsNot Nothing Then mySqlConn.Dispose()
        End Try
    End Sub

    Private Sub EquipmentLocationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EquipmentLocationComboBox.SelectedIndexChanged

        Try
            Dim sections As New ReportParameter("LocationParameter", EquipmentLocationComboBox.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {sections})

            lblSelect.Visible = False

            ' CInt turns the customer ID text into an integer, for example "42" into 42;
            ' non-numeric text throws here, skipping the refresh and showing the Load Error
            ' message.
            InventoryByLocationTableAdapter.FillByLocation(DataDemonDataSet.InventoryByLocation, CInt(GlobalCustomerID), EquipmentLocationComboBox.Text)

            ' Print layout at a fixed 100% zoom is reapplied on each selection before the refresh.
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' One page change is cancelled per wheel event.
            If (MouseScroll) Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try

        MyBase.Dispose()
    End Sub

End Class
