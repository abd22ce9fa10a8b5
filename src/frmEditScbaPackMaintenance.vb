' Edits or creates a single SCBA pack maintenance row for the pack currently selected in
' frmScbaPack, reading the customer, pack and log IDs from that form and the login form. On load
' it fills the item, worker and comment pick-lists from MySQL, then either fills the row by log ID
' or starts a new bound row with defaults. Saving commits the binding source, writes the data set
' through the table adapter manager, and refills the parent's maintenance grid. Closing cancels
' any uncommitted edit, re-enables the parent and restores its grid selection.
Option Explicit On
Option Infer Off

Imports MySql.Data.MySqlClient

Public Class frmEditScbaPackMaintenance
    ''' <summary>
    ''' These field initializers run once, when this form instance is constructed, so they hold the
    ''' parent forms' values from that moment rather than tracking later changes.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalScbaPackID As String = frmScbaPack.ScbaPackIDTextBox.Text
    Friend AddNewMaintenance As Boolean = frmScbaPack.AddNewMaintenance
    Friend MaintLogID As String = frmScbaPack.ScbaPackLogIDTextBox.Text
    Friend CurrentItemIndex As Integer

    Private Sub frmEditScbaPackMaintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The parent stays disabled while this form is open, and only the closing handler
            ' turns it back on.
            frmScbaPack.Enabled = False
            LoadFormData_MaintenanceList()
            LoadFormData_WorkCompletedByList()
            LoadFormData_CommentsList()
            If AddNewMaintenance = False Then
                ' CInt throws on an empty or non-numeric ID, and the Catch below then reports the
                ' error.
                ScbaPackMaintTableAdapter.FillByLogID(DataDemonDataSet.ScbaPackMaint, CInt(GlobalCustomerID), CInt(MaintLogID))
            Else
                ' The filter is removed before AddNew so the new row is not hidden by a filter
                ' that its empty fields would not match.
                ScbaPackMaintBindingSource.RemoveFilter()
                ScbaPackMaintBindingSource.AddNew()
                ScbaPackInventory_ScbaPackIDTextBox.Text = GlobalScbaPackID
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                Maint_ItemComboBox.Text = ""
                Work_Completed_ByComboBox.Text = ""
                CommentsComboBox.Text = ""
                CostNumericUpDown.Value = 0D
                ' The date is first set to yesterday so that setting it to today is a real change,
                ' which makes the picker raise its value-changed notification even if it already
                ' shows today.
                DateDateTimePicker.Value = Today.Date.AddDays(-1)
                DateDateTimePicker.Value = Today.Date
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading maintenance record", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadFormData_MaintenanceList()
        Try
            ' The list is cleared first, so a failed query leaves it empty rather than holding
            ' stale items from an earlier load.
            Maint_ItemComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            MysqlConn.Open()

            Dim query As String
            query = "SELECT MaintenanceItem FROM MaintenanceList WHERE Customers_CustomerID = @CustomerID  ORDER BY MaintenanceItem"
            Dim command As MySqlCommand = New MySqlCommand(query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection closes the connection as soon as the reader closes, so the
            ' connection is already shut when the following Close and Dispose calls run.
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            ' When the customer has no rows, nothing is added and the combo box stays empty, but
            ' free text can still be typed.
            If reader.HasRows Then
                Do While reader.Read
                    Maint_ItemComboBox.Items.Add(reader("MaintenanceItem").ToString)
                Loop
            End If
            reader.Close()
            End Using
            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Fills the worker pick-list the same way as the maintenance list, filtered by the same
    ''' customer ID.
    ''' </summary>
    Public Sub LoadFormData_WorkCompletedByList()
        Try
            Work_Completed_ByComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            MysqlConn.Open()

            Dim query As String
            query = "SELECT WorkCompletedBy FROM WorkCompletedByList WHERE Customers_CustomerID = @CustomerID  ORDER BY WorkCompletedBy"
            Dim command As MySqlCommand = New MySqlCommand(query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows Then
                Do While reader.Read
                    Work_Completed_ByComboBox.Items.Add(reader("WorkCompletedBy").ToString)
                Loop
            End If

            reader.Close()
            End Using
            MysqlConn.Close()

            command.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading work completed by list", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Fills the comments pick-list in the same way, sorted alphabetically by comment text.
    ''' </summary>
    Public Sub LoadFormData_CommentsList()
        Try
            CommentsComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            MysqlConn.Open()

            Dim query As String
            query = "SELECT Comments FROM CommentsList WHERE Customers_CustomerID = @CustomerID  ORDER BY Comments"
            Dim command As MySqlCommand = New MySqlCommand(query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows Then
                Do While reader.Read
                    CommentsComboBox.Items.Add(reader("Comments").ToString)
                Loop
            End If

            reader.Close()
            End Using
            MysqlConn.Close()

            command.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading comments list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The typed text is pushed into Value before validation, because the control can show
            ' typed digits that Value does not hold yet. Text such as "abc" makes CDec throw, and
            ' the save then goes to the Catch block.
            CostNumericUpDown.Value = CDec(CostNumericUpDown.Text)
            Me.Validate()
            ' EndEdit commits the bound control values into the row, so UpdateAll below writes
            ' them, and the CancelEdit in the closing handler then has nothing left to discard.
            ScbaPackMaintBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' The parent grid is refilled by pack ID so that a new or changed row shows there once
            ' this form closes.
            frmScbaPack.ScbaPackMaintTableAdapter.FillByPackID(frmScbaPack.DataDemonDataSet.ScbaPackMaint, CInt(GlobalCustomerID), CInt(GlobalScbaPackID))
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            ' The inner Try keeps a second error, during cancel, message or close, from escaping
            ' the click handler.
            Try
                Me.Cursor = Cursors.Default
                ScbaPackMaintBindingSource.CancelEdit()
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            Catch
            End Try
        End Try
    End Sub

    Private Sub frmEditScbaPack_Closing(sender As Object, e As System.EventArgs) Handles MyBase.FormClosing
        Try
            ' This discards an unsaved new row or unsaved field changes when the user closes
            ' without saving.
            ScbaPackMaintBindingSource.CancelEdit()
            ' The parent is only touched if its window still exists.
            If frmScbaPack.IsHandleCreated Then
                frmScbaPack.Enabled = True
                frmScbaPack.Show()
                ' Row 3 is only selected if the grid has at least 4 rows. Otherwise the parent's
                ' current cell is left as it is.
                If CurrentItemIndex < frmScbaPack.TblScbaPackMaintDataGridView.Rows.Count Then
                    frmScbaPack.TblScbaPackMaintDataGridView.CurrentCell = frmScbaPack.TblScbaPackMaintDataGridView.Item(1, CurrentItemIndex)
                End If
            End If
            Me.Cursor = Cursors.Default
            MyBase.Dispose()
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' The border only appears while the pointer is over the save picture, as a hover cue.
    ''' </summary>
    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicEditMaintItemList_Click(sender As Object, e As System.EventArgs) Handles PicEditMaintenanceList.Click
        ' Opens modally, so this form waits until the list editor is closed.
        frmMaintenanceItemList.ShowDialog()
    End Sub

    Private Sub PicEditWorkCompletedByList_Click(sender As Object, e As System.EventArgs) Handles PicEditWorkCompletedByList.Click
        frmWorkCompletedByList.ShowDialog()
    End Sub

    Private Sub PicEditCommentsList_Click(sender As Object, e As System.EventArgs) Handles PicEditCommetsList.Click
        frmCommentsList.ShowDialog()
    End Sub

    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles CostNumericUpDown.GotFocus
        ' Selecting all the text on focus means the first keystroke replaces the whole amount
        ' instead of inserting into it.
        CostNumericUpDown.Select(0, CostNumericUpDown.Text.Length)
    End Sub
    Private Sub Maint_ItemComboBox_keydown(sender As Object, e As System.EventArgs) Handles Maint_ItemComboBox.KeyDown
        ' Closing the dropdown on any key press keeps typed text in the edit area instead of
        ' moving through the open list.
        Maint_ItemComboBox.DroppedDown = False
    End Sub
    Private Sub Work_Completed_ByComboBox_keydown(sender As Object, e As System.EventArgs) Handles Work_Completed_ByComboBox.KeyDown
        Work_Completed_ByComboBox.DroppedDown = False
    End Sub
    Private Sub CommentsComboBox_keydown(sender As Object, e As System.EventArgs) Handles CommentsComboBox.KeyDown
        CommentsComboBox.DroppedDown = False
    End Sub
    Private Sub CostNumericUpDown_keyup(sender As Object, e As System.EventArgs) Handles CostNumericUpDown.KeyUp
        ' When the user erases the amount, the second child control's text and the Value are both
        ' reset to zero, so the box is never left blank.
        If CostNumericUpDown.Controls(1).Text = "" Then
            CostNumericUpDown.Controls(1).Text = "0.00"
            CostNumericUpDown.Value = 0D
        End If
    End Sub
End Class
