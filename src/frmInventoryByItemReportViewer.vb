' Builds an inventory-by-item report for the customer ID taken from the login form. On load, the
' station shown on the main menu goes to the report as a parameter and the combo box is filled
' with that customer's item names. Choosing an item passes it to the report, fills the dataset
' through the table adapter and renders the report. A mouse-wheel flag lets the next page
' navigation be cancelled. Closing the form resets the report selector's cursor.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class frmInventoryByItemReportViewer
    ''' <summary>
    ''' Read once when this form instance is created, so a later change on the login form does not
    ''' reach this instance.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim MouseScroll As Boolean = False

    Private Sub frmInventoryByItemReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            lblSelect.Visible = True
            ' The station parameter must be set before any item is chosen, because item selection
            ' only adds the item parameter.
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(StationParameter)
            LoadInventoryItems()

        Catch ex As Exception
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadInventoryItems()
        Try
            ' Clearing first means repeated calls do not add each item twice. With no matching
            ' rows, the list stays empty.
            InventoryItemComboBox.Items.Clear()

            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()

            Dim query As String
            query = "SELECT DISTINCT InventoryItem FROM Inventory  WHERE Customers_CustomerID = @CustomerID " _
                & "ORDER BY InventoryItem"

            Dim command As MySqlCommand = New MySqlCommand(query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim ReadRecord As MySqlDataReader
            ' With CloseConnection, closing the reader also closes the connection.
            ReadRecord = command.ExecuteReader(CommandBehavior.CloseConnection)

            If ReadRecord.HasRows Then
                While ReadRecord.Read()

                    Me.InventoryItemComboBox.Items.Add(ReadRecord.Item("InventoryItem").ToString)

                End While
            End If

            ReadRecord.Close()
            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Inventory Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub InventoryItemComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles InventoryItemComboBox.SelectedIndexChanged
        Try

            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait text is visible before the fill blocks the UI thread.
            Me.Refresh()
            Dim ItemParameter As New ReportParameter("ItemParameter", Me.InventoryItemComboBox.Text)
            ReportViewer1.LocalReport.SetParameters(ItemParameter)

            lblSelect.Visible = False

            ' CInt throws if the customer ID is not numeric. The Catch then restores the prompt
            ' text.
            InventoryByItemReportTableAdapter.Fill(DataDemonDataSet.InventoryByItemReport, CInt(GlobalCustomerID), InventoryItemComboBox.Text)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            lblSelect.Text = "Select Inventory Item to generate report"
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Only the first navigation following a wheel over the form is cancelled, because the
            ' flag is cleared here.
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
        ' The form disposes itself once closed.
        Me.Dispose()
    End Sub
End Class
