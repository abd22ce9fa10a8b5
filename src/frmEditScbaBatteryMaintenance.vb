' Adds or edits one SCBA battery maintenance record as a dialog over the battery form. Loading
' disables the battery form, fills the three pick lists with the current customer's entries from
' MySQL, and then either fills the dataset with the existing record by log ID or adds a blank
' bound row keyed to the battery and customer. Saving commits the bound row through the table
' adapter manager and refills the battery form's maintenance grid. Closing discards any
' uncommitted edit, re-enables the battery form, reselects a grid row and disposes this form.
Imports MySql.Data.MySqlClient
Public Class frmEditScbaBatteryMaintenance

    ''' <summary>
    ''' These initializers run once, when the form instance is constructed, so the login and battery
    ''' forms must already hold the customer ID, battery ID, log ID and add-or-edit flag by then.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalScbaBatteryID As String = frmScbaBattery.ScbaBatteryIDTextBox.Text
    Friend AddNewMaintenance As Boolean = frmScbaBattery.AddNewMaintenance
    Friend MaintLogID As String = frmScbaBattery.ScbaBatteryLogIDTextBox.Text
    ''' <summary>
    ''' Row index that the close handler reselects in the battery form's grid; no code here assigns
    ''' it, so it stays 0 unless set from outside.
    ''' </summary>
    Friend CurrentItemIndex As Integer

    Private Sub frmEditScbaBattertyMaintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The battery form stays disabled while this dialog is open and is re-enabled when it
            ' closes.
            frmScbaBattery.Enabled = False
            ' Each list loader catches and reports its own errors, so a failed list still lets the
            ' record load below run.
            LoadFormData_MaintenanceList()
            LoadFormData_WorkCompletedByList()
            LoadFormData_CommentsList()
            If AddNewMaintenance = False Then
                ' CInt throws on non-numeric IDs, and the Catch below then reports the error.
                ScbaBatteryMaintTableAdapter.FillByLogID(Me.DataDemonDataSet.ScbaBatteryMaint, CInt(GlobalCustomerID), CInt(MaintLogID))
            Else
                ' Clears any filter so the newly added row stays visible to the bound controls.
                ScbaBatteryMaintBindingSource.RemoveFilter()
                ScbaBatteryMaintBindingSource.AddNew()
                ' Writing the keys into the bound text boxes places them in the new row, so the
                ' saved record links to this battery and customer.
                ScbaBatteryInventory_ScbaBatteryIDTextBox.Text = GlobalScbaBatteryID
                Customers_CustomerIDTextBox.Text = GlobalCustomerID

                Maint_ItemComboBox.Text = ""
                Work_Completed_ByComboBox.Text = ""
                CommentsComboBox.Text = ""
                CostNumericUpDown.Value = 0
                ' A DateTimePicker raises ValueChanged only when its value differs, so stepping to
                ' yesterday first makes the assignment of today a real change even when the picker
                ' already shows today.
                DateDateTimePicker.Value = Today.Date.AddDays(-1)
                DateDateTimePicker.Value = Today.Date
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading maintenance record", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub LoadFormData_MaintenanceList()
        Try
            Maint_ItemComboBox.Items.Clear()
            Using SQLcon As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLcon.Open()
            Dim SQLquery As String = "SELECT MaintenanceItem FROM MaintenanceList WHERE Customers_CustomerID = @CustomerID  ORDER BY MaintenanceItem"
            Dim SQLcmd As New MySqlCommand(SQLquery, SQLcon)
            SQLcmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader also close the connection.
            Dim reader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    Maint_ItemComboBox.Items.Add(reader("MaintenanceItem").ToString)
                End While
            End If
            reader.Close()
            SQLcon.Close()
            SQLcmd.Dispose()
            SQLcon.Dispose()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub LoadFormData_WorkCompletedByList()
        Try
            Work_Completed_ByComboBox.Items.Clear()
            Using SQLcon As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLcon.Open()
            Dim SQLquery As String = "SELECT WorkCompletedBy FROM WorkCompletedByList WHERE Customers_CustomerID = @CustomerID  ORDER BY WorkCompletedBy"
            Dim SQLcmd As New MySqlCommand(SQLquery, SQLcon)
            SQLcmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    Work_Completed_ByComboBox.Items.Add(reader("WorkCompletedBy").ToString)
                End While
            End If
            reader.Close()
            SQLcon.Close()
            SQLcmd.Dispose()
            SQLcon.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading work completed by list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Sub LoadFormData_CommentsList()
        Try
            CommentsComboBox.Items.Clear()
            Using SQLcon As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLcon.Open()
            Dim SQLquery As String = "SELECT Comments FROM CommentsList WHERE Customers_CustomerID = @CustomerID  ORDER BY Comments"
            Dim SQLcmd As New MySqlCommand(SQLquery, SQLcon)
            SQLcmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    CommentsComboBox.Items.Add(reader("Comments").ToString)
                End While
            End If
            reader.Close()
            SQLcon.Close()
            SQLcmd.Dispose()
            SQLcon.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading comments list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' NumericUpDown parses typed text only on validation, so this pushes the text into
            ' Value before saving; "12.5" becomes 12.5, while non-numeric or out-of-range text
            ' throws and is handled by the Catch.
            CostNumericUpDown.Value = CostNumericUpDown.Text
            Validate()
            ScbaBatteryMaintBindingSource.EndEdit()
            ' UpdateAll runs the adapters' insert or update commands for the changed rows of the
            ' dataset.
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refills the battery form's maintenance grid so the saved row appears there.
            frmScbaBattery.ScbaBatteryMaintTableAdapter.FillByBatteryID(frmScbaBattery.DataDemonDataSet.ScbaBatteryMaint, CInt(GlobalCustomerID), CInt(GlobalScbaBatteryID))
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            Try
                Me.Cursor = Cursors.Default
                ' Discards the edit that failed to save; the inner Try hides any error raised
                ' while reporting the failure or closing.
                ScbaBatteryMaintBindingSource.CancelEdit()
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            Catch
            End Try
        End Try

    End Sub

    Private Sub frmEditScbaBattery_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' After a successful save EndEdit has already committed the row, so this only throws
            ' away edits left unsaved.
            ScbaBatteryMaintBindingSource.CancelEdit()
            ' Touches the battery form only when its window handle exists.
            If frmScbaBattery.IsHandleCreated Then
                frmScbaBattery.Enabled = True
                frmScbaBattery.Show()
                ' Reselects column 1 of the remembered row, and skips this when the index is past
                ' the last row, for example when the grid is empty.
                If CurrentItemIndex < frmScbaBattery.ScbaBatteryMaintDataGridView.Rows.Count Then
                    frmScbaBattery.ScbaBatteryMaintDataGridView.CurrentCell = frmScbaBattery.ScbaBatteryMaintDataGridView(1, CurrentItemIndex)
                End If
            End If
            Me.Cursor = Cursors.Default
            ' Disposing here means a later use of the default instance builds a new form whose
            ' field initializers read the current IDs again.
            MyBase.Dispose()
        Catch
            Me.Cursor = Cursors.Default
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
        ' The list editor opens modally, so this dialog waits until it is closed.
        frmMaintenanceItemList.ShowDialog()
    End Sub

    Private Sub PicEditWorkCompletedByList_Click(sender As Object, e As EventArgs) Handles PicEditWorkCompletedByList.Click
        frmWorkCompletedByList.ShowDialog()
    End Sub

    Private Sub PicEditCommentsList_Click(sender As Object, e As EventArgs) Handles PicEditCommetsList.Click
        frmCommentsList.ShowDialog()
    End Sub

    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CostNumericUpDown.GotFocus
        ' Selecting all of the text on focus lets the first keystroke replace the whole cost.
        CostNumericUpDown.Select(0, CostNumericUpDown.Text.Length)
    End Sub

    Private Sub Maint_ItemComboBox_keydown(sender As Object, e As EventArgs) Handles Maint_ItemComboBox.KeyDown
        ' Closes the drop-down on any key so typing goes into the text portion.
        Maint_ItemComboBox.DroppedDown = False
    End Sub

    Private Sub Work_Completed_ByComboBox_keydown(sender As Object, e As EventArgs) Handles Work_Completed_ByComboBox.KeyDown
        Work_Completed_ByComboBox.DroppedDown = False
    End Sub

    Private Sub CommentsComboBox_keydown(sender As Object, e As EventArgs) Handles CommentsComboBox.KeyDown
        CommentsComboBox.DroppedDown = False
    End Sub

    Private Sub CostNumericUpDown_keyup(sender As Object, e As EventArgs) Handles CostNumericUpDown.KeyUp
        ' The child at index 1 is used as the edit box. When the user clears it, it is refilled
        ' with "0.00" and Value is set to 0, so the text-to-Value assignment in Save never sees an
        ' empty string, which would throw.
        If CostNumericUpDown.Controls(1).Text = "" Then
            CostNumericUpDown.Controls(1).Text = "0.00"
            CostNumericUpDown.Value = 0
        End If
    End Sub

End Class
