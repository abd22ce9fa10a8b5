''' <summary>
''' Edits or adds one SCBA mask maintenance record for the customer and mask chosen on frmScbaMask,
''' and reads its customer, mask ID, log ID and add-or-edit mode from other forms when this instance
''' is created. On load it disables frmScbaMask and fills the three pick-lists from
''' customer-filtered lookup tables. It then either loads the existing record by log ID or appends a
''' new bound row prefilled with mask, customer, blank text, zero cost and today's date. Saving
''' commits the bound row through the table adapter manager, refreshes the parent's maintenance grid
''' and closes the form. Closing cancels any pending edit, re-enables and shows the parent, and
''' disposes this form.
''' </summary>
Public Class frmEditScbaMaskMaintenance
    ''' <summary>
    ''' The field initializers run once, when the instance is built, so frmLogin and frmScbaMask
    ''' must already hold their values before this form is first opened.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalScbaMaskID As String = frmScbaMask.ScbaMaskIDTextBox.Text
    Friend CurrentItemIndex As Integer
    ''' <summary>
    ''' True selects the add path in the Load handler, and False loads the existing record named by
    ''' MaintLogID.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = frmScbaMask.AddNewMaintenance
    Friend MaintLogID As String = frmScbaMask.ScbaMaskLogIDTextBox.Text
    Friend ScbaMaskMaintID As String = ""


    Private Sub frmEditScbaMaskMaintenance_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The parent stays disabled until the FormClosed handler re-enables it, which keeps
            ' this form effectively modal over it.
            frmScbaMask.Enabled = False
            LoadFormData_MaintenanceList()
            LoadFormData_WorkCompletedByList()
            LoadFormData_CommentsList()

            If AddNewMaintenance = False Then
                ' This fills the bound table with the rows that match both the customer and the
                ' log ID, so the controls show the existing entry.
                Me.ScbaMaskMaintTableAdapter.FillByLogID(Me.DataDemonDataSet.ScbaMaskMaint, GlobalCustomerID, MaintLogID)

            Else

                ' The filter is removed so that the row AddNew appends is visible and current in
                ' the binding source.
                Me.ScbaMaskMaintBindingSource.RemoveFilter()
                Me.ScbaMaskMaintBindingSource.AddNew()
                ' The controls are bound, so setting their text writes the mask and customer keys
                ' into the new row before it is saved.
                ScbaMaskInventory_ScbaMaskIDTextBox.Text = GlobalScbaMaskID
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                Maint_ItemComboBox.Text = ""
                Work_Completed_ByComboBox.Text = ""
                CommentsComboBox.Text = ""
                CostNumericUpDown.Value = 0.00D
                ' The value is set to yesterday first so that the second assignment is a real
                ' change; a DateTimePicker already showing today would otherwise raise no change
                ' and leave today's date unwritten to the bound row.
                DateDateTimePicker.Value = Today.Date.AddDays(-1)
                DateDateTimePicker.Value = Today.Date
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading maintenance entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadFormData_MaintenanceList()
        Try
            Maint_ItemComboBox.Items.Clear()
            'Fill Maintenance Item combobox with saved items
                Using DatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim sql As String
            sql = "SELECT MaintenanceItem FROM MaintenanceList WHERE Customers_CustomerID = @CustomerID ORDER BY MaintenanceItem"
            Dim sqlCommand As New MySql.Data.MySqlClient.MySqlCommand(sql, DatabaseConnection)
            sqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim sqlDataReader As MySql.Data.MySqlClient.MySqlDataReader
            ' CloseConnection closes the connection as soon as the reader is closed.
            sqlDataReader = sqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' When the customer has no rows, the list stays empty after the Clear above.
            If sqlDataReader.HasRows Then
                Do While sqlDataReader.Read
                    Me.Maint_ItemComboBox.Items.Add(sqlDataReader("MaintenanceItem").ToString)
                Loop
            End If
            sqlDataReader.Close()
            DatabaseConnection.Close()
            sqlCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
            Cursor = Cursors.Default
            
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadFormData_WorkCompletedByList()
        Try
            Work_Completed_ByComboBox.Items.Clear()

            Using DatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                DatabaseConnection.Open()
                Dim sql As String
            ' This runs the same customer-filtered, sorted query pattern as the maintenance list,
            ' against the work-completed-by table.
            sql = "SELECT WorkCompletedBy FROM WorkCompletedByList WHERE Customers_CustomerID = @CustomerID ORDER BY WorkCompletedBy"
            Dim sqlCommand As New MySql.Data.MySqlClient.MySqlCommand(sql, DatabaseConnection)
            sqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim sqlDataReader As MySql.Data.MySqlClient.MySqlDataReader
            sqlDataReader = sqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If sqlDataReader.HasRows Then
                Do While sqlDataReader.Read
                    Me.Work_Completed_ByComboBox.Items.Add(sqlDataReader("WorkCompletedBy").ToString)
                Loop
            End If
            sqlDataReader.Close()
            DatabaseConnection.Close()
            sqlCommand.Dispose()
            DatabaseConnection.Dispose()

            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading work completed by list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadFormData_CommentsList()
        Try
            CommentsComboBox.Items.Clear()
            Using DatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim sql As String
            ' This runs the same pattern again for the saved comments, which fill the comments
            ' combo box.
            sql = "SELECT Comments FROM CommentsList WHERE Customers_CustomerID = @CustomerID ORDER BY Comments"
            Dim sqlCommand As New MySql.Data.MySqlClient.MySqlCommand(sql, DatabaseConnection)
            sqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim sqlDataReader As MySql.Data.MySqlClient.MySqlDataReader
            sqlDataReader = sqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If sqlDataReader.HasRows Then
                Do While sqlDataReader.Read
                    Me.CommentsComboBox.Items.Add(sqlDataReader("Comments").ToString)
                Loop
            End If
            sqlDataReader.Close()
            DatabaseConnection.Close()
            sqlCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading comments list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Cursor = Cursors.WaitCursor

            ' Typed text that the control has not yet committed is copied into Value, so the saved
            ' cost matches what the user sees.
            CostNumericUpDown.Value = CostNumericUpDown.Text

            'Save Data
            Validate()
            ' EndEdit pushes the current control values into the data row, and UpdateAll then
            ' writes every pending change in the dataset to the database.
            Me.ScbaMaskMaintBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The parent's grid is reloaded by customer and mask, so the new or edited entry
            ' appears there.
            frmScbaMask.ScbaMaskMaintTableAdapter.FillByMaskID(frmScbaMask.DataDemonDataSet.ScbaMaskMaint, GlobalCustomerID, GlobalScbaMaskID)
            Cursor = Cursors.Default
            Close()
        Catch ex As Exception
            Try
                Cursor = Cursors.Default
                ' On failure the pending edit is discarded before the error is shown and the form
                ' is closed.
                ScbaMaskMaintBindingSource.CancelEdit()
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Close()
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' This handler runs on every close, whether after a save, after an error or when the user
    ''' dismisses the form.
    ''' </summary>
    Private Sub frmEditScbaMask_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' After a successful save there is no pending edit left, so this only discards unsaved
            ' changes.
            ScbaMaskMaintBindingSource.CancelEdit()
            If frmScbaMask.IsHandleCreated Then
                frmScbaMask.Enabled = True
                frmScbaMask.Show()
                ' The index is checked against the grid's row count, so selecting column 1 of that
                ' row cannot go out of range.
                If Me.CurrentItemIndex < frmScbaMask.TblScbaMaskMaintDataGridView.Rows.Count Then
                    frmScbaMask.TblScbaMaskMaintDataGridView.CurrentCell = frmScbaMask.TblScbaMaskMaintDataGridView(1, Me.CurrentItemIndex)
            End If
        End If
            Cursor = Cursors.Default
            ' Disposing the instance means the next time the form is opened its field initializers
            ' read fresh values from the other forms.
            Me.Dispose()
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicEditMaintItemList_Click(sender As Object, e As EventArgs) Handles PicEditMaintenanceList.Click
        ' Each of these three buttons opens its list editor as a modal dialog.
        frmMaintenanceItemList.ShowDialog()
    End Sub
    Private Sub PicEditWorkCompletedByList_Click(sender As Object, e As EventArgs) Handles PicEditWorkCompletedByList.Click
        frmWorkCompletedByList.ShowDialog()
    End Sub

    Private Sub PicEditCommentsList_Click(sender As Object, e As EventArgs) Handles PicEditCommetsList.Click
        frmCommentsList.ShowDialog()
    End Sub

    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CostNumericUpDown.GotFocus
        ' All of the text is selected on focus, so the first key typed replaces the whole cost.
        CostNumericUpDown.Select(0, CostNumericUpDown.Text.Length)
    End Sub

    Private Sub Maint_ItemComboBox_keydown(sender As Object, e As EventArgs) Handles Maint_ItemComboBox.KeyDown
        ' Each key press closes the dropdown so the list does not cover the text being typed.
        Maint_ItemComboBox.DroppedDown = False
    End Sub
    Private Sub Work_Completed_ByComboBox_keydown(sender As Object, e As EventArgs) Handles Work_Completed_ByComboBox.KeyDown
        Work_Completed_ByComboBox.DroppedDown = False
    End Sub
    Private Sub CommentsComboBox_keydown(sender As Object, e As EventArgs) Handles CommentsComboBox.KeyDown
        CommentsComboBox.DroppedDown = False
    End Sub

    Private Sub CostNumericUpDown_keyup(sender As Object, e As EventArgs) Handles CostNumericUpDown.KeyUp
        ' The child control at index 1 holds the editable text; if it is cleared, both the text
        ' and Value are reset to zero, so the save step always has a number to convert.
        If CostNumericUpDown.Controls.Item(1).Text = "" Then
            CostNumericUpDown.Controls.Item(1).Text = "0.00"
            CostNumericUpDown.Value = 0.00D
        End If
    End Sub

End Class
