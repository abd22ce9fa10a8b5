' Edits an existing equipment maintenance record, or creates a new one, for the current customer,
' and writes it back to the database. On load it disables the parent maintenance form. It then
' either filters the bound data to the selected record or adds a blank row prefilled with the
' selected equipment and customer. It also fills three suggestion dropdowns from per-customer list
' tables. Saving commits the bound row, updates the database and refreshes the parent grid, and
' closing always re-enables and shows the parent.
Imports MySql.Data.MySqlClient

Public Class frmEditEquipmentMaintenance
    ''' <summary>
    ''' These field initializers read the other forms' values once, when this form instance is
    ''' constructed, so later changes there are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Chooses the load path: False edits the parent's selected record, True adds a new row.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = frmMaintenance.AddNewMaintenance
    Friend CurrentItemIndex As Integer
    Private Sub frmEditEquipmentMaintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the Try, so an exception here is not caught by the load handler's message
        ' box.
        BindingsAsOnDotNet.Join(Me)
        Try
            frmMaintenance.Enabled = False
            If AddNewMaintenance = False Then
                ' Records the grid row the parent had selected when this form opened.
                CurrentItemIndex = frmMaintenance.TblEquipmentMaintLogDataGridView.CurrentRow.Index
                Dim CurrentID As String = frmMaintenance.EquipmentMaintIDTextBox.Text
                ' The filter is set before Fill, so the loaded customer rows only show the one
                ' whose ID matches the parent's text box. For example, ID 42 gives the filter
                ' [EquipmentMaintID] = '42'.
                EquipmentMaintBindingSource.Filter = "[EquipmentMaintID] = '" & CurrentID & "'"
                EquipmentMaintTableAdapter.Fill(DataDemonDataSet.EquipmentMaint, GlobalCustomerID)
            Else
                EquipmentMaintTableAdapter.Fill(DataDemonDataSet.EquipmentMaint, GlobalCustomerID)
                ' With the filter removed, the added row is not hidden by a leftover filter from
                ' an earlier edit.
                EquipmentMaintBindingSource.RemoveFilter()
                ' AddNew appends a row and makes it current, so the assignments below land in that
                ' new row.
                EquipmentMaintBindingSource.AddNew()
                Inventory_EquipmentIDTextBox.Text = CStr(frmMaintenance.CurrentSelectedEquipmentID)
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                Maint_ItemComboBox.Text = ""
                Work_Completed_ByComboBox.Text = ""
                CommentsComboBox.Text = ""
                CostNumericUpDown.Value = 0
                ' A DateTimePicker only reports a change when its value differs. Stepping to
                ' yesterday and then back to today registers today's date even if the picker
                ' already shows it.
                DateDateTimePicker.Value = Today.Date.AddDays(-1)
                DateDateTimePicker.Value = Today.Date
            End If
            ' The lists load on both paths. Each loader clears its items first, so repeated calls
            ' do not duplicate entries.
            LoadFormData_MaintenanceList()
            LoadFormData_WorkCompletedByList()
            LoadFormData_CommentsList()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Form", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadFormData_MaintenanceList()
        'This loads the maintenance item dropdown list
        Try
            Maint_ItemComboBox.Items.Clear()
            ' Each loader opens its own short-lived connection and filters by the same customer ID
            ' used for the record.
            Using MaintDBcon As New MySqlConnection(MysqlDatabaseConnectionString)
            MaintDBcon.Open()
            Dim GetMaintItems As String = "SELECT MaintenanceItem FROM MaintenanceList WHERE Customers_CustomerID = @CustomerID " & _
                " ORDER BY MaintenanceItem"
            Dim MaintCmd As MySqlCommand = New MySqlCommand(GetMaintItems, MaintDBcon)
            MaintCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection.
            Dim MaintReader As MySqlDataReader = MaintCmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' When there are no rows, the dropdown stays empty and free text can still be typed.
            If MaintReader.HasRows Then
                While MaintReader.Read()
                    Maint_ItemComboBox.Items.Add(MaintReader.Item("MaintenanceItem").ToString)
                End While
            End If
            MaintReader.Close()
            MaintDBcon.Close()
            MaintCmd.Dispose()
            MaintDBcon.Dispose()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Maintenance List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadFormData_WorkCompletedByList()
        'This loads the work completed by dropdown list
        Try
            Work_Completed_ByComboBox.Items.Clear()
            ' Follows the same pattern as the maintenance item loader, but against the
            ' work-completed-by list table.
            Using WorkCompletedByDBcon As New MySqlConnection(MysqlDatabaseConnectionString)
            WorkCompletedByDBcon.Open()
            Dim GetWorkCompletedBy As String = "SELECT WorkCompletedBy FROM WorkCompletedByList WHERE Customers_CustomerID = @CustomerID " & _
                " ORDER BY WorkCompletedBy"
            Dim WorkCompletedByCmd As MySqlCommand = New MySqlCommand(GetWorkCompletedBy, WorkCompletedByDBcon)
            WorkCompletedByCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim WorkCompletedByReader As MySqlDataReader = WorkCompletedByCmd.ExecuteReader(CommandBehavior.CloseConnection)
            If WorkCompletedByReader.HasRows Then
                While WorkCompletedByReader.Read()
                    Work_Completed_ByComboBox.Items.Add(WorkCompletedByReader.Item("WorkCompletedBy").ToString)
                End While
            End If
            WorkCompletedByReader.Close()
            WorkCompletedByDBcon.Close()
            WorkCompletedByCmd.Dispose()
            WorkCompletedByDBcon.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading work completed by list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadFormData_CommentsList()
        'This loads the comments dropdown list
        Try
            CommentsComboBox.Items.Clear()
            ' Follows the same pattern for the comments list table.
            Using CommentsDBcon As New MySqlConnection(MysqlDatabaseConnectionString)
            CommentsDBcon.Open()
            Dim GetComments As String = "SELECT Comments FROM CommentsList WHERE Customers_CustomerID = @CustomerID " & _
                " ORDER BY Comments"
            Dim CommentsCmd As MySqlCommand = New MySqlCommand(GetComments, CommentsDBcon)
            CommentsCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim CommentsReader As MySqlDataReader = CommentsCmd.ExecuteReader(CommandBehavior.CloseConnection)
            If CommentsReader.HasRows Then
                While CommentsReader.Read()
                    CommentsComboBox.Items.Add(CommentsReader.Item("Comments").ToString)
                End While
            End If
            CommentsReader.Close()
            CommentsDBcon.Close()
            CommentsCmd.Dispose()
            CommentsDBcon.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading comments list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Copies the typed text into Value so an edit the control has not yet parsed is saved.
            ' Non-numeric text makes CDec throw, which goes to the Catch below.
            CostNumericUpDown.Value = CDec(CostNumericUpDown.Text)
            Me.Validate()
            ' EndEdit commits the control values into the data row. UpdateAll only sends rows
            ' whose state has changed.
            EquipmentMaintBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            'refresh the maintenance datagridview...this shows you the recent update immediately.
            frmMaintenance.EquipmentMaintTableAdapter.FillByEquipmentID(frmMaintenance.DataDemonDataSet.EquipmentMaint, GlobalCustomerID, frmMaintenance.CurrentSelectedEquipmentID)
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            Try
                Me.Cursor = Cursors.Default
                ' On failure the pending edit is discarded, the error is shown and the form
                ' closes. The inner Try keeps a second exception from escaping.
                EquipmentMaintBindingSource.CancelEdit()
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            Catch
            End Try
        End Try
    End Sub
    Private Sub frmEditScbaPack_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Discards any uncommitted edit when closing without saving. After a successful save,
            ' EndEdit has already committed the row.
            EquipmentMaintBindingSource.CancelEdit()
            ' The parent is re-enabled only if its window still exists, which undoes the disabling
            ' done at load.
            If frmMaintenance.IsHandleCreated Then
                frmMaintenance.Enabled = True
                frmMaintenance.Show()
            End If
            Me.Cursor = Cursors.Default
            ' Disposing here means a later use of this form needs a fresh instance.
            Dispose()
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Gives the save picture a border on hover as a button cue.
    ''' </summary>
    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        PicSave.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        PicSave.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PicEditMaintItemList_Click(sender As Object, e As EventArgs) Handles PicEditMaintenanceList.Click
        ' Opens the list editor modally; this form waits until it closes.
        frmMaintenanceItemList.ShowDialog()
    End Sub
    Private Sub PicEditWorkCompletedByList_Click(sender As Object, e As EventArgs) Handles PicEditWorkCompletedByList.Click
        frmWorkCompletedByList.ShowDialog()
    End Sub
    Private Sub PicEditCommentsList_Click(sender As Object, e As EventArgs) Handles PicEditCommetsList.Click
        frmCommentsList.ShowDialog()
    End Sub
    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CostNumericUpDown.GotFocus
        ' Selects all the text on focus so typing replaces the whole amount.
        CostNumericUpDown.Select(0, CostNumericUpDown.Text.Length)
    End Sub
    Private Sub Maint_ItemComboBox_keydown(sender As Object, e As EventArgs) Handles Maint_ItemComboBox.KeyDown
        ' Closes the open dropdown when a key is pressed, so typing edits the text instead of
        ' browsing the list.
        Maint_ItemComboBox.DroppedDown = False
    End Sub
    Private Sub Work_Completed_ByComboBox_keydown(sender As Object, e As EventArgs) Handles Work_Completed_ByComboBox.KeyDown
        Work_Completed_ByComboBox.DroppedDown = False
    End Sub
    Private Sub CommentsComboBox_keydown(sender As Object, e As EventArgs) Handles CommentsComboBox.KeyDown
        CommentsComboBox.DroppedDown = False
    End Sub
    Private Sub CostNumericUpDown_keyup(sender As Object, e As EventArgs) Handles CostNumericUpDown.KeyUp
        ' The second child control holds the typed text. When it is cleared, it is reset to 0.00
        ' and Value to 0, so the save step's CDec does not get an empty string.
        If CostNumericUpDown.Controls.Item(1).Text = "" Then
            CostNumericUpDown.Controls.Item(1).Text = "0.00"
            CostNumericUpDown.Value = 0
        End If
    End Sub
End Class
