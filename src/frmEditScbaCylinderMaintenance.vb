' Adds or edits one cylinder maintenance record in a dialog opened over frmScbaCylinder. When the
' form is created, its fields copy the connection string, customer ID, cylinder ID, log ID and
' add/edit flag from the default instances of frmLogin and frmScbaCylinder. Load disables the
' parent and fills three combo boxes from per-customer MySQL lookup tables. It then either loads
' the existing log row into the dataset or adds a new bound row with preset values. Save writes
' through TableAdapterManager and refreshes the parent's maintenance grid; closing re-enables the
' parent and disposes the dialog.
Imports MySql.Data.MySqlClient

Public Class frmEditScbaCylinderMaintenance
    ''' <summary>
    ''' These initializers run once, when the instance is constructed, so later changes on the login
    ''' or cylinder form are not seen by this dialog.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalScbaCylinderID As String = frmScbaCylinder.ScbaCylinderIDTextBox.Text
    ''' <summary>
    ''' Never assigned here, so it stays 0; the close handler uses it to pick a row in the parent's
    ''' grid only when that row exists.
    ''' </summary>
    Friend CurrentItemIndex As Integer
    Friend AddNewMaintenance As Boolean = frmScbaCylinder.AddNewMaintenance
    Friend MaintLogID As String = frmScbaCylinder.CylincerMaintLogIDTextBox.Text
    Friend ScbaPackMaintID As String = ""
    Private Sub frmEditScbaCylinderMaintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            ' The parent stays disabled while this dialog is open; the FormClosed handler
            ' re-enables it.
            frmScbaCylinder.Enabled = False
            ' Each list loader catches and reports its own errors, so a failed lookup list does
            ' not stop the rest of the load.
            LoadFormData_MaintenanceList()
            LoadFormData_WorkCompletedByList()
            LoadFormData_CommentsList()

            If AddNewMaintenance = False Then

                ' Edit mode needs numeric customer and log IDs. If either is not numeric, CInt
                ' throws, and the Catch reports the error and closes the dialog.
                Me.ScbaCylinderMaintTableAdapter.FillByLogID(Me.DataDemonDataSet.ScbaCylinderMaint, CInt(GlobalCustomerID), CInt(MaintLogID))

            Else
                ' Clearing the filter before AddNew keeps the new row from being hidden by a
                ' filter it does not match.
                ScbaCylinderMaintBindingSource.RemoveFilter()
                ScbaCylinderMaintBindingSource.AddNew()
                ScbaCylinderInventory_ScbaCylinderIDTextBox.Text = GlobalScbaCylinderID
                Customers_CustomerIDTextBox.Text = GlobalCustomerID

                ' Blanking the combo texts and cost means a new record starts empty rather than
                ' showing leftover text.
                Maint_ItemComboBox.Text = ""
                Work_Completed_ByComboBox.Text = ""
                CommentsComboBox.Text = ""
                CostNumericUpDown.Value = 0
                ' Setting yesterday first makes the next assignment a real change, so today's date
                ' is raised as a change even when the picker already showed today.
                DateDateTimePicker.Value = Today.Date.AddDays(-1)
                DateDateTimePicker.Value = Today.Date

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Closing is posted with BeginInvoke, so it runs after Load has returned instead of
            ' from inside the Load handler.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        End Try
    End Sub
    ''' <summary>
    ''' Clears the maintenance combo and then adds each MaintenanceItem for the current customer,
    ''' sorted by name, so repeated calls do not duplicate entries. On error it shows the message
    ''' and keeps whatever items were already added.
    ''' </summary>
    Public Sub LoadFormData_MaintenanceList()
        Try

            Maint_ItemComboBox.Items.Clear()

            Using mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            Dim mySqlCommand As MySqlCommand
            Dim Records As MySqlDataReader

            mySqlConnection.Open()

            Dim Sql As String


            Sql = "SELECT * FROM MaintenanceList WHERE Customers_CustomerID = @CustomerID  ORDER BY MaintenanceItem"

            mySqlCommand = New MySqlCommand(Sql, mySqlConnection)
            ' The customer ID is bound as a parameter from the string field, not concatenated into
            ' the SQL.
            mySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection; the Using block
            ' disposes it again at its end.
            Records = mySqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If Records.HasRows Then
                Do While Records.Read()
                    Maint_ItemComboBox.Items.Add(Records("MaintenanceItem").ToString())
                Loop
            End If
            Records.Close()
            mySqlConnection.Close()
            mySqlCommand.Dispose()
            mySqlConnection.Dispose()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception

            Me.Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same pattern as the maintenance list, reading WorkCompletedBy values for the
    ''' current customer into their combo.
    ''' </summary>
    Public Sub LoadFormData_WorkCompletedByList()


        Try
            Work_Completed_ByComboBox.Items.Clear()

            Using mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            Dim mySqlCommand As MySqlCommand
            Dim Records As MySqlDataReader

            mySqlConnection.Open()

            Dim Sql As String


            Sql = "SELECT WorkCompletedBy FROM WorkCompletedByList WHERE Customers_CustomerID = @CustomerID  ORDER BY WorkCompletedBy"

            mySqlCommand = New MySqlCommand(Sql, mySqlConnection)
            mySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Records = mySqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If Records.HasRows Then
                Do While Records.Read()
                    Work_Completed_ByComboBox.Items.Add(Records("WorkCompletedBy").ToString())
                Loop
            End If
            Records.Close()
            mySqlConnection.Close()
            mySqlCommand.Dispose()
            mySqlConnection.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading work completed by list", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Uses the same pattern again, reading Comments for the current customer into the comments
    ''' combo.
    ''' </summary>
    Public Sub LoadFormData_CommentsList()

        Try

            CommentsComboBox.Items.Clear()

            Using mySqlConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            Dim mySqlCommand As MySqlCommand
            Dim Records As MySqlDataReader

            mySqlConnection.Open()

            Dim Sql As String


            Sql = "SELECT Comments FROM CommentsList WHERE Customers_CustomerID = @CustomerID  ORDER BY Comments"

            mySqlCommand = New MySqlCommand(Sql, mySqlConnection)
            mySqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Records = mySqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If Records.HasRows Then
                Do While Records.Read()
                    CommentsComboBox.Items.Add(Records("Comments").ToString())
                Loop
            End If
            Records.Close()
            mySqlConnection.Close()
            mySqlCommand.Dispose()
            mySqlConnection.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading comments list", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    ''' <summary>
    ''' Commits the form's values to the bound row, writes the dataset to the database, refreshes
    ''' the parent's grid and closes the dialog.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Copies the typed text into Value, because typed text may not yet be committed to
            ' Value. Non-numeric text makes CDec throw, which leads to the Catch.
            CostNumericUpDown.Value = CDec(CostNumericUpDown.Text)
            ' The order matters: Validate pushes control values into the row, EndEdit commits the
            ' row, and only then does UpdateAll send it to the database.
            Me.Validate()
            Me.ScbaCylinderMaintBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(DataDemonDataSet)

            ' Reloads the parent's rows for this customer and cylinder, so the saved record
            ' appears in its grid.
            frmScbaCylinder.ScbaCylinderMaintTableAdapter.FillByCylinderID(frmScbaCylinder.DataDemonDataSet.ScbaCylinderMaint, CInt(GlobalCustomerID), CInt(GlobalScbaCylinderID))
            Me.Cursor = Cursors.Default
            Me.Close()

        Catch ex As Exception

            Try

                Me.Cursor = Cursors.Default

                ' On any failure the pending edit is discarded and the dialog closes; the inner
                ' Try keeps a second error from escaping the handler.
                ScbaCylinderMaintBindingSource.CancelEdit()
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' After a save the edit was already ended, so CancelEdit only drops changes that were never
    ''' committed. The parent is touched only if its window handle still exists.
    ''' </summary>
    Private Sub frmEditScbaCylinder_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed

        Try

            ScbaCylinderMaintBindingSource.CancelEdit()

            If frmScbaCylinder.IsHandleCreated Then
                frmScbaCylinder.Enabled = True
                frmScbaCylinder.Show()
                ' The index is checked against the row count, because Item throws for a row that
                ' does not exist; column 1 is the cell selected.
                If CurrentItemIndex < frmScbaCylinder.TblScbaCylinderMaintDataGridView.Rows.Count Then
                    frmScbaCylinder.TblScbaCylinderMaintDataGridView.CurrentCell = frmScbaCylinder.TblScbaCylinderMaintDataGridView.Item(1, CurrentItemIndex)
                End If
            End If
            Me.Cursor = Cursors.Default
            Me.Dispose()

        Catch
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' The border appears on hover and is removed on leave, showing that the picture acts as a
    ''' button.
    ''' </summary>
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

    ''' <summary>
    ''' Each list editor opens modally, so this dialog waits until it is closed.
    ''' </summary>
    Private Sub PicEditMaintItemList_Click(sender As Object, e As EventArgs) Handles PicEditMaintenanceList.Click
        frmMaintenanceItemList.ShowDialog()

    End Sub

    Private Sub PicEditWorkCompletedByList_Click(sender As Object, e As EventArgs) Handles PicEditWorkCompletedByList.Click
        frmWorkCompletedByList.ShowDialog()

    End Sub
    Private Sub PicEditCommentsList_Click(sender As Object, e As EventArgs) Handles PicEditCommetsList.Click
        frmCommentsList.ShowDialog()

    End Sub

    ''' <summary>
    ''' Selecting all the text on focus lets typing replace the cost instead of adding to it.
    ''' </summary>
    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CostNumericUpDown.GotFocus
        CostNumericUpDown.Select(0, CostNumericUpDown.Text.Length)
    End Sub

    ''' <summary>
    ''' Closing the drop-down on each key press keeps the open list from covering what is typed.
    ''' </summary>
    Private Sub Maint_ItemComboBox_keydown(sender As Object, e As EventArgs) Handles Maint_ItemComboBox.KeyDown
        Maint_ItemComboBox.DroppedDown = False
    End Sub
    Private Sub Work_Completed_ByComboBox_keydown(sender As Object, e As EventArgs) Handles Work_Completed_ByComboBox.KeyDown
        Work_Completed_ByComboBox.DroppedDown = False
    End Sub
    Private Sub CommentsComboBox_keydown(sender As Object, e As EventArgs) Handles CommentsComboBox.KeyDown
        CommentsComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' If a key leaves the second child control of the NumericUpDown empty, it is reset to 0.00
    ''' with Value 0, so the later CDec in save never gets empty text.
    ''' </summary>
    Private Sub CostNumericUpDown_keyup(sender As Object, e As EventArgs) Handles CostNumericUpDown.KeyUp

        If CostNumericUpDown.Controls.Item(1).Text = "" Then
            CostNumericUpDown.Controls.Item(1).Text = "0.00"
            CostNumericUpDown.Value = 0
        End If
    End Sub

End Class
