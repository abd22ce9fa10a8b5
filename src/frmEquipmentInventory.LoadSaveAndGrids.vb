Partial Public Class frmEquipmentInventory
    Inherits System.Windows.Forms.Form

    Private Sub frmEquipmentInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            MoveInventoryPanel.Visible = False

            NewMemberComboBox.DrawMode = DrawMode.OwnerDrawFixed

            ' Without edit rights, every add, delete and save control is hidden. SaveData and the
            ' closing handler also check this flag before writing.
            If InventoryButtonEdit = False Then
                EquipmentInventoryLabel.Text = "Equipment Inventory (Read Only)"
                PicSaveLocation.Visible = False
                lblSaveLocation.Visible = False
                PicAddLocation.Visible = False
                lblAddLocation.Visible = False
                PicDeleteLocation.Visible = False
                lblDeleteLocation.Visible = False
                PicAddInventory.Visible = False
                lblAddInventory.Visible = False
                PicDeleteInventory.Visible = False
                lblDeleteInventory.Visible = False
            Else
                EquipmentInventoryLabel.Text = "Equipment Inventory"
                PicSaveLocation.Visible = True
                lblSaveLocation.Visible = True
                PicAddLocation.Visible = True
                lblAddLocation.Visible = True
                PicDeleteLocation.Visible = True
                lblDeleteLocation.Visible = True
                PicAddInventory.Visible = True
                lblAddInventory.Visible = True
                PicDeleteInventory.Visible = True
                lblDeleteInventory.Visible = True
            End If

            Me.Cursor = Cursors.WaitCursor
            TblEquipmentLocationDataGridView.EnableHeadersVisualStyles = False
            TblEquipmentLocationDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            'load inventory data
            TblInventoryDataGridView.EnableHeadersVisualStyles = False
            TblInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' Column 8 shows currency and columns 10 to 12 show short dates, both in the current
            ' culture. These are fixed column positions, so reordering the grid columns changes
            ' what gets formatted.
            TblInventoryDataGridView.Columns(8).DefaultCellStyle.Format = "c"
            TblInventoryDataGridView.Columns(10).DefaultCellStyle.Format = "d"
            TblInventoryDataGridView.Columns(11).DefaultCellStyle.Format = "d"
            TblInventoryDataGridView.Columns(12).DefaultCellStyle.Format = "d"

            LoadTimer.Interval = 100
            LoadTimer.Enabled = True

            frmMainMenu.lblInventory.Text = "Inventory"
            frmMainMenu.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Data is filled here and not in Load, so the form can show first. Load only arms this timer
    ''' for 100 ms.
    ''' </summary>
    Private Sub LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        Try
            ' The timer is switched off first so the fills below run once. Integer 0 converts to
            ' False.
            LoadTimer.Enabled = 0  'Turn the timer off.

            'load location data
            EquipmentLocationsTableAdapter.Fill(Me.DataDemonDataSet.EquipmentLocations, GlobalCustomerID)

            'load station data
            DatabaseConnection_StationNames()

            'load compartment data
            LoadFormData_CompartmentList()

            DatabaseConnection_LoadMembers()

        Catch ex As Exception
            Me.Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Error loading Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Dates before 1901 and non-date values (DBNull included) are treated as blank. Cells 10, 11
    ''' and 12 of every row get padding so the blank reads as empty rather than as a white box.
    ''' </summary>
    Private Sub TblInventoryDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles TblInventoryDataGridView.DataBindingComplete
        Dim i As Int32 = 0

        Try

            For i = 0 To TblInventoryDataGridView.RowCount - 1

                If IsDate(TblInventoryDataGridView.Rows(i).Cells(10).Value) = True Then
                    ' The cell Value is an Object, so this comparison is late-bound and needs
                    ' Option Strict Off. Anything IsDate accepts is compared as a Date.
                    If TblInventoryDataGridView.Rows(i).Cells(10).Value < #1/1/1901# Then
                        TblInventoryDataGridView.Rows(i).Cells(10).Style.Padding = New Padding(20)  'This makes the blank space in cell the same color as the cell.  If not the cell is white and it stands out
                    End If
                Else  'if Null is empty field
                    TblInventoryDataGridView.Rows(i).Cells(10).Style.Padding = New Padding(20)  'This makes the blank space in cell the same color as the cell.  If not the cell is white and it stands out
                End If

                If IsDate(TblInventoryDataGridView.Rows(i).Cells(11).Value) = True Then
                    If TblInventoryDataGridView.Rows(i).Cells(11).Value < #1/1/1901# Then
                        TblInventoryDataGridView.Rows(i).Cells(11).Style.Padding = New Padding(20)  'This makes the blank space in cell the same color as the cell.  If not the cell is white and it stands out
                    End If
                Else  'if Null is empty field
                    TblInventoryDataGridView.Rows(i).Cells(11).Style.Padding = New Padding(20)  'This makes the blank space in cell the same color as the cell.  If not the cell is white and it stands out
                End If

                If IsDate(TblInventoryDataGridView.Rows(i).Cells(12).Value) = True Then
                    If TblInventoryDataGridView.Rows(i).Cells(12).Value < #1/1/1901# Then
                        TblInventoryDataGridView.Rows(i).Cells(12).Style.Padding = New Padding(20)  'This makes the blank space in cell the same color as the cell.  If not the cell is white and it stands out
                    End If
                Else  'if Null is empty field
                    TblInventoryDataGridView.Rows(i).Cells(12).Style.Padding = New Padding(20)  'This makes the blank space in cell the same color as the cell.  If not the cell is white and it stands out
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' EquipmentLocationsIDTextBox follows the current location row, so each selection change
    ''' refills the inventory for that location. SaveData refills again with the same
    ''' GlobalEqipmentLocationID, so it must stay in step with the selected location.
    ''' </summary>
    Private Sub TTblEquipmentLocationDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblEquipmentLocationDataGridView.SelectionChanged

        Try
            Me.Cursor = Cursors.WaitCursor

            GlobalEqipmentLocationID = EquipmentLocationsIDTextBox.Text
            InventoryTableAdapter.FillBySelectedLocation(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Filter Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAddInventory.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            AddNewInventory = True
            ' Adding opens the editor modeless, so the cursor resets at once. Editing below opens
            ' it modal, so the wait cursor stays until that dialog closes.
            Call frmEditInventory.Show()
            Me.Cursor = Cursors.Default

        Catch
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub TblInventoryDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblInventoryDataGridView.CellDoubleClick
        'Enter edit mode
        Try
            Me.Cursor = Cursors.WaitCursor
            ' This flag is set before the editor opens, in both the add and the edit path.
            AddNewInventory = False
            Call frmEditInventory.ShowDialog()
            Me.Cursor = Cursors.Default

        Catch
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDeleteInventory.Click

        Try

            If MessageBox.Show("Would you Like To delete selected item(s) ?", "DELETE INVENTORY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' remove all the selected rows
                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows
                    ' Deleting the row's bound item takes it out of the grid too. SaveData below then
                    ' sends that deletion to the database.
                    CType(row.DataBoundItem, DataRowView).Delete()
                Next

                SaveData()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Closing saves when edit rights are held. Errors here are swallowed so they never stop the
    ''' form from closing. SaveData shows its own message first.
    ''' </summary>
    Private Sub frmEquipmentInventory_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            Me.Cursor = Cursors.WaitCursor
            InventoryBindingSource.RemoveFilter()

            'If remove filter doesn't work form would freeze if the save button wasn't pressed
            'SAVE data if closed by x
            If InventoryButtonEdit = True Then
                SaveData()
            End If

        Catch

        End Try

    End Sub

    Private Sub PicSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSaveLocation.Click

        SaveData()
        ' If click fast form sometime is not ready / busy with other stuff.
        Beep()
    End Sub


    ''' <summary>
    ''' This does nothing unless InventoryButtonEdit is True. The order is: remember the current
    ''' row, commit pending edits, write all tables, refill the inventory, then restore the row.
    ''' </summary>
    Private Sub SaveData()
        Try

            If InventoryButtonEdit = True Then

                Me.Cursor = Cursors.WaitCursor
                'Change Instance of TblInventoryDataGridView to CurrentItem by index number (so when you save current index doesn't change
                If TblInventoryDataGridView.Rows.Count >= 1 Then
                    ' With no rows, index 1 is kept. If the refill then returns at least two rows,
                    ' the second row becomes current.
                    CurrentItemIndex = TblInventoryDataGridView.CurrentRow.Index
                Else : CurrentItemIndex = 1
                End If


                'Count rowcount for CountItemIndex So after saving inventory table you put the Current to that same line (Index Number)
                Me.Validate()
                EquipmentLocationsBindingSource.EndEdit()
                InventoryBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

                InventoryTableAdapter.FillBySelectedLocation(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                ' The refill may return fewer rows. For example, if row 4 was current and only 3
                ' rows come back, the cell is left where the refill put it.
                If CurrentItemIndex < TblInventoryDataGridView.Rows.Count Then
                    TblInventoryDataGridView.CurrentCell = TblInventoryDataGridView.Item(1, CurrentItemIndex)
                End If

                Me.Cursor = Cursors.Default

            End If

        Catch ex As Exception

            Try
                ' On failure, pending edits in both binding sources are cancelled. Changes already
                ' accepted into the DataSet remain there.
                EquipmentLocationsBindingSource.CancelEdit()
                InventoryBindingSource.CancelEdit()

                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            Catch

            End Try

            Exit Sub

        End Try

    End Sub

    Private Sub PicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAddLocation.Click
        'save data first to make the bindingsource work properly

        Try
            SaveData()

        Catch

        End Try
        Try

            Dim Location As String
            Location = InputBox("Enter New location", "Add Location")
            ' InputBox returns an empty string on Cancel as well as on empty input, so both add
            ' nothing.
            If Location = "" Then
                Exit Sub
            Else
                'STEP 4 - ADD NEW CHANGES IN A SEPARATE BINDING SOURCE
                EquipmentLocationsBindingSource.AddNew()

                'STEP 5 - SET THE FIELDS IN THE SOURCE TABLE TO THE VALUE ENTERED INT THE TEXT BOX
                EquipmentLocationTextBox1.Text = Location

                ' AddNew made a new current row that these bound text boxes write into. The
                ' customer ID ties the location to GlobalCustomerID, which the location Fill
                ' filters on.
                Customers_CustomerIDTextBox1.Text = GlobalCustomerID

                ' SAVE CHANGES
                SaveData()

                'reload location data
                DatabaseConnection_LoadLocations()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub


    Private Sub PicDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDeleteLocation.Click
        'STEP 1 - TELL THEM YOU CAN'T UNDO DELETE
        ' PROMT USER BEFORE DELETING
        Try
            ' The stock room is recognised by its displayed name only. A location with any other
            ' name passes this check.
            If EquipmentLocationTextBox1.Text = "Stock Room" Then
                MessageBox.Show("You can Not delete the stock room.", "DELETE", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            ElseIf MessageBox.Show("Are you sure you want To delete the selected record?", "DELETE",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If MessageBox.Show("Are you sure? You can't undo delete!" & vbCrLf &
                                   "You are also deleting all the Inventory for this Apparatus!" & vbCrLf &
                                   "Move all the inventory to other locations before you delete this location!", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    'STEP 2 - UPDATE THE DELETION TO THE DATABASE
                    Dim Today As Date = Now()
                    Dim NoteTime As String = "Deleted Inventory Location " & EquipmentLocationTextBox1.Text

                    'STEP 3 - REMOVE THE RECORD FROM THE SYSTEM
                    EquipmentLocationsBindingSource.RemoveCurrent()

                    'STEP 4 - SAVE THE CHANGES
                    SaveData()

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

End Class
