' Lists the inventory rows held in one stock room for the current customer, and lets the user add,
' edit, delete, search and move items out to a member. Customer, stock room and member IDs are
' copied from the frmLogin and frmMembers default instances when the form is created. The grid is
' filled from a timer so the form is drawn first, and after a move the stock room query runs
' again. Load disables the members form, and closing saves pending edits, then refills and
' re-enables whichever of the member inventory, members and equipment inventory forms have
' windows.
Imports MySql.Data.MySqlClient

Public Class frmStockRoom

    ''' <summary>
    ''' These initializers run once, when the form instance is created, so a later change to the
    ''' frmLogin or frmMembers values is not seen until a new instance is made.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend CustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalStockRoomID As String = frmLogin.GlobalStockRoomID
    ''' <summary>
    ''' Read only on closing, to refill frmMemberInventory for the member that was current when this
    ''' form was created.
    ''' </summary>
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID
    Friend CurrentMemberIndex As Integer
    Friend CurrentItemIndex As Integer = 0
    ''' <summary>
    ''' Holds the text typed in the move prompt; as a field it keeps its value after the prompt
    ''' branch so the split step can convert it again with CInt.
    ''' </summary>
    Friend MoveQty As String = "1'"
    ''' <summary>
    ''' Set just before frmEditInventory is shown, True from the add button and False from a grid
    ''' double-click; this flag is the only thing that differs between the two ways this form opens
    ''' it.
    ''' </summary>
    Friend AddNewInventory As Boolean = False
    Friend EqipmentLocationID As String = ""

    Private Sub frmStockRoom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor
            ' The members form is touched only if its window already exists; it stays disabled
            ' until the closing handler enables it again.
            If frmMembers.IsHandleCreated Then
                frmMembers.Enabled = False
            End If
            TblInventoryDataGridView.EnableHeadersVisualStyles = False                                          'Allows changing grid header color
            TblInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange                     'Changes grid header color
            ' Columns are addressed by position here and elsewhere (0, 7 and 16 in the move code),
            ' so reordering the designer's grid columns changes which data these lines and the
            ' move logic read.
            TblInventoryDataGridView.Columns(8).DefaultCellStyle.Format = "c"                                   'Cost
            TblInventoryDataGridView.Columns(10).DefaultCellStyle.Format = "d"                                  'Inservice Date
            TblInventoryDataGridView.Columns(11).DefaultCellStyle.Format = "d"                                  'Date Manufactured
            TblInventoryDataGridView.Columns(12).DefaultCellStyle.Format = "d"                                  'Expiration Date
            LoadTimer.Interval = 100                                                                            'Wait for form to finish loading before filling datagrid
            LoadTimer.Enabled = True
        Catch                                                                                                   'Generic error handling for abnormal failure of program, loose connections, etc...
            ' The timer is never started on this path, so the grid stays empty.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        Try
            ' Disabled first so the fill runs once; a fill slower than the 100 ms interval would
            ' otherwise let the timer tick again after the handler returns.
            LoadTimer.Enabled = False
            ' Only rows matching both the customer ID and the stock room ID captured at creation
            ' are loaded.
            Me.InventoryTableAdapter.FillByStockRoom(Me.DataDemonDataSet.Inventory, CustomerID, GlobalStockRoomID)      'Load datagrid
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading stock room", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TblInventoryDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles TblInventoryDataGridView.DataBindingComplete
        Try
            ' Runs after every fill. Each of the three date columns is tested the same way: a
            ' value that is not a date, such as a database null, or one earlier than the cutoff
            ' gets 20 pixels of padding on every side. For example 12/31/1900 is padded and
            ' 1/1/1901 is not, because the test is strictly less than.
            For in_loop As Integer = 0 To TblInventoryDataGridView.RowCount - 1                                         'Code to hide dates that have not been validated by date input box on form
                ' IsDate is checked first so the comparison below only ever sees values that
                ' convert to a date.
                If IsDate(TblInventoryDataGridView.Rows(in_loop).Cells(10).Value) Then                                  'Cleans up UI for users to make it look better
                    If TblInventoryDataGridView.Rows(in_loop).Cells(10).Value < #1/1/1901# Then                         'Inservice
                        TblInventoryDataGridView.Rows(in_loop).Cells(10).Style.Padding = New Padding(20)
                    End If
                Else
                    TblInventoryDataGridView.Rows(in_loop).Cells(10).Style.Padding = New Padding(20)
                End If

                If IsDate(TblInventoryDataGridView.Rows(in_loop).Cells(11).Value) Then
                    If TblInventoryDataGridView.Rows(in_loop).Cells(11).Value < #1/1/1901# Then                         'Manufacture date
                        TblInventoryDataGridView.Rows(in_loop).Cells(11).Style.Padding = New Padding(20)
                    End If
                Else
                    TblInventoryDataGridView.Rows(in_loop).Cells(11).Style.Padding = New Padding(20)
                End If

                If IsDate(TblInventoryDataGridView.Rows(in_loop).Cells(12).Value) Then
                    If TblInventoryDataGridView.Rows(in_loop).Cells(12).Value < #1/1/1901# Then                         'Expiration Date
                        TblInventoryDataGridView.Rows(in_loop).Cells(12).Style.Padding = New Padding(20)
                    End If
                Else
                    TblInventoryDataGridView.Rows(in_loop).Cells(12).Style.Padding = New Padding(20)
                End If
            Next
        Catch
            'Generic error handling for abnormal failure of program, loose connections, etc...
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAddInventory.Click
        Try
            Cursor = Cursors.WaitCursor
            AddNewInventory = True
            ' Show is modeless, so this returns at once and the cursor resets immediately, while
            ' the double-click path uses ShowDialog and waits until the editor closes.
            frmEditInventory.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any double-click on a grid cell opens the editor in edit mode for whatever row is current.
    ''' </summary>
    Private Sub TblInventoryDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblInventoryDataGridView.CellDoubleClick
        Try
            Cursor = Cursors.WaitCursor
            AddNewInventory = False
            frmEditInventory.ShowDialog()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDeleteInventory.Click
        Try
            ' Deleting the rows' bound items deletes them from the Inventory table. UpdateAll then sends
            ' those deletes, with any other pending edits, to the database.
            If MessageBox.Show("Would you like to delete selected item(s) ?", "DELETE INVENTORY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows
                    CType(row.DataBoundItem, DataRowView).Delete()
                Next
                ' Validate commits the value in the focused control, and EndEdit pushes the
                ' binding source's current edit into its row, so UpdateAll sends that edit along
                ' with the deletes.
                Me.Validate()
                Me.InventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicMoveInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicMoveInventory.Click
        Try
            TblInventoryDataGridView.Enabled = False                                                        'Lock out using datagrid to avoid conflicts while moving inventory '**************************************
            ' The target member is read from the members form's text box at click time, not from
            ' GlobalMemberId.
            Dim MemberId As String = frmMembers.MemberIDTextBox.Text                                        'Member moving to stock room
            Dim InventoryId As String = ""
            Dim BoolMovedSuccessful As Boolean = False                                                      'Item was moved.. multiple selected records require a boolean variable
            If MessageBox.Show("Would you like to move the selected item(s) from the stock room?", "MOVE INVENTORY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' With no members form window there is no member to move to, and the move steps in
                ' this block are all skipped.
                If frmMembers.IsHandleCreated Then
                    ' The check only warns and does not stop the loop below; for example selecting
                    ' three rows with quantities 1, 4 and 1 moves the two rows with 1 and warns
                    ' about the 4.
                    If TblInventoryDataGridView.SelectedRows.Count > 1 Then                                 'Alert user qty greater than 1 not used for group select;multiple records (important to inventory tracking)
                        For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows
                            If row.Cells(7).Value > 1 Then
                                MessageBox.Show("The " & row.Cells(0).Value & " can not be moved with a group select." & vbCrLf & "Items with a quantity greater than 1 need to be moved individually.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End If
                        Next
                    End If
                    For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows                'deposit member1 inventory items getting moved
                        ' A row with quantity 1 is moved whole: its column 16 value, the member ID
                        ' and CustomerID go to UpdateMoveInventory, and no quantity split is
                        ' needed.
                        If row.Cells(7).Value = 1 Then                                                      'qty = 1;if inventory items qty is >1 must be done individually (multiple selected records)
                            InventoryId = row.Cells(16).Value.ToString
                            InventoryTableAdapter.UpdateMoveInventory(MemberId, "", "", True, InventoryId, CustomerID)
                            BoolMovedSuccessful = True
                        End If
                    Next
                    If BoolMovedSuccessful Then                                                             'if items with qty of 1 were moved...
                        ' Refilled with the stock room query so the grid shows the rows as stored
                        ' after the update.
                        Me.InventoryTableAdapter.FillByStockRoom(Me.DataDemonDataSet.Inventory, CustomerID, GlobalStockRoomID)
                        Cursor = Cursors.Default
                        TblInventoryDataGridView.Enabled = True
                        Exit Sub
                    ElseIf BoolMovedSuccessful Then                                                         'moves successful
                        TblInventoryDataGridView.Enabled = True
                        Exit Sub
                    ElseIf TblInventoryDataGridView.SelectedRows.Count > 1 Then                             'no moves or moved already, if grp move don't ask for qty
                        TblInventoryDataGridView.Enabled = True
                        Exit Sub
                    ElseIf Quantity.Value <= 1 Then                                                         'Nothing selected, if selected item qty <= 1, all moved
                        TblInventoryDataGridView.Enabled = True
                        Exit Sub
                    Else                                                                                    'Must be a single selected record;if qty is > 1, ask how many want to move.
                        ' InputBox returns an empty string on Cancel, which the next test treats
                        ' as giving up.
                        MoveQty = InputBox("Enter quantity to move", "MOVE INVENTORY", "1")
                        If MoveQty = "" Then
                            TblInventoryDataGridView.Enabled = True
                            Exit Sub
                        ElseIf IsNumeric(MoveQty) = False OrElse CDec(MoveQty) < 1 OrElse CDec(MoveQty) <> Decimal.Truncate(CDec(MoveQty)) Then
                            MessageBox.Show("Quantity must be a whole number greater than zero", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            TblInventoryDataGridView.Enabled = True
                            Exit Sub
                        ElseIf MoveQty > Quantity.Value Then
                            MessageBox.Show("Quantity can not be greater than " & Quantity.Value, "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            TblInventoryDataGridView.Enabled = True
                            Exit Sub
                        Else
                            For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows         'UserInput qty= selected item qty
                                ' Entering the whole quantity, for example 5 of 5, moves the row
                                ' whole just as a quantity 1 row is moved; a smaller number skips
                                ' this and reaches the split below.
                                If Quantity.Value = MoveQty Then
                                    InventoryId = row.Cells(16).Value.ToString
                                    InventoryTableAdapter.UpdateMoveInventory(MemberId, "", "", True, InventoryId, CustomerID)
                                    BoolMovedSuccessful = True
                                End If
                            Next
                            If BoolMovedSuccessful Then
                                Me.InventoryTableAdapter.FillByStockRoom(Me.DataDemonDataSet.Inventory, CustomerID, GlobalStockRoomID)
                                Cursor = Cursors.Default
                                TblInventoryDataGridView.Enabled = True
                                Exit Sub
                            End If
                        End If
                    End If
                End If
                If BoolMovedSuccessful Then
                    TblInventoryDataGridView.Enabled = True
                    Exit Sub
                ElseIf CInt(MoveQty) < Quantity.Value Then                                                  'Decrement qty in stock room & create new inventory item equal to moveQty
                    Dim Equipmentlocation As String = GlobalStockRoomID
                    Dim Customers_CustomerID As String = ""
                    Dim MemberInformation_MemberID As String = ""
                    ' These details come from the form's detail controls, which show the binding
                    ' source's current row rather than cells of the selected grid row.
                    Dim InventoryItem As String = InventoryItemTextBox.Text
                    Dim Manufacturer As String = ManufacturerTextBox.Text
                    Dim ModelNumber As String = ModelNumberTextBox.Text
                    Dim SerialNumber As String = SerialNumberTextBox.Text
                    Dim Size As String = SizeTextBox.Text
                    Dim Cost As Decimal = CostNumericUpDown.Text
                    Dim DateManufactured As Date = DateManufacturedDateTimePicker.Value
                    Dim InserviceDate As Date = InserviceDateDateTimePicker.Value
                    Dim ExpirationDate As Date = ExpirationDateDateTimePicker.Value
                    Dim UpdateQty As Integer = (Quantity.Value - CInt(MoveQty))
                    Dim EquipmentID As String = EquipmentIDTextBox.Text
                    Dim Notes As String = NotesTextBox.Text
                    ' The decrement and the insert are two separate commands; if the insert
                    ' throws, the decrement is already stored and the Catch below only reports the
                    ' message.
                    InventoryTableAdapter.UpdateInventoryAndQty("", Equipmentlocation, False, UpdateQty, Customers_CustomerID, EquipmentID, CustomerID)
                    ' The new row copies the item details read above, takes MoveQty as its
                    ' quantity and MemberId from the members form as its member.
                    InventoryTableAdapter.InsertNewInventory(CustomerID, MemberId, "", MemberInformation_MemberID,
                                                             InventoryItem, "", Manufacturer, ModelNumber, SerialNumber,
                                                             InserviceDate, CInt(MoveQty), Size, Cost, DateManufactured, ExpirationDate,
                                                             True, False, Notes)
                    Me.InventoryTableAdapter.FillByStockRoom(Me.DataDemonDataSet.Inventory, CustomerID, GlobalStockRoomID)
                    Cursor = Cursors.Default
                    TblInventoryDataGridView.Enabled = True
                End If
                TblInventoryDataGridView.Enabled = True
            End If
            ' Also reached when the user answers No, so the grid lock set at the top is always
            ' released on normal exit.
            TblInventoryDataGridView.Enabled = True
        Catch ex As Exception
            Cursor = Cursors.Default
            ' Re-enabled here too, so an error during a move never leaves the grid locked.
            TblInventoryDataGridView.Enabled = True
            MessageBox.Show(ex.Message, "Move Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicFind.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Pending edits are saved before the table is refilled, because the refill clears the
            ' Inventory table. A save error stops the search so the refill does not discard the edits.
            Me.Validate()
            Me.InventoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Find Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Try
            Dim SearchFor As String = String.Empty
            ' Cancel and an empty OK both return an empty string, and both clear the filter.
            SearchFor = InputBox("Press cancel to view all inventory", "Enter search criteria", "")
            If SearchFor <> "" Then
                ' Single quotes are doubled so they stay inside the filter's string literals, and
                ' the % wildcards make it a contains match; for example O'Neil becomes %O''Neil%.
                SearchFor = "%" & SearchFor.Replace("'", "''") & "%"
                ' The filter is applied by the binding source to rows already in the dataset, and
                ' it stays in force across the refill below.
                InventoryBindingSource.Filter = "[InventoryNumber] Like '" & SearchFor & "' Or [InventoryItem] Like '" & SearchFor & "' " &
                     "Or [Manufacturer] Like '" & SearchFor & "' Or [ModelNumber] Like '" & SearchFor & "' Or [SerialNumber] Like '" & SearchFor & "'"
            Else
                InventoryBindingSource.RemoveFilter()
            End If
            ' The refill uses FillByCompartment with only the customer ID, not the stock room
            ' query used on load, so after a search the grid shows the rows that query returns,
            ' narrowed by the filter.
            Me.InventoryTableAdapter.FillByCompartment(Me.DataDemonDataSet.Inventory, CustomerID)
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Find Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblInventoryDataGridView.DataError
        Try
            ' Cancelling the current edit puts back the row's previous value; because this handler
            ' exists, the grid raises no error dialog of its own.
            Me.InventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub frmStockRoom_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        'Update database, enable member form to be active / visible.
        Try
            ' Closing continues whether or not the save succeeds; the error is only shown.
            Cursor = Cursors.WaitCursor
            ' Save errors are reported here and the other forms below are still refreshed and
            ' enabled again.
            Me.Validate()
            Me.InventoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            If frmMemberInventory.IsHandleCreated Then
                ' Each open form is refilled, so it shows moves made here: the member inventory for
                ' GlobalMemberId, the value taken when this form was created, the members form for
                ' the member it shows.
                frmMemberInventory.InventoryTableAdapter.FillBySelectedMember(frmMemberInventory.DataDemonDataSet.Inventory, CustomerID, GlobalMemberId)
                frmMemberInventory.Show()
                frmMemberInventory.Enabled = True
            End If
            If frmMembers.IsHandleCreated Then
                ' The members form is refilled for the member ID it currently holds, which may
                ' differ from the value this form copied.
                frmMembers.InventoryTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.Inventory, CustomerID, frmMembers.GlobalMemberID)
                frmMembers.Show()
                frmMembers.Enabled = True
            End If
            If frmEquipmentInventory.IsHandleCreated Then
                ' The equipment inventory form is refilled for the whole customer, not one stock
                ' room or member.
                frmEquipmentInventory.InventoryTableAdapter.FillByCompartment(frmEquipmentInventory.DataDemonDataSet.Inventory, CustomerID)
                frmEquipmentInventory.Show()
                frmEquipmentInventory.Enabled = True
            End If
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

#Region "Change Button Color On Hover - Form Specific"

    ''' <summary>
    ''' Each hover handler sets all four borders, so entering one button clears the outline left on
    ''' the button entered before it.
    ''' </summary>
    Private Sub PicAddInventory_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAddInventory.MouseEnter
        Try
            PicAddInventory.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
        Catch
            'Generic error handling for abnormal failure of program, loose connections, etc...
        End Try
    End Sub

    Private Sub PicDeleteInventory_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDeleteInventory.MouseEnter
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.FixedSingle
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
        Catch
            'Generic error handling for abnormal failure of program, loose connections, etc...
        End Try
    End Sub

    Private Sub PicFind_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicFind.MouseEnter
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.FixedSingle
        Catch
            'Generic error handling for abnormal failure of program, loose connections, etc...
        End Try
    End Sub

    Private Sub PicMoveInventory_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicMoveInventory.MouseEnter
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.FixedSingle
            PicFind.BorderStyle = BorderStyle.None
        Catch
            'Generic error handling for abnormal failure of program, loose connections, etc...
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs after the closing handler's save and refresh. Once the default instance is disposed,
    ''' the next reference to frmStockRoom creates a new one, whose field initializers read the
    ''' login and members values again.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

End Class
