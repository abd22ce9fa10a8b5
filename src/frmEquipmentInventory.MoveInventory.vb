' Handles moving inventory records either to another equipment location (with an optional
' compartment) or to a member, and renaming a location by double-click. PicMoveInventory_Click
' opens the move panel and fills the location list, and the two radio-button handlers switch the
' panel between location mode and member mode. MoveButton_Click first resolves the destination ID
' through LookUpGlobalEquipmentLocationIdNumber or LookUpGlobalMemberIdNumber, which store it in
' the shared form-level variables GlobalEqipmentLocationID2 or GlobalMemberId. It then updates
' rows through InventoryTableAdapter: a whole record is moved as is, while a partial count reduces
' the original record and inserts a new record for the moved count. The inventory grid stays
' disabled while the panel is open, and the move, cancel and error paths each re-enable it.
Imports MySql.Data.MySqlClient

Partial Public Class frmEquipmentInventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on a double-click of a location row, despite its name. Nothing happens unless
    ''' EquipmentLocationTextBox1 holds text and InventoryButtonEdit is True.
    ''' </summary>
    Private Sub TblEquipmentLocationDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblEquipmentLocationDataGridView.CellDoubleClick

        Try

            Dim NewLocation As String


            ' VB's Or evaluates both sides, but either condition alone ends the handler before
            ' anything is saved.
            If EquipmentLocationTextBox1.Text = "" Or InventoryButtonEdit = False Then Exit Sub

            ' SaveData runs here before the protected-name check, and again once the new name has
            ' been placed in the text box.
            SaveData()

            '----------------------------------
            'Do not allow the Stock Room to be Edited
            '------------------------------------
            If EquipmentLocationTextBox1.Text = "Stock Room" And InventoryButtonEdit = True Then

                MessageBox.Show("You can Not edit the stock room's name.", "EDIT", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Exit Sub


            End If


            '-----------------------------------


            '===========================================================================================================================
            'Open an input box to edit location and update the databases if changes should occur 
            '---------------------------------------------

            NewLocation = InputBox("Edit selected location", "Edit Location", EquipmentLocationTextBox1.Text)

            ' InputBox returns an empty string both on Cancel and when the field is cleared, so
            ' either one leaves the name unchanged.
            If NewLocation = "" Then Exit Sub

            ' The entered name goes into the text box first, and the second SaveData call follows.
            EquipmentLocationTextBox1.Text = NewLocation

            SaveData()


        Catch ex As Exception

            ' Errors from either SaveData call or from the prompt are shown here and not rethrown.
            MessageBox.Show(ex.Message, "EDit Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)

        End Try


    End Sub

    ''' <summary>
    ''' Opens the move panel in location mode. Disabling the grid fixes the selection that
    ''' MoveButton_Click will read while the panel is open.
    ''' </summary>
    Private Sub PicMoveInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicMoveInventory.Click

        Try


            TblInventoryDataGridView.Enabled = False

            MoveInventoryPanel.Visible = True

            NewCompartmentComboBox.Visible = True
            lblCompartment.Visible = True

            ' Setting Checked raises LocationRadioButton_CheckedChanged only when the value
            ' actually changes. The explicit visibility and text assignments around it cover the
            ' case where the button was already checked and no event fires.
            LocationRadioButton.Checked = True
            NewLocationComboBox.Visible = True
            NewLocationComboBox.Text = "Select a new location"

            NewCompartmentComboBox.Text = ""

            MembersRadioButton.Checked = False
            NewMemberComboBox.Visible = False

            ' DatabaseConnection_LoadLocations clears and refills NewLocationComboBox, then puts
            ' back the "Select a new location" placeholder.
            DatabaseConnection_LoadLocations()
            LoadFormData_CompartmentList()

        Catch ex As Exception

            ' On failure the grid is re-enabled, but the panel may already have been made visible
            ' above.
            TblInventoryDataGridView.Enabled = True
            MessageBox.Show(ex.Message, "Move Error 1", MessageBoxButtons.OK, MessageBoxIcon.Stop)

        End Try

    End Sub

    ''' <summary>
    ''' Each branch, chosen by the radio buttons, runs the same stages. It checks the placeholder,
    ''' looks up the destination ID, moves every selected row whose cell 7 equals 1, and then, for a
    ''' single selected row, prompts for a count and either moves the whole record or splits it.
    ''' Cell 7 is the quantity tested in the warnings, cell 16 supplies the equipment ID, and cell 0
    ''' names the item in messages.
    ''' </summary>
    Private Sub MoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveButton.Click

        ' These flags record whether any update ran. They decide whether the grid is refilled and
        ' the panel closed.
        Dim CompletedLocation As Boolean = False

        Dim CompletedMember As Boolean = False

        Dim CompartmentLoc As String = ""


        Try

            If LocationRadioButton.Checked = True Then


                ' This compares against the placeholder text set by PicMoveInventory_Click,
                ' LocationRadioButton_CheckedChanged and DatabaseConnection_LoadLocations. A typed
                ' name that matches no location is caught by the lookup that follows.
                If NewLocationComboBox.Text = "Select a new location" Then

                    MessageBox.Show("You must select a new location", "Move", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                End If


                ' This sets GlobalEqipmentLocationID2, which every location move below uses as the
                ' destination. If the chosen name matches no row or the lookup fails, the variable
                ' is left empty and the move stops.
                LookUpGlobalEquipmentLocationIdNumber() 'Must get the equipment location id number first

                If GlobalEqipmentLocationID2 = Nothing Then

                    MessageBox.Show("You must select a new location", "Move", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                End If


                '8/29/2022 19.25.1.3
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then


                    ' The warning is shown once per oversized row, but the loop does not end the
                    ' move. For example, selecting three rows with quantities 1, 1 and 4 warns
                    ' about the third, then the next loop moves the first two and the handler
                    ' returns.
                    For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows


                        If row.Cells(7).Value > 1 Then

                            MessageBox.Show("The " & row.Cells(0).Value & " can not be moved with a group select." & vbNewLine & "Items with a quantity greater than 1 need to be moved individually.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


                        End If


                    Next

                End If


                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows 'This Loop only relates to FULL location moves


                    ' Every selected row whose cell 7 equals 1 is moved whole, whether one row or
                    ' many are selected. A single row of quantity 1 is therefore moved here
                    ' without any prompt.
                    If row.Cells(7).Value = 1 Then


                        CompartmentLoc = NewCompartmentComboBox.Text

                        ' GlobalEquipmentID is overwritten for each row, so after the loop it
                        ' holds the ID of the last row moved.
                        GlobalEquipmentID = row.Cells(16).Value.ToString


                        ' For a location move the member argument is empty, the destination ID and
                        ' compartment are filled in, and the flag is False; the member branch
                        ' passes True.
                        InventoryTableAdapter.UpdateMoveInventory("", GlobalEqipmentLocationID2, CompartmentLoc, False, GlobalEquipmentID, GlobalCustomerID)


                        '2. Load newest changes to Grid

                        CompletedLocation = True


                    End If

                Next


                If CompletedLocation = True Then

                    ' The refill uses GlobalEqipmentLocationID, not the destination ID2, so the
                    ' grid goes on listing the location being viewed.
                    InventoryTableAdapter.FillBySelectedLocation(Me.DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                    Me.Cursor = Cursors.Default

                    MoveInventoryPanel.Visible = False

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If
                '------------------------------------------


                If CompletedLocation = True Then

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                ' With several rows selected, reaching this point means no row had cell 7 equal to
                ' 1, so nothing moved. The grid is re-enabled but the panel stays open.
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then

                    TblInventoryDataGridView.Enabled = True


                    Exit Sub

                End If


                '------------------------------------------------

                If Quantity.Value <= 1 Then

                    ' A single row arrives here only when its cell 7 is not 1. If the Quantity
                    ' control shows 1 or less, for example 0, there is nothing to split, so the
                    ' handler stops.
                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                ''=========================================================================================================================
                '=================================================================================================================
                'Add process to allow users to move items with a quantity
                '-------------------------------------------

                MoveQty = InputBox("Enter quantity to move", "MOVE INVENTORY", "1")

                ' MoveQty is shared at form level. An empty result means the user cancelled or
                ' cleared the box.
                If MoveQty = "" Then

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If

                ' Only whole numbers of 1 or more are accepted.
                If Not IsNumeric(MoveQty) OrElse CDec(MoveQty) < 1 OrElse CDec(MoveQty) <> Decimal.Truncate(CDec(MoveQty)) Then

                    ' Because fractions are rejected at this point, the CInt(MoveQty) conversions
                    ' that follow never round the entry.
                    MessageBox.Show("Quantity must be a whole number greater than zero", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                '-----------------------------------------
                '-------------------------------------------

                '================================================================================
                '=====================================================================================
                'Singles Move or if the quanity of the item we are moving matches the move quantity the code for the full 
                'quantity item is executed
                '----------------------------------------------------------------

                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows


                    ' The entered count is compared with the Quantity control. For example, with
                    ' Quantity 5 and entry 5, the record's location and compartment are simply
                    ' updated, with no split.
                    If Quantity.Value = CInt(MoveQty) Then

                        CompartmentLoc = NewCompartmentComboBox.Text

                        GlobalEquipmentID = row.Cells(16).Value.ToString


                        ' This is the same call as the whole-row move above, using the destination
                        ' ID2 and the chosen compartment.
                        InventoryTableAdapter.UpdateMoveInventory("", GlobalEqipmentLocationID2, CompartmentLoc, False, GlobalEquipmentID, GlobalCustomerID)

                        CompletedLocation = True

                    End If

                Next

                If CompletedLocation = True Then

                    ' This refills the viewed location, as after the earlier whole-row move.
                    InventoryTableAdapter.FillBySelectedLocation(Me.DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                    Me.Cursor = Cursors.Default

                    MoveInventoryPanel.Visible = False

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub


                End If


                '-============================================================================================================================
                '=================================================================================================================

                If CompletedLocation = True Then

                    TblInventoryDataGridView.Enabled = True


                    Exit Sub
                End If

                '=================================================================================================================
                'Handles situations where the user is trying to shift more than what is left over for an item
                '---------------------------------------

                If CInt(MoveQty) > Quantity.Value Then

                    ' For example, with Quantity 5 and entry 7 this warning appears, no record
                    ' changes and the panel stays open for another try.
                    MessageBox.Show("Quantity can not be greater than " & Quantity.Value, "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If

                '=================================================================================================================
                'Handles situations where the user is shifting only part of the quantity of an item
                '---------------------------------------

                If CInt(MoveQty) < Quantity.Value Then


                    ' Split example: with Quantity 5 and entry 2, NewQtyParent is 3. The original
                    ' record keeps its location with quantity 3, and a new record with quantity 2
                    ' is inserted at the destination.
                    Dim NewQtyParent As Integer

                    NewQtyParent = Convert.ToInt32(Quantity.Value - CInt(MoveQty))


                    ' The item details come from the form's detail controls for the current
                    ' record, not from the grid row, and the new record copies them, serial number
                    ' and notes included. NewLocation is the current location text, which is
                    ' passed to the parent update so the parent keeps its place.
                    Dim NewLocation As String = EquipmentLocationTextBox.Text
                    Dim NewEquipInvNum As String = InventoryNumberTextBox1.Text
                    ' The aisle, column and shelf values stay empty, so the new record's fields
                    ' for them are empty strings.
                    Dim NewAislePosCol As String = ""
                    Dim NewColumnChar As String = ""
                    Dim NewShelfLevel As String = ""
                    Dim NewItem As String = InventoryItemTextBox.Text
                    Dim NewManufacturer As String = ManufacturerTextBox.Text
                    Dim NewModel As String = ModelNumberTextBox.Text
                    Dim NewSerialNumber As String = SerialNumberTextBox.Text
                    Dim NewSize As String = SizeTextBox.Text
                    ' The Text of the numeric control is converted implicitly to Decimal. Text
                    ' that cannot be converted throws and is reported by the Catch.
                    Dim NewUnitCost As Decimal = CostNumericUpDown.Text
                    Dim NewDateManufacture As Date = DateManufacturedDateTimePicker.Value
                    Dim NewServiceDate As Date = InserviceDateDateTimePicker.Value
                    Dim NewExporationDate As Date = ExpirationDateDateTimePicker.Value
                    Dim NewNotes As String = NotesTextBox.Text


                    CompartmentLoc = NewCompartmentComboBox.Text

                    '----------------------------------------------
                    'Get Global Equipment ID
                    '-----------------------------------------
                    GlobalEquipmentID = EquipmentIDTextBox.Text
                    '------------------------------------------------

                    InventoryTableAdapter.UpdateInventoryAndQty("", NewLocation, False, NewQtyParent, NewEquipInvNum, GlobalEquipmentID, GlobalCustomerID)

                    ' The quantity update and the insert are separate calls. If the insert throws,
                    ' the parent's reduced quantity stays in place and the Catch reports the
                    ' error.
                    InventoryTableAdapter.InsertNewInventory(GlobalCustomerID, "", GlobalEqipmentLocationID2, NewAislePosCol, NewItem, CompartmentLoc, NewManufacturer, NewModel, NewSerialNumber, NewServiceDate, CInt(MoveQty), NewSize, NewUnitCost, NewDateManufacture, NewExporationDate, False, False, NewNotes)

                    CompletedLocation = True


                End If
                '--------------------------------------------------------------

                If CompletedLocation = True Then

                    ' The grid is refilled for the viewed location, so the parent shows its
                    ' reduced quantity.
                    InventoryTableAdapter.FillBySelectedLocation(Me.DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                    Me.Cursor = Cursors.Default

                    MoveInventoryPanel.Visible = False

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If

            End If


            '========================================================================================================================================================================================
            'MEMBER MOVES HERE
            '==========================================================================================
            '===========================================================================================

            If MembersRadioButton.Checked = True Then


                ' The member branch follows the location branch stage for stage. The destination
                ' is GlobalMemberId, and the location and compartment arguments are empty.
                If NewMemberComboBox.Text = "Select a member" Then

                    MessageBox.Show("You must select a member", "Move", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                End If


                ' NewMemberComboBox shows the ID column set in DatabaseConnection_LoadMembers, so
                ' its Text is the ID number that the lookup matches against IDnumber.
                LookUpGlobalMemberIdNumber() 'Must get the member id number first

                If GlobalMemberId = Nothing Then

                    MessageBox.Show("You must select a member", "Move", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                End If


                '8/29/2022 19.25.1.3
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then


                    For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows


                        ' As in the location branch, this warns about each oversized row without
                        ' stopping the rows of quantity 1 that follow.
                        If row.Cells(7).Value > 1 Then

                            MessageBox.Show("The " & row.Cells(0).Value & " can not be moved with a group select." & vbNewLine & "Items with a quantity greater than 1 need to be moved individually.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


                        End If


                    Next

                End If


                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows 'This Loop only relates to FULL location moves


                    ' Every selected row whose cell 7 equals 1 is given to the member whole.
                    If row.Cells(7).Value = 1 Then


                        GlobalEquipmentID = row.Cells(16).Value.ToString


                        ' The member ID is filled in, location and compartment are empty, and the
                        ' flag is True.
                        InventoryTableAdapter.UpdateMoveInventory(GlobalMemberId, "", "", True, GlobalEquipmentID, GlobalCustomerID)


                        '2. Load newest changes to Grid

                        CompletedMember = True


                    End If

                Next


                If CompletedMember = True Then

                    ' After a member move the grid is refilled for the viewed location, as in the
                    ' location branch.
                    InventoryTableAdapter.FillBySelectedLocation(Me.DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                    Me.Cursor = Cursors.Default

                    MoveInventoryPanel.Visible = False

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If
                '------------------------------------------


                If CompletedMember = True Then

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                ' Several rows selected with none at quantity 1 means nothing moved. The panel
                ' stays open.
                If TblInventoryDataGridView.SelectedRows.Count > 1 Then

                    TblInventoryDataGridView.Enabled = True


                    Exit Sub

                End If


                '------------------------------------------------

                If Quantity.Value <= 1 Then

                    ' As in the location branch, a Quantity of 1 or less leaves nothing to split.
                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                ''=========================================================================================================================
                '=================================================================================================================
                'Add process to allow users to move items with a quantity
                '-------------------------------------------

                MoveQty = InputBox("Enter quantity to move", "MOVE INVENTORY", "1")

                ' An empty entry (Cancel or a cleared field) ends the move without changes.
                If MoveQty = "" Then

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If

                ' Examples: "abc" fails IsNumeric, "0" fails the minimum, and "2.5" differs from
                ' its truncation 2, so each is rejected; "3" passes.
                If Not IsNumeric(MoveQty) OrElse CDec(MoveQty) < 1 OrElse CDec(MoveQty) <> Decimal.Truncate(CDec(MoveQty)) Then

                    MessageBox.Show("Quantity must be a whole number greater than zero", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                '-----------------------------------------
                '-------------------------------------------


                If CInt(MoveQty) > Quantity.Value Then

                    ' In this branch the too-large check comes before the whole-record loop.
                    MessageBox.Show("Quantity can not be greater than " & Quantity.Value, "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                '================================================================================
                '=====================================================================================
                'Singles Move or if the quanity of the item we are moving matches the move quantity the code for the full 
                'quantity item is executed
                '----------------------------------------------------------------

                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows


                    ' Here the row's cell 7 is compared with the entry. For example, cell 7 = 4
                    ' and entry 4 hands the whole record to the member.
                    If row.Cells(7).Value = CInt(MoveQty) Then

                        GlobalEquipmentID = row.Cells(16).Value.ToString


                        InventoryTableAdapter.UpdateMoveInventory(GlobalMemberId, "", "", True, GlobalEquipmentID, GlobalCustomerID)

                        CompletedMember = True


                    End If

                Next

                If CompletedMember = True Then

                    ' The refill again uses the viewed location's ID.
                    InventoryTableAdapter.FillBySelectedLocation(Me.DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                    Me.Cursor = Cursors.Default

                    MoveInventoryPanel.Visible = False

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


                If CompletedMember = True Then

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub
                End If


                If CInt(MoveQty) < Quantity.Value Then

                    'we need to made a new member record to and add the qty moved

                    Dim NewQtyParent As Integer

                    ' Example: with Quantity 6 and entry 4, the parent keeps 2 and a new record
                    ' holding 4 is inserted for the member.
                    NewQtyParent = Convert.ToInt32(Quantity.Value - CInt(MoveQty))


                    Dim NewLocation As String = EquipmentLocationTextBox.Text
                    Dim NewEquipInvNum As String = InventoryNumberTextBox1.Text
                    Dim NewAislePosCol As String = ""
                    Dim NewColumnChar As String = ""
                    Dim NewShelfLevel As String = ""
                    Dim NewItem As String = InventoryItemTextBox.Text
                    Dim NewManufacturer As String = ManufacturerTextBox.Text
                    Dim NewModel As String = ModelNumberTextBox.Text
                    Dim NewSerialNumber As String = SerialNumberTextBox.Text
                    Dim NewSize As String = SizeTextBox.Text
                    Dim NewUnitCost As Decimal = CostNumericUpDown.Text
                    Dim NewDateManufacture As Date = DateManufacturedDateTimePicker.Value
                    Dim NewServiceDate As Date = InserviceDateDateTimePicker.Value
                    Dim NewExporationDate As Date = ExpirationDateDateTimePicker.Value
                    Dim NewNotes As String = NotesTextBox.Text

                    '----------------------------------------------
                    'Get Global Equipment ID
                    '-----------------------------------------
                    GlobalEquipmentID = EquipmentIDTextBox.Text
                    '------------------------------------------------


                    InventoryTableAdapter.UpdateInventoryAndQty("", NewLocation, True, NewQtyParent, NewEquipInvNum, GlobalEquipmentID, GlobalCustomerID)

                    ' Compared with the location insert, the member ID takes the second slot, the
                    ' location, column and shelf slots get empty strings, and the first flag is
                    ' True.
                    InventoryTableAdapter.InsertNewInventory(GlobalCustomerID, GlobalMemberId, "", NewColumnChar, NewItem, NewShelfLevel, NewManufacturer, NewModel, NewSerialNumber, NewServiceDate, CInt(MoveQty), NewSize, NewUnitCost, NewDateManufacture, NewExporationDate, True, False, NewNotes)

                    CompletedMember = True

                End If
                '--------------------------------------------------------------


                If CompletedMember = True Then

                    ' The refill shows the parent's reduced quantity at the viewed location.
                    InventoryTableAdapter.FillBySelectedLocation(Me.DataDemonDataSet.Inventory, GlobalCustomerID, GlobalEqipmentLocationID)

                    Me.Cursor = Cursors.Default

                    MoveInventoryPanel.Visible = False

                    TblInventoryDataGridView.Enabled = True

                    Exit Sub

                End If


            End If


            ' This is reached when no earlier path ended the handler, for example when neither
            ' radio button is checked. The panel is left open.
            TblInventoryDataGridView.Enabled = True


        Catch ex As Exception

            ' The inner Try guards the UI reset itself, so a second failure here is not raised
            ' from the handler.
            Try

                Me.Cursor = Cursors.Default

                MoveInventoryPanel.Visible = False

                TblInventoryDataGridView.Enabled = True

                MessageBox.Show(ex.Message, "Move Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Catch
                'Just in case the data grid selection list wa disposed

            End Try

            Exit Sub


        End Try

    End Sub

    ''' <summary>
    ''' Finds MemberID for the ID number shown in NewMemberComboBox. Errors are shown but not
    ''' rethrown; GlobalMemberId is left empty when no row matches or an error occurs.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()

        ' Called by MoveButton_Click before any member move. Its result is read from
        ' GlobalMemberId, not returned.
        Try

            ' Clearing first means an ID from an earlier lookup cannot survive a failed or empty
            ' query.
            GlobalMemberId = Nothing


            '======================================================================
            'Connect To Database
            '----------------------------------------

            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)

            MysqlConn.Open()

            '-------------------------------------------------------------------
            'SQL
            '-----------------------------------------------

            Dim SqlQuery As String = ("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDnumber")
            Dim mscmd As MySqlCommand = New MySqlCommand(SqlQuery, MysqlConn)
            mscmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' The combo text is passed as a parameter, not joined into the SQL string.
            mscmd.Parameters.AddWithValue("@IDnumber", NewMemberComboBox.Text)
            ' CloseConnection closes the connection when the reader closes. The explicit Close and
            ' Dispose calls and the Using block then close the same connection again.
            Dim READER As MySqlDataReader = mscmd.ExecuteReader(CommandBehavior.CloseConnection)

            If READER.HasRows Then


                Do While READER.Read

                    ' If several members share the ID number, the last one read wins. If none
                    ' match, GlobalMemberId stays empty.
                    GlobalMemberId = READER("MemberID").ToString

                Loop


            End If

            READER.Close()
            MysqlConn.Close()

            mscmd.Dispose()
            MysqlConn.Dispose()
            End Using

        Catch ex As Exception

            ' The message box is the only report of a failure. The caller then sees an empty
            ' GlobalMemberId and shows its own prompt.
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Stop)


        End Try

    End Sub

    ''' <summary>
    ''' Finds the ID of the location named in NewLocationComboBox. Errors are shown but not
    ''' rethrown; GlobalEqipmentLocationID2 is left empty when no row matches or an error occurs.
    ''' </summary>
    Private Sub LookUpGlobalEquipmentLocationIdNumber()

        ' Called by MoveButton_Click before any location move. Its result is read from
        ' GlobalEqipmentLocationID2.
        Try

            ' The previous destination is cleared, so a failed query cannot leave it in place.
            GlobalEqipmentLocationID2 = Nothing


            '======================================================================
            'Connect To Database
            '----------------------------------------

            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)

            MysqlConn.Open()

            '-------------------------------------------------------------------
            'SQL
            '-----------------------------------------------

            Dim SqlQuery As String = ("SELECT EquipmentLocationsID FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID AND EquipmentLocation = @EquipmentLocation")
            Dim mscmd As MySqlCommand = New MySqlCommand(SqlQuery, MysqlConn)
            mscmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' The match is on the location name exactly as it appears in the combo box text.
            mscmd.Parameters.AddWithValue("@EquipmentLocation", NewLocationComboBox.Text)
            Dim READER As MySqlDataReader = mscmd.ExecuteReader(CommandBehavior.CloseConnection)

            If READER.HasRows Then


                Do While READER.Read

                    ' If several rows match, the last one read wins. If none match, the value
                    ' stays empty.
                    GlobalEqipmentLocationID2 = READER("EquipmentLocationsID").ToString

                Loop


            End If

            READER.Close()
            MysqlConn.Close()

            mscmd.Dispose()
            MysqlConn.Dispose()
            End Using

        Catch ex As Exception

            ' After a failure the caller sees an empty ID2 and asks for a location again.
            MessageBox.Show(ex.Message, "Error Looking up equipment location ID number", MessageBoxButtons.OK, MessageBoxIcon.Stop)


        End Try

    End Sub


    ''' <summary>
    ''' Closes the panel without changing any data. The Catch repeats the same two steps in case one
    ''' of them threw.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        Try

            TblInventoryDataGridView.Enabled = True


            MoveInventoryPanel.Visible = False

        Catch ex As Exception

            TblInventoryDataGridView.Enabled = True

            MoveInventoryPanel.Visible = False

            MessageBox.Show(ex.Message, "Cancel Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Exit Sub


        End Try

    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, but only the checked case acts. Unchecking
    ''' LocationRadioButton raises its handler, which then does nothing because that button is
    ''' unchecked. This handler does not load the member list, and any error is silently ignored.
    ''' </summary>
    Private Sub MembersRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MembersRadioButton.CheckedChanged

        Try

            If MembersRadioButton.Checked = True Then

                LocationRadioButton.Checked = False
                NewLocationComboBox.Visible = False
                NewCompartmentComboBox.Visible = False
                lblCompartment.Visible = False
                NewMemberComboBox.Visible = True
                ' This placeholder matches the text that MoveButton_Click tests before looking up
                ' a member.
                NewMemberComboBox.Text = "Select a member"
                NewCompartmentComboBox.Text = ""

            End If

        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Mirrors MembersRadioButton_CheckedChanged for location mode, resetting the location
    ''' placeholder and clearing the compartment.
    ''' </summary>
    Private Sub LocationRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationRadioButton.CheckedChanged
        Try

            If LocationRadioButton.Checked = True Then

                MembersRadioButton.Checked = False
                NewLocationComboBox.Visible = True
                NewCompartmentComboBox.Visible = True
                lblCompartment.Visible = True
                NewMemberComboBox.Visible = False
                ' This placeholder matches the check at the start of the location branch in
                ' MoveButton_Click.
                NewLocationComboBox.Text = "Select a new location"
                NewCompartmentComboBox.Text = ""

            End If

        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Fills the destination list with this customer's locations in name order. Any error is
    ''' shown, and the list may be left empty or partly filled.
    ''' </summary>
    Private Sub DatabaseConnection_LoadLocations()

        ' Clearing first means reopening the panel does not duplicate entries.
        Try

            '---------------------------------------------------------
            'Clear form
            '-------------------------------------
            NewLocationComboBox.Items.Clear()
            '-----------------------------------------

            '------------------------------------------------------------------------------
            'Creates a connection to the MySql database using a connection string
            ' --------------------------------------------------------------------------
            Using MysqlConn2 As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn2.Open()


            '------------------------------------------------------------
            'Set SQL
            '-------------------------------------------------------

            Dim SqlQuery2 As String = ("SELECT * FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID ORDER BY EquipmentLocation")
            Dim mscmd2 As MySqlCommand = New MySqlCommand(SqlQuery2, MysqlConn2)
            mscmd2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' ORDER BY sets the list order, so locations appear sorted by name, and only this
            ' customer's rows are read.
            Dim READER2 As MySqlDataReader = mscmd2.ExecuteReader(CommandBehavior.CloseConnection)


            If READER2.HasRows Then


                Do While READER2.Read

                    NewLocationComboBox.Items.Add(READER2("EquipmentLocation").ToString)

                Loop

            End If

            '==============================================================
            'Close current conns at end of method
            '--------------------------------------------------------------

            READER2.Close()
            MysqlConn2.Close()

            mscmd2.Dispose()
            MysqlConn2.Dispose()
            End Using

            ' The placeholder is restored after the fill so that MoveButton_Click can tell when no
            ' location has been chosen.
            NewLocationComboBox.Text = "Select a new location"


        Catch ex As Exception

            ' The list may be empty or partly filled when this message appears.
            MessageBox.Show(ex.Message, "Error Loading Locations", MessageBoxButtons.OK, MessageBoxIcon.Stop)

        End Try


    End Sub

    ''' <summary>
    ''' Builds a two-column DataTable of member ID numbers and formatted names for this customer,
    ''' limited to the four listed status values and sorted by last and then first name. The table
    ''' is bound to NewMemberComboBox, and any error is silently ignored, which can leave the combo
    ''' empty.
    ''' </summary>
    Public Sub DatabaseConnection_LoadMembers()

        Try

            '---------------------------------------------------------
            'Clear form
            '-------------------------------------
            NewMemberComboBox.Items.Clear()
            '-----------------------------------------

            ' Create a DataTable to hold the combined data
            Dim combinedData As New DataTable()
            ' The ID column holds the IDNumber value, which LookUpGlobalMemberIdNumber later
            ' matches against IDnumber.
            combinedData.Columns.Add("ID", GetType(String))
            combinedData.Columns.Add("MemberName", GetType(String)) ' Combined column

            ' Declare variables to store data from the database
            Dim memberID As String = Nothing
            ' These variables are reused for every row read.
            Dim memberName As String = Nothing
            Dim LastName As String = Nothing
            Dim FirstName As String = Nothing
            Dim MI As String = Nothing
            Dim Sufix As String = Nothing

            'Creates a connection to the MySql database using a connection string
            Using MysqlConn2 As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn2.Open()

            'Set SQL
            Dim SqlQuery2 As String = ("SELECT IDNumber, LastName, FirstName, " _
                                       & "MI, Suffix " _
                                       & "FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND  " _
                                       & "(Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL') " _
                                       & "ORDER BY LastName, FirstName")
            'Execute the query
            Dim mscmd2 As MySqlCommand = New MySqlCommand(SqlQuery2, MysqlConn2)
            mscmd2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim READER2 As MySqlDataReader = mscmd2.ExecuteReader(CommandBehavior.CloseConnection)

            ' Read the data
            If READER2.HasRows Then
                Do While READER2.Read

                    memberID = READER2("IDNumber").ToString
                    LastName = READER2("LastName").ToString
                    FirstName = READER2("FirstName").ToString
                    MI = READER2("MI").ToString
                    ' The combined name is the last name, a comma and space, the first name, then
                    ' three spaces before the middle initial and three before the suffix. An empty
                    ' initial or suffix still leaves its spaces in place.
                    Sufix = READER2("Suffix").ToString

                    ' Combine member name
                    memberName = LastName & ", " & FirstName & "   " & MI & "   " & Sufix

                    ' Add data to the DataTable
                    combinedData.Rows.Add(memberID, memberName)

                Loop
            End If


            'Close current conns at end of method
            READER2.Close()
            MysqlConn2.Close()
            mscmd2.Dispose()
            MysqlConn2.Dispose()
            End Using

            ' Set DataSource to the DataTable
            NewMemberComboBox.DataSource = combinedData
            ' Set DisplayMember to show the member ID number
            NewMemberComboBox.DisplayMember = "ID"
            ' Set ValueMember to keep the combined member name
            NewMemberComboBox.ValueMember = "MemberName"

            ' Because the shown text is the ID column, Text holds an ID number once a member is
            ' picked. The placeholder set last here matches the check in MoveButton_Click.
            NewMemberComboBox.Text = "Select a member"

        Catch

        End Try

    End Sub


End Class
