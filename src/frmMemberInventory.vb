' Shows one customer's members in a grid and, for the selected member, that member's inventory
' items. From there the user can open an editor for an item, delete items, move items to another
' location and compartment or to another member, and open a report. Connection string, customer ID
' and edit rights are copied from frmLogin when the form is created. Load starts a one-shot timer
' that fills the member list. Each member selection refills the inventory table through
' FillBySelectedMember. Grid edits reach the database only through TableAdapterManager.UpdateAll,
' which runs in SaveData, in both FormClosing handlers and before printing, and only when
' InventoryButtonEdit is True. Moves bypass the DataSet: MoveButton_Click validates the panel
' input, calls the adapter's move, update and insert queries directly, then refills the grid.
Imports MySql.Data.MySqlClient
Public Class frmMemberInventory

    ''' <summary>
    ''' These are copied from frmLogin's fields once, when this form instance is constructed, so a
    ''' later reassignment on frmLogin is not seen here. GlobalCustomerID is passed to every fill
    ''' and query in this form.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalStockRoomID As String = frmLogin.GlobalStockRoomID
    ''' <summary>
    ''' When False the form runs read-only: the add, delete and move buttons and their labels are
    ''' hidden, and SaveData, both closing handlers and PicPrint_Click skip writing to the database.
    ''' </summary>
    Friend InventoryButtonEdit As Boolean = frmLogin.InventoryButtonEdit

    ''' <summary>
    ''' The member whose inventory is shown. It is read from GlobalMemberIDTextBox on each
    ''' member-grid selection change and reused by every refill after a save or a move.
    ''' </summary>
    Friend GlobalMemberId As String = ""
    ''' <summary>
    ''' Destination MemberID for a member move. It is set by LookUpGlobalMemberIdNumber, which
    ''' clears it first, so an empty value after the lookup means no match.
    ''' </summary>
    Friend GlobalMemberId2 As String = ""
    ''' <summary>
    ''' The inventory record being moved. It comes from cell 16 of a selected row, or from
    ''' EquipmentIDTextBox when a quantity is split.
    ''' </summary>
    Friend GlobalEquipmentID As String = ""
    ''' <summary>
    ''' Destination location ID for a location move. It is set by
    ''' LookUpGlobalEquipmentLocationIdNumber and is empty when the chosen name matched nothing.
    ''' </summary>
    Friend GlobalEqipmentLocationID As String = ""
    ''' <summary>
    ''' Row index saved by SaveData before the refill, so the current cell can be put back on the
    ''' same position afterwards.
    ''' </summary>
    Friend CurrentItemIndex As Integer
    Friend CurrentMemberIndex As Integer
    ''' <summary>
    ''' Holds the text typed into the quantity InputBox. Each move path overwrites it before reading
    ''' it.
    ''' </summary>
    Friend MoveQty As String = "1'"
    ''' <summary>
    ''' Set to True by the add button and to False by a grid double-click, each time just before
    ''' frmEditInventory is shown, so it tells which action opened the editor.
    ''' </summary>
    Friend AddNewInventory As Boolean = False

    ''' <summary>
    ''' Load sets up read-only or edit mode and grid styling, then hands the member fill to
    ''' LoadTimer.
    ''' </summary>
    Private Sub MemberInventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            MoveInventoryPanel.Visible = False
            NewMemberComboBox.DrawMode = DrawMode.OwnerDrawFixed
            ' In read-only mode only the print button stays available. The three editing actions
            ' are hidden together with their labels.
            If InventoryButtonEdit = False Then
                MemberInventoryLabel.Text = "Member Inventory (Read Only)"
                PicAddInventory.Visible = False
                lblAddInventory.Visible = False
                PicDeleteInventory.Visible = False
                lblDeleteInventory.Visible = False
                PicMoveInventory.Visible = False
                lblMoveInventory.Visible = False
            Else
                MemberInventoryLabel.Text = "Member Inventory"
                PicAddInventory.Visible = True
                lblAddInventory.Visible = True
                PicDeleteInventory.Visible = True
                lblDeleteInventory.Visible = True
                PicMoveInventory.Visible = True
                lblMoveInventory.Visible = True
            End If

            Cursor = Cursors.WaitCursor

            'All for looks.....
            tblEmployeeInformationDataGridView.EnableHeadersVisualStyles = False
            tblEmployeeInformationDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            TblInventoryDataGridView.EnableHeadersVisualStyles = False
            TblInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' Columns are addressed by position. Column 8 is shown as currency and columns 10 to
            ' 12 as short dates, and the same three indexes are checked in DataBindingComplete.
            ' Reordering the designer columns would move these formats onto other data.
            TblInventoryDataGridView.Columns(8).DefaultCellStyle.Format = "c"
            TblInventoryDataGridView.Columns(10).DefaultCellStyle.Format = "d"
            TblInventoryDataGridView.Columns(11).DefaultCellStyle.Format = "d"
            TblInventoryDataGridView.Columns(12).DefaultCellStyle.Format = "d"

            ' The member fill runs from a timer tick about 100 ms later instead of inside Load, so
            ' Load returns before the database is queried.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True

            ' Resets frmMainMenu's inventory label and cursor once this form has been set up.
            frmMainMenu.lblInventory.Text = "Inventory"
            frmMainMenu.Cursor = Cursors.Default
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        ' The timer is switched off before filling, so the member list is loaded only once from
        ' this tick.
        LoadTimer.Enabled = False
        FilterMemberList()
    End Sub

    Private Sub CurrentMembersOnlyCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CurrentMembersOnlyCheckBox.CheckedChanged
        FilterMemberList()
    End Sub

    ''' <summary>
    ''' Sets a client-side filter on the binding source, then refills MemberInformation for the
    ''' customer. Every status is still loaded from the database; the filter only hides rows. Both
    ''' branches refill, so toggling the checkbox also reloads the members.
    ''' </summary>
    Private Sub FilterMemberList()
        Try
            Cursor = Cursors.WaitCursor
            If CurrentMembersOnlyCheckBox.Checked = True Then
                ' Only these eight status values stay visible when CurrentMembersOnlyCheckBox is
                ' checked. A member with any other status is loaded but hidden.
                MemberInformationBindingSource.Filter = "[Status] = 'Active' OR [Status] = 'Inactive' OR [Status] = 'Probationary' OR [Status] = 'Social'  OR [Status] = 'Career' OR [Status] = 'Mutual Aid' OR [Status] = 'Support Staff' OR [Status] = 'Associate'"
                MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, GlobalCustomerID)
            Else
                ' With the box unchecked the filter is cleared and members of every status are
                ' shown.
                MemberInformationBindingSource.Filter = String.Empty
                MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, GlobalCustomerID)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Whenever the member selection changes, the inventory grid is reloaded for the member ID
    ''' shown in GlobalMemberIDTextBox at that moment.
    ''' </summary>
    Private Sub TblEmployeeInformationDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles tblEmployeeInformationDataGridView.SelectionChanged
        Try
            Cursor = Cursors.WaitCursor

            ' GlobalMemberId is kept so SaveData and every move can later refill the same member's
            ' inventory without reading the text box again.
            GlobalMemberId = GlobalMemberIDTextBox.Text
            InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Filter Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' After each binding pass, the three date columns of every row are checked. A cell whose value
    ''' is not a date, such as an empty database value, or whose date is before 1901 gets 20 pixels
    ''' of padding on every side. In a row of ordinary height this leaves no room for the text, so
    ''' the value is pushed out of view. A value in the year 1900 is padded this way, and a current
    ''' date is left alone.
    ''' </summary>
    Private Sub TblInventoryDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles TblInventoryDataGridView.DataBindingComplete
        Try
            For I As Integer = 0 To TblInventoryDataGridView.RowCount - 1 Step 1

                If IsDate(TblInventoryDataGridView.Rows(I).Cells(10).Value) = True Then
                    ' The cell value is an Object compared against a Date literal through late
                    ' binding. The inner test runs only after IsDate has returned True.
                    If TblInventoryDataGridView.Rows(I).Cells(10).Value < #01/01/1901# Then
                        TblInventoryDataGridView.Rows(I).Cells(10).Style.Padding = New Padding(20)
                    End If
                Else
                    TblInventoryDataGridView.Rows(I).Cells(10).Style.Padding = New Padding(20)
                End If

                If IsDate(TblInventoryDataGridView.Rows(I).Cells(11).Value) = True Then
                    If TblInventoryDataGridView.Rows(I).Cells(11).Value < #01/01/1901# Then
                        TblInventoryDataGridView.Rows(I).Cells(11).Style.Padding = New Padding(20)
                    End If
                Else
                    TblInventoryDataGridView.Rows(I).Cells(11).Style.Padding = New Padding(20)
                End If

                If IsDate(TblInventoryDataGridView.Rows(I).Cells(12).Value) = True Then
                    If TblInventoryDataGridView.Rows(I).Cells(12).Value < #01/01/1901# Then
                        TblInventoryDataGridView.Rows(I).Cells(12).Style.Padding = New Padding(20)
                    End If
                Else
                    TblInventoryDataGridView.Rows(I).Cells(12).Style.Padding = New Padding(20)
                End If

            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Marks the editor as opened for a new item and shows frmEditInventory modelessly. Show
    ''' returns at once, so this form neither waits for the editor nor refreshes its grid when the
    ''' editor closes.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PicAddInventory.Click
        Try
            Cursor = Cursors.WaitCursor
            AddNewInventory = True
            frmEditInventory.Show()
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Wired to CellDoubleClick. It opens frmEditInventory modally with AddNewInventory False, so
    ''' this handler blocks until the editor closes. No refill happens here afterwards.
    ''' </summary>
    Private Sub TblInventoryDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblInventoryDataGridView.CellDoubleClick
        Try
            Cursor = Cursors.WaitCursor
            AddNewInventory = False
            frmEditInventory.ShowDialog()
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' After the Yes/No prompt, every selected grid row is deleted from the DataSet and SaveData
    ''' writes the deletions. SaveData still runs when no row is selected.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PicDeleteInventory.Click
        Dim item As DataGridViewRow
        Try
            If MessageBox.Show("Would you Like To delete selected item(s) ?", "DELETE INVENTORY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For Each item In Me.TblInventoryDataGridView.SelectedRows
                    ' Deleting the row's bound item deletes its DataRow in DataDemonDataSet.Inventory.
                    ' Nothing reaches the database until SaveData runs UpdateAll.
                    CType(item.DataBoundItem, DataRowView).Delete()
                Next
                ' SaveData does nothing without edit rights, so the deletions would stay pending
                ' in the DataSet. The delete button is hidden in that mode, though.
                SaveData()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' One of two FormClosing handlers in this form, and both run on each close. This one clears
    ''' any binding-source filter and calls SaveData, which also refills the grid. Errors are
    ''' swallowed and e.Cancel is never set, so a failed save does not keep the form open.
    ''' </summary>
    Private Sub frmEquipmentInventory_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            Cursor = Cursors.WaitCursor
            InventoryBindingSource.RemoveFilter()
            If InventoryButtonEdit = True Then
                SaveData()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves every pending DataSet change and reloads the member's inventory, keeping the grid on
    ''' the same row position. Example: the current row is index 3 and the refill returns 5 rows, so
    ''' index 3 is current again in column 1. If the refill returns only 3 rows, index 3 is not
    ''' below 3 and the selection is left where the refill put it.
    ''' </summary>
    Private Sub SaveData()

        Try
            If InventoryButtonEdit = True Then
                Cursor = Cursors.WaitCursor

                ' On an empty grid the saved index is set to 1. After the refill the restore step
                ' runs only if the grid now has at least 2 rows.
                If TblInventoryDataGridView.Rows.Count >= 1 Then
                    CurrentItemIndex = TblInventoryDataGridView.CurrentRow.Index
                Else
                    CurrentItemIndex = 1
                End If

                ' Order matters. Validate commits the value still being edited in the focused
                ' control, and EndEdit pushes the binding source's pending edit into its DataRow.
                ' UpdateAll sees only changes already in the DataRows, so without these two steps
                ' the last edited cell would not be saved.
                Validate()
                InventoryBindingSource.EndEdit()
                ' UpdateAll writes the inserts, updates and deletes pending in every table of
                ' DataDemonDataSet, MemberInformation included, not only Inventory.
                TableAdapterManager.UpdateAll(DataDemonDataSet)

                ' The refill reloads the rows as the database now holds them after the write.
                InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)

                If CurrentItemIndex < TblInventoryDataGridView.Rows.Count Then
                    TblInventoryDataGridView.CurrentCell = TblInventoryDataGridView.Item(1, CurrentItemIndex)
                End If

                Cursor = Cursors.Default
            End If

        Catch ex As Exception
            ' CancelEdit drops only an edit still in progress on each binding source. Rows already
            ' changed in the DataSet keep their pending changes after a failed UpdateAll. The
            ' inner Try keeps an error during this cleanup from escaping.
            Try
                MemberInformationBindingSource.CancelEdit()
                InventoryBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Opens the move panel in location mode. The inventory grid is disabled so the selection
    ''' cannot change while the panel is open; the move code reads SelectedRows and the detail
    ''' controls. Locations, compartments and members are queried again on every opening, and the
    ''' member list is loaded even in location mode, so switching the radio buttons needs no further
    ''' query.
    ''' </summary>
    Private Sub PicMoveInventory_Click(sender As Object, e As EventArgs) Handles PicMoveInventory.Click
        Try
            TblInventoryDataGridView.Enabled = False
            MoveInventoryPanel.Visible = True
            NewCompartmentComboBox.Visible = True
            lblCompartment.Visible = True
            ' Checking LocationRadioButton also runs its CheckedChanged handler, which sets the
            ' same visibility and placeholder text again.
            LocationRadioButton.Checked = True
            NewLocationComboBox.Visible = True
            NewLocationComboBox.Text = "Select a new location"
            MembersRadioButton.Checked = False
            NewMemberComboBox.Visible = False
            DatabaseConnection_LoadLocations()
            LoadFormData_CompartmentList()
            DatabaseConnection_LoadMembers()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Move Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the move chosen in the panel. The location branch sets a location and compartment and
    ''' clears the member; the member branch sets a member and clears location and compartment. In
    ''' both, records whose quantity cell is 1 move whole. A single record with a larger quantity
    ''' asks how many to move: all of it updates the record, part of it splits the record into an
    ''' updated remainder and a newly inserted record. Every successful path refills the grid, hides
    ''' the panel, re-enables the grid and exits.
    ''' </summary>
    Private Sub MoveButton_Click(sender As Object, e As EventArgs) Handles MoveButton.Click
        ' Set when at least one update or insert has run. It decides whether to refill and close
        ' the panel.
        Dim ItemMoved As Boolean = False
        Dim CompartmentName As String
        Dim NewQuantity As Integer
        Try
            'IF LOCATION MOVE
            If LocationRadioButton.Checked = True Then

                ' The placeholder text set by the panel and radio handlers means no location was
                ' chosen. Any other text, even text typed by hand, is looked up by name.
                If NewLocationComboBox.Text = "Select a new location" Then
                    MessageBox.Show("You must select a new location", "Move", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                Else
                    ' Sets GlobalEqipmentLocationID from the location name. If the name matches no
                    ' row or the query fails, the field is left empty and the move stops.
                    LookUpGlobalEquipmentLocationIdNumber()
                    If GlobalEqipmentLocationID = Nothing Then
                        MessageBox.Show("You must select a new location", "Move", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If

                'WARNING FOR QTY.....
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then
                    For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                        If item.Cells(7).Value > 1 Then
                            MessageBox.Show("The " & item.Cells(0).Value & " can not be moved with a group select." & vbNewLine & "Items with a quantity greater than 1 need to be moved individually.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    Next
                End If

                ' Example: three selected rows with quantities 1, 1 and 4. The 4 gets a warning,
                ' the two 1s are moved, and the refill ends the method with the 4 left where it
                ' was.
                For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                    'IF QTY=1
                    If item.Cells(7).Value = 1 Then
                        'Do normal Update
                        CompartmentName = NewCompartmentComboBox.Text
                        GlobalEquipmentID = item.Cells(16).Value.ToString
                        ' Location move: member ID "", the new location ID, the compartment text,
                        ' and False for the flag that member moves pass as True. The record is
                        ' identified by equipment ID and customer.
                        InventoryTableAdapter.UpdateMoveInventory("", GlobalEqipmentLocationID, CompartmentName, False, GlobalEquipmentID, GlobalCustomerID)
                        ItemMoved = True
                    End If
                Next

                If ItemMoved = True Then
                    InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)
                    Cursor = Cursors.Default
                    MoveInventoryPanel.Visible = False
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                If ItemMoved = True Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                ' A group selection in which no row had quantity 1 ends here. Nothing is changed
                ' beyond the warnings already shown.
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then
                    'Exit sub becasue group selection can not be moved
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                ' From here on one row is selected and its cell 7 is not 1. The Quantity control's
                ' value is used as that record's quantity, and a value of 0 or 1 leaves nothing to
                ' split.
                If Quantity.Value <= 1 Then
                    'Exit sub because it is single item move no need to move qty
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                'IF QTY>1
                MoveQty = InputBox("Enter quantity to move", "MOVE INVENTORY", "1")
                If MoveQty = "" Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                ' Only whole numbers of 1 or more are accepted.
                If Not IsNumeric(MoveQty) OrElse CDec(MoveQty) < 1 OrElse CDec(MoveQty) <> Decimal.Truncate(CDec(MoveQty)) Then
                    ' Examples that land here are "0", "2.5" and "abc". OrElse keeps CDec from
                    ' running on non-numeric text. "3" passes.
                    MessageBox.Show("Quantity must be a whole number greater than zero", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                    'IF QTY=MoveQty = Update Qty and Location and Equipping_EquipmentID and InventoryItem
                    If Quantity.Value = CInt(MoveQty) Then
                        'Do normal Update
                        CompartmentName = NewCompartmentComboBox.Text
                        GlobalEquipmentID = item.Cells(16).Value.ToString
                        InventoryTableAdapter.UpdateMoveInventory("", GlobalEqipmentLocationID, CompartmentName, False, GlobalEquipmentID, GlobalCustomerID)
                        ItemMoved = True
                    End If
                Next

                If ItemMoved = True Then
                    InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)
                    Cursor = Cursors.Default
                    MoveInventoryPanel.Visible = False
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                If ItemMoved = True Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                'IF MoveQty>Quantity...EXIT SUB
                If CInt(MoveQty) > Quantity.Value Then
                    MessageBox.Show("Quantity can not be greater than " & Quantity.Value, "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                'IF MoveQty<Quantity
                If CInt(MoveQty) < Quantity.Value Then
                    'Update the existing record with the remaining quantity
                    'Insert a new record with the moved quantity
                    'Get the selected item data that will not change when qty changes
                    'Get all the data
                    Dim Equipping_EquipmentLocation_LocationID As String = EquipmentLocation_LocationIDTextBox.Text
                    Dim InventoryNumber As String = InventoryNumberTextBox.Text
                    Dim Equipping_EquipmentID As String = ""
                    Dim InventoryItem As String = InventoryItemTextBox.Text
                    Dim Manufacturer As String = ManufacturerTextBox.Text
                    Dim ModelNumber As String = ModelNumberTextBox.Text
                    Dim SerialNumber As String = SerialNumberTextBox.Text
                    Dim Size As String = SizeTextBox.Text
                    ' The cost text is converted to Decimal implicitly. Text that cannot be
                    ' converted throws, which sends the whole move to the catch block before
                    ' anything is written.
                    Dim Cost As Decimal = CostNumericUpDown.Text
                    Dim DateManufactured As Date = DateManufacturedDateTimePicker.Value
                    Dim InserviceDate As Date = InserviceDateDateTimePicker.Value
                    Dim ExpirationDate As Date = ExpirationDateDateTimePicker.Value
                    Dim Notes As String = NotesTextBox.Text
                    NewQuantity = Quantity.Value - CInt(MoveQty)
                    'Update existing record
                    CompartmentName = NewCompartmentComboBox.Text
                    ' In a split the record is identified by EquipmentIDTextBox, the current
                    ' record's detail field, not by cell 16 of the selected row.
                    GlobalEquipmentID = EquipmentIDTextBox.Text

                    ' The remaining quantity goes back onto the original record with member "" and
                    ' the flag False, as in the other location updates.
                    InventoryTableAdapter.UpdateInventoryAndQty("", Equipping_EquipmentLocation_LocationID, False, NewQuantity, InventoryNumber, GlobalEquipmentID, GlobalCustomerID)

                    'Insert a new record with the moved quantity
                    InventoryTableAdapter.InsertNewInventory(GlobalCustomerID, "", GlobalEqipmentLocationID, Equipping_EquipmentID, InventoryItem, CompartmentName, Manufacturer,
                               ModelNumber, SerialNumber, InserviceDate, MoveQty, Size, Cost, DateManufactured, ExpirationDate, False, False, Notes)
                    ItemMoved = True

                End If

                If ItemMoved = True Then
                    InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)
                    Cursor = Cursors.Default
                    MoveInventoryPanel.Visible = False
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If
            End If

            'IF MEMBER MOVE
            If MembersRadioButton.Checked = True Then

                ' The placeholder text means no member was picked from the list.
                If NewMemberComboBox.Text = "Select a member" Then
                    MessageBox.Show("You must select a member", "Move", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                Else
                    ' NewMemberComboBox.Text is the IDNumber, because DisplayMember is "ID". The
                    ' lookup turns it into the MemberID kept in GlobalMemberId2. If no row matches
                    ' or the query fails, GlobalMemberId2 is left empty and the move stops.
                    LookUpGlobalMemberIdNumber()
                    If GlobalMemberId2 = Nothing Then
                        MessageBox.Show("You must select a member", "Move", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If

                'WARNING FOR QTY.....
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then
                    For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                        If item.Cells(7).Value > 1 Then
                            MessageBox.Show("The " & item.Cells(0).Value & " can not be moved with a group select." & vbNewLine & "Items with a quantity greater than 1 need to be moved individually.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    Next
                End If

                For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                    'IF QTY=1
                    If item.Cells(7).Value = 1 Then
                        'Do normal Update
                        GlobalEquipmentID = item.Cells(16).Value.ToString
                        ' Member move: the destination MemberID, empty location and compartment,
                        ' and True for the flag.
                        InventoryTableAdapter.UpdateMoveInventory(GlobalMemberId2, "", "", True, GlobalEquipmentID, GlobalCustomerID)
                        ItemMoved = True
                    End If
                Next

                If ItemMoved = True Then
                    InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)
                    Cursor = Cursors.Default
                    MoveInventoryPanel.Visible = False
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                If ItemMoved = True Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If
                ' A group selection in which no row had quantity 1 ends here, as in the location
                ' branch.
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then
                    'Exit sub becasue group selection can not be moved
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                If Quantity.Value <= 1 Then
                    'Exit sub because it is single item move no need to move qty
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                'IF QTY>1
                MoveQty = InputBox("Enter quantity to move", "MOVE INVENTORY", "1")
                If MoveQty = "" Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                If Not IsNumeric(MoveQty) OrElse CDec(MoveQty) < 1 OrElse CDec(MoveQty) <> Decimal.Truncate(CDec(MoveQty)) Then
                    MessageBox.Show("Quantity must be a whole number greater than zero", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                'IF MoveQty>Quantity...EXIT SUB
                If CInt(MoveQty) > Quantity.Value Then
                    MessageBox.Show("Quantity can not be greater than " & Quantity.Value, "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                'IF MoveQty=Quantity.Value
                For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                    'IF QTY=MoveQty = Update Qty and Location and Equipping_EquipmentID and InventoryItem
                    If item.Cells(7).Value = CInt(MoveQty) Then
                        'Do normal Update
                        GlobalEquipmentID = item.Cells(16).Value.ToString
                        InventoryTableAdapter.UpdateMoveInventory(GlobalMemberId2, "", "", True, GlobalEquipmentID, GlobalCustomerID)
                        ItemMoved = True
                    End If
                Next

                If ItemMoved = True Then
                    InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)
                    Cursor = Cursors.Default
                    MoveInventoryPanel.Visible = False
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If

                If ItemMoved = True Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                End If
                ' Split example: Quantity 6 and MoveQty 4. The original record is updated to 2 and
                ' stays assigned to GlobalMemberId with the flag True. A new record with quantity
                ' 4 is inserted for GlobalMemberId2, with empty location and compartment fields
                ' and item details taken from the detail controls.
                If CInt(MoveQty) < Quantity.Value Then
                    NewQuantity = Quantity.Value - CInt(MoveQty)
                    Dim Equip_EquipmentLocation_LocationID As String = EquipmentLocation_LocationIDTextBox.Text
                    Dim Equip_InventoryNumber As String = InventoryNumberTextBox.Text
                    Dim Equip_SpLoc As String = ""
                    Dim Equip_Location As String = ""
                    Dim Equip_CompartmentName As String = ""

                    Dim Equip_InventoryItem As String = InventoryItemTextBox.Text
                    Dim Equip_Manufacturer As String = ManufacturerTextBox.Text
                    Dim Equip_ModelNumber As String = ModelNumberTextBox.Text
                    Dim Equip_SerialNumber As String = SerialNumberTextBox.Text
                    Dim Equip_Size As String = SizeTextBox.Text
                    Dim Equip_Cost As Decimal = CostNumericUpDown.Text
                    Dim Equip_DateManufactured As Date = DateManufacturedDateTimePicker.Value
                    Dim Equip_InserviceDate As Date = InserviceDateDateTimePicker.Value
                    Dim Equip_ExpirationDate As Date = ExpirationDateDateTimePicker.Value
                    Dim Notes As String = NotesTextBox.Text
                    GlobalEquipmentID = EquipmentIDTextBox.Text

                    ' The remainder is written back under the member currently shown, so it stays
                    ' visible in this grid after the refill.
                    InventoryTableAdapter.UpdateInventoryAndQty(GlobalMemberId, "", True, NewQuantity, Equip_InventoryNumber, GlobalEquipmentID, GlobalCustomerID)
                    InventoryTableAdapter.InsertNewInventory(GlobalCustomerID, GlobalMemberId2, Equip_SpLoc, Equip_CompartmentName, Equip_InventoryItem, Equip_Location,
                                                                 Equip_Manufacturer, Equip_ModelNumber, Equip_SerialNumber, Equip_InserviceDate, MoveQty,
                                                                 Equip_Size, Equip_Cost, Equip_DateManufactured, Equip_ExpirationDate, True, False, Notes)
                    ItemMoved = True
                    If ItemMoved = True Then
                        InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, GlobalMemberId)
                        Cursor = Cursors.Default
                        MoveInventoryPanel.Visible = False
                        TblInventoryDataGridView.Enabled = True
                        Exit Sub
                    End If
                End If

            End If

            ' Reached when neither radio button is checked or no path above exited. The grid is
            ' re-enabled, but the panel stays open.
            TblInventoryDataGridView.Enabled = True

        Catch ex As Exception
            ' Updates already sent before the failure stay in the database; each adapter call runs
            ' by itself and nothing here undoes them. The panel is closed and the grid re-enabled
            ' so the form stays usable.
            Try
                Cursor = Cursors.Default
                MoveInventoryPanel.Visible = False
                TblInventoryDataGridView.Enabled = True
                MessageBox.Show(ex.Message, "Move Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Finds the MemberID for the IDnumber shown in NewMemberComboBox, scoped to the customer.
    ''' Clearing the field first means a failed or empty lookup cannot leave the previous move's
    ''' member in place.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        Try
            GlobalMemberId2 = Nothing
            Dim myconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myconnection.Open()
            Dim sqlquery As String = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Dim mycommand As New MySqlCommand(sqlquery, myconnection)
            mycommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            mycommand.Parameters.AddWithValue("@IDNumber", NewMemberComboBox.Text)
            ' CloseConnection closes the connection when the reader is closed, so the explicit
            ' Close after it has no further effect.
            Dim readerSQL As MySqlDataReader = mycommand.ExecuteReader(CommandBehavior.CloseConnection)

            ' If several rows match, the loop leaves the last one read in GlobalMemberId2. With no
            ' match the field stays empty.
            If readerSQL.HasRows Then
                While readerSQL.Read()
                    GlobalMemberId2 = readerSQL("MemberID").ToString
                End While
            End If

            readerSQL.Close()
            myconnection.Close()
            mycommand.Dispose()
            myconnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the ID of the location whose name equals NewLocationComboBox's text for this customer.
    ''' The field is cleared first so a stale ID is never reused.
    ''' </summary>
    Private Sub LookUpGlobalEquipmentLocationIdNumber()
        Try
            GlobalEqipmentLocationID = Nothing
            Dim myconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myconnection.Open()
            Dim sqlquery As String = "SELECT EquipmentLocationsID FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID AND EquipmentLocation = @EquipmentLocation"
            Dim mycommand As New MySqlCommand(sqlquery, myconnection)
            mycommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            mycommand.Parameters.AddWithValue("@EquipmentLocation", NewLocationComboBox.Text)
            Dim readerSQL As MySqlDataReader = mycommand.ExecuteReader(CommandBehavior.CloseConnection)

            ' If several locations share the name, the last one read wins. With no match
            ' GlobalEqipmentLocationID stays empty.
            If readerSQL.HasRows Then
                While readerSQL.Read()
                    GlobalEqipmentLocationID = readerSQL("EquipmentLocationsID").ToString
                End While
            End If

            readerSQL.Close()
            myconnection.Close()
            mycommand.Dispose()
            myconnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up equipment location ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the move panel without changing anything. The combo contents stay as they are until
    ''' the next opening reloads them.
    ''' </summary>
    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Try
            TblInventoryDataGridView.Enabled = True
            MoveInventoryPanel.Visible = False
        Catch ex As Exception
            TblInventoryDataGridView.Enabled = True
            MoveInventoryPanel.Visible = False
            MessageBox.Show(ex.Message, "Cancel Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the panel to member mode: location and compartment inputs are hidden, and the
    ''' member combo shows the placeholder, so an earlier choice has to be made again.
    ''' </summary>
    Private Sub MembersRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles MembersRadioButton.CheckedChanged
        Try
            If MembersRadioButton.Checked = True Then
                LocationRadioButton.Checked = False
                NewLocationComboBox.Visible = False
                NewCompartmentComboBox.Visible = False
                lblCompartment.Visible = False
                NewMemberComboBox.Visible = True
                NewMemberComboBox.Text = "Select a member"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Switches the panel to location mode and resets the location placeholder that
    ''' MoveButton_Click checks for.
    ''' </summary>
    Private Sub LocationRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles LocationRadioButton.CheckedChanged
        Try
            If LocationRadioButton.Checked = True Then

                MembersRadioButton.Checked = False
                NewLocationComboBox.Visible = True
                NewCompartmentComboBox.Visible = True
                lblCompartment.Visible = True
                NewMemberComboBox.Visible = False
                NewLocationComboBox.Text = "Select a new location"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fills the location combo with this customer's location names in alphabetical order, then
    ''' sets the placeholder text. On an error the list stays empty and no message is shown.
    ''' </summary>
    Private Sub DatabaseConnection_LoadLocations()

        Try
            NewLocationComboBox.Items.Clear()
            Dim myconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myconnection.Open()
            Dim sqlquery As String = "SELECT EquipmentLocation FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID ORDER BY EquipmentLocation"
            Dim mycommand As New MySqlCommand(sqlquery, myconnection)
            mycommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim readerSQL As MySqlDataReader = mycommand.ExecuteReader(CommandBehavior.CloseConnection)

            If readerSQL.HasRows Then
                While readerSQL.Read()
                    NewLocationComboBox.Items.Add(readerSQL("EquipmentLocation").ToString)
                End While
            End If

            readerSQL.Close()
            myconnection.Close()
            mycommand.Dispose()
            myconnection.Dispose()

            NewLocationComboBox.Text = "Select a new location"

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds a two-column table of ID number and formatted name and binds it to NewMemberComboBox.
    ''' Only four statuses are included, fewer than the member grid filter shows.
    ''' </summary>
    Public Sub DatabaseConnection_LoadMembers()

        Try
            ' DataSource is cleared first because Items cannot be modified while the combo is
            ' bound to a data source.
            NewMemberComboBox.DataSource = Nothing
            NewMemberComboBox.Items.Clear()

            ' Create new DataTable instance.
            Dim table As DataTable = New DataTable
            table.Columns.Add("ID", GetType(String))
            table.Columns.Add("MemberName", GetType(String))

            Dim FullName As String
            Dim ID As String = Nothing
            Dim MemberName As String = Nothing
            Dim LastName As String = Nothing
            Dim FirstName As String = Nothing
            Dim MI As String = Nothing
            Dim Suffix As String = Nothing

            Dim myconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myconnection.Open()
            Dim sqlquery As String = "SELECT IDNumber, LastName, FirstName, MI, Suffix FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND  (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL') ORDER BY LastName, FirstName"
            Dim mycommand As New MySqlCommand(sqlquery, myconnection)
            mycommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim readerSQL As MySqlDataReader = mycommand.ExecuteReader(CommandBehavior.CloseConnection)

            If readerSQL.HasRows Then
                While readerSQL.Read()
                    ID = readerSQL("IDNumber").ToString
                    LastName = readerSQL("LastName").ToString
                    FirstName = readerSQL("FirstName").ToString
                    MI = readerSQL("MI").ToString
                    Suffix = readerSQL("Suffix").ToString

                    ' Parts are joined with fixed separators even when they are empty. Last name
                    ' L, first name F, initial M and no suffix give "L, F   M   ".
                    FullName = LastName & ", " & FirstName & "   " & MI & "   " & Suffix

                    table.Rows.Add(ID, FullName)

                End While
            End If

            readerSQL.Close()
            myconnection.Close()
            mycommand.Dispose()
            myconnection.Dispose()

            NewMemberComboBox.DataSource = table
            ' With DisplayMember "ID" the combo's Text is the member's ID number, which
            ' LookUpGlobalMemberIdNumber uses as its key. The name appears in the list only
            ' because MemberComboBox_DrawItem draws it.
            NewMemberComboBox.DisplayMember = "ID"
            NewMemberComboBox.ValueMember = "MemberName"
            NewMemberComboBox.Text = "Select a member"

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Owner-drawn items (DrawMode set in Load) show the ID in a 50-pixel column, a separator line,
    ''' then the name in a 200-pixel column. Each item is read back as a DataRowView of the table
    ''' built in DatabaseConnection_LoadMembers. An index with no item throws and is swallowed,
    ''' leaving only the background drawn.
    ''' </summary>
    Private Sub MemberComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles NewMemberComboBox.DrawItem
        Try
            e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

            ' Draw the background of the item.
            e.DrawBackground()

            ' Cast the item to a DataRowView, because that's the runtime type.
            Dim item As DataRowView = DirectCast(NewMemberComboBox.Items(e.Index), DataRowView)

            ' Retrieve the strings.
            Dim ID As String = item("ID").ToString
            Dim Name As String = item("MemberName").ToString

            ' Draw the strings: first ID, then Name.
            Dim rc1 As Rectangle = e.Bounds
            rc1.Width = 50
            Using br1 As SolidBrush = New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(ID,
                    e.Font, br1, rc1)
            End Using

            Using p As Pen = New Pen(Color.Black)
                ' The separator is drawn at the right edge of the ID column.
                e.Graphics.DrawLine(p, rc1.Right, 0, rc1.Right, rc1.Bottom)
            End Using

            Dim rc2 As Rectangle = e.Bounds
            ' The name column starts at x 50.
            rc2.X = 50
            rc2.Width = 200
            Using br2 As SolidBrush = New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Name, e.Font, br2, rc2)
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the compartment combo with this customer's compartments in alphabetical order. Unlike
    ''' the location list, no placeholder is set, and errors leave the list empty without a message.
    ''' </summary>
    Public Sub LoadFormData_CompartmentList()
        Try

            NewCompartmentComboBox.Items.Clear()
            Dim myconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myconnection.Open()
            Dim sqlquery As String = "SELECT Compartment FROM CompartmentList WHERE Customers_CustomerID = @CustomerID ORDER BY Compartment"
            Dim mycommand As New MySqlCommand(sqlquery, myconnection)
            mycommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim readerSQL As MySqlDataReader = mycommand.ExecuteReader(CommandBehavior.CloseConnection)

            If readerSQL.HasRows Then
                While readerSQL.Read()
                    NewCompartmentComboBox.Items.Add(readerSQL("Compartment").ToString)
                End While
            End If

            readerSQL.Close()
            myconnection.Close()
            mycommand.Dispose()
            myconnection.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Second FormClosing handler. With edit rights it commits pending edits and runs UpdateAll
    ''' without refilling, in addition to the save done by frmEquipmentInventory_Close. Errors are
    ''' swallowed and the close goes ahead.
    ''' </summary>
    Private Sub frmLogs_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try

            Cursor = Cursors.WaitCursor

            If InventoryButtonEdit = True Then
                Me.Validate()
                InventoryBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(DataDemonDataSet)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hover feedback: the picture box under the pointer gets a single border and the other three
    ''' lose theirs. Each MouseLeave handler clears all four.
    ''' </summary>
    Private Sub PicAddInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddInventory.MouseEnter
        Try
            PicAddInventory.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDEleteInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteInventory.MouseEnter
        Try
            PicDeleteInventory.BorderStyle = BorderStyle.FixedSingle
            PicAddInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicMoveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicMoveInventory.MouseEnter
        Try
            PicMoveInventory.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicPrint_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrint.MouseEnter
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicAddInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAddInventory.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDeleteInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDeleteInventory.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicMoveInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicMoveInventory.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicViewStockRoom_Mouse_Leave(sender As Object, e As EventArgs) Handles PicPrint.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' With a DataError handler in place the grid shows no default error dialog. Cancelling the
    ''' current edit quietly drops the value that failed.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles tblEmployeeInformationDataGridView.DataError
        Try
            MemberInformationBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblInventoryDataGridView.DataError
        Try
            InventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables frmEquipmentInventory, then closes this form, which runs both FormClosing
    ''' handlers.
    ''' </summary>
    Private Sub CloseMemberInventoryButton_Click(sender As Object, e As EventArgs) Handles CloseMemberInventoryButton.Click
        Try
            frmEquipmentInventory.Enabled = True
            Me.Close()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Disposing on close means that, when the form is used through its default instance, the next
    ''' access creates a fresh instance that copies frmLogin's values again.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Writes pending edits when allowed, so the report opened next reads the saved data, then
    ''' shows the report viewer modally.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try

            Cursor = Cursors.WaitCursor

            'Update database
            ' Pending edits are saved before the report opens. As in SaveData, only with edit
            ' rights.
            If InventoryButtonEdit = True Then
                Me.Validate()
                Me.InventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If

            frmMemberInventoryReportViewer.ShowDialog()

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
