''' <summary>
''' Edits one inventory record, or adds new ones, for whichever list form opened it: a member list,
''' the stock room, a member's inventory or an equipment location's inventory. On load it finds the
''' opener by checking which of those forms has a window handle. It then disables that form, copies
''' its add-or-edit flag and owner ID, and either loads the single selected record or starts a blank
''' bound row filled with defaults. Add inserts the entered item and clears the fields for the next
''' one; Save inserts or updates and then closes; closing refills the opener's grid, re-enables it
''' and reselects the row it had. Before any insert or update, a barcode the user has changed is
''' looked up for the customer, and an existing one stops the save. The suggestion lists for item,
''' manufacturer, model, size and compartment are read from tables kept per customer.
''' </summary>
Public Class frmEditInventory
    ''' <summary>
    ''' The connection string and the customer and stock room IDs are copied from frmLogin when this
    ''' form instance is created, so they hold its values from that moment. Every query, insert and
    ''' update here is scoped to GlobalCustomerID, and each call site passes it through CInt, so it
    ''' must be numeric text.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalStockRoomID As String = frmLogin.GlobalStockRoomID
    ''' <summary>
    ''' Owner member ID, filled in Load from frmMembers or frmMemberInventory. It stays empty when
    ''' the stock room or an equipment location opened the form, so inserts for those items pass an
    ''' empty member ID.
    ''' </summary>
    Friend GlobalMemberId As String = ""
    ''' <summary>
    ''' Owner location ID, set in Load from GlobalStockRoomID or from the equipment form's location
    ''' text box. It stays empty when a member form opened this form; Add and Save test it only for
    ''' the equipment location opener.
    ''' </summary>
    Friend GlobalEqipmentLocationID As String = ""
    ''' <summary>
    ''' Read by the closing handler, which moves the opener's current cell back to this row only
    ''' while the index is still below the refreshed grid's row count. It stays 0 when adding.
    ''' </summary>
    Friend CurrentItemIndex As Integer = 0 'Holds row index to set focus after reloading datagrid.
    ''' <summary>
    ''' Copied from the opener in Load. Save uses it to choose between InsertNewInventory and
    ''' UpdateInventory.
    ''' </summary>
    Friend AddNewInventory As Boolean = False
    ''' <summary>
    ''' Set by any change to the barcode box, including changes made by bindings or by code. Load
    ''' and the Add button reset it after they fill or clear the fields, so only a barcode the user
    ''' enters triggers the duplicate lookup.
    ''' </summary>
    Friend BarcodeChanged As Boolean = False

    Private Sub frmEditInventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The member list branch runs only when the stock room form has no handle, so the
            ' stock room takes precedence over frmMembers. Whether a form's window handle exists
            ' is the only test used to tell which opener is active.
            If frmStockRoom.IsHandleCreated = False Then
                If frmMembers.IsHandleCreated = True Then
                    ' Disabling the opener keeps the user from changing its selection while this
                    ' form works on that row. Every path through the closing handler that reaches
                    ' an opener sets Enabled back to True.
                    frmMembers.Enabled = False
                    ' The compartment box, its label and its list editor are hidden for
                    ' member-owned items. The stock room and equipment location branches show
                    ' them.
                    lblCompartment.Visible = False
                    CompartmentComboBox.Visible = False
                    PicEditCompartmentList.Visible = False
                    AddNewInventory = frmMembers.AddNewInventory
                    GlobalMemberId = frmMembers.GlobalMemberID
                    If frmMembers.AddNewInventory = False Then
                        ' The opener's selected row is remembered here so the closing handler can
                        ' select it again after the grid is refilled.
                        CurrentItemIndex = frmMembers.TblInventoryDataGridView.CurrentRow.Index
                        ' Loads only the selected record, keyed by customer, member and the
                        ' opener's equipment ID text. A non-numeric ID makes CInt throw, and the
                        ' Catch below reports it with the form left open.
                        Me.InventoryTableAdapter.FillByMemberEquipmentID(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberId, CInt(frmMembers.EquipmentIDTextBox.Text))
                        PicAddInventory.Visible = False
                        lblAddInventory.Visible = False
                    Else
                        ' For a new item the filter is removed and AddNew creates a blank row for
                        ' the bound controls to show. The assignments below then give that row its
                        ' starting values.
                        Me.InventoryBindingSource.RemoveFilter()
                        Me.InventoryBindingSource.AddNew()
                        PicAddInventory.Visible = True
                        lblAddInventory.Visible = True
                        Me.MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                        Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
                        Me.EquipmentLocationIDTextBox.Text = ""
                        Me.CompartmentComboBox.Text = ""
                        Me.Inventory_ItemComboBox.Text = ""
                        Me.Inventory_NumberTextBox.Text = ""
                        Me.ManufactureComboBox.Text = ""
                        Me.ModelComboBox.Text = ""
                        Me.SerialNumberTextBox.Text = ""
                        Me.SizeComboBox.Text = ""
                        Me.CostNumericUpDown.Value = 0
                        Me.QuantityNumericUpDown.Value = 1
                        ' Each checkbox is set first to the opposite value and then to the wanted
                        ' one. Setting a property to the value it already holds raises no change
                        ' event, so this order makes sure one fires. For member items
                        ' PersonalInventory ends True and DisableAlarm ends False.
                        Me.DisableAlarmCheckBox.Checked = True
                        Me.DisableAlarmCheckBox.Checked = False
                        Me.PersonalInventoryCheckBox.Checked = False
                        Me.PersonalInventoryCheckBox.Checked = True
                        ' The dates use the same trick: yesterday first, then today. Each picker
                        ' ends on today's date with a change raised, even if it already showed
                        ' today.
                        Me.DateManufactured.Value = Today.Date.AddDays(-1)
                        Me.DateManufactured.Value = Today.Date
                        Me.InserviceDate.Value = Today.Date.AddDays(-1)
                        Me.InserviceDate.Value = Today.Date
                        Me.ExpirationDate.Value = Today.Date.AddDays(-1)
                        Me.ExpirationDate.Value = Today.Date
                        Me.NotesTextBox.Text = ""
                    End If
                End If
            End If
            ' This test is made independently of the block above. Because the stock room form's
            ' handle blocks the member branch, only one of the two branches runs.
            If frmStockRoom.IsHandleCreated = True Then
                frmStockRoom.Enabled = False
                lblCompartment.Visible = True
                CompartmentComboBox.Visible = True
                PicEditCompartmentList.Visible = True
                ' Stock room items use the stock room ID taken from frmLogin as their location.
                AddNewInventory = frmStockRoom.AddNewInventory
                GlobalEqipmentLocationID = GlobalStockRoomID
                If frmStockRoom.AddNewInventory = False Then
                    CurrentItemIndex = frmStockRoom.TblInventoryDataGridView.CurrentRow.Index
                    ' The record is loaded by stock room ID and the opener's equipment ID. A
                    ' non-numeric ID makes CInt throw, which the Catch reports.
                    Me.InventoryTableAdapter.FillByStockRmEquipmentID(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalStockRoomID, CInt(frmStockRoom.EquipmentIDTextBox.Text))
                    PicAddInventory.Visible = False
                    lblAddInventory.Visible = False
                Else
                    ' A new stock room item gets the stock room as its location and an empty
                    ' member ID.
                    Me.InventoryBindingSource.AddNew()
                    PicAddInventory.Visible = True
                    lblAddInventory.Visible = True
                    Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
                    Me.EquipmentLocationIDTextBox.Text = GlobalStockRoomID
                    Me.MemberInformation_MemberIDTextBox.Text = ""
                    Me.CompartmentComboBox.Text = ""
                    Me.Inventory_ItemComboBox.Text = ""
                    Me.Inventory_NumberTextBox.Text = ""
                    Me.ManufactureComboBox.Text = ""
                    Me.ModelComboBox.Text = ""
                    Me.SerialNumberTextBox.Text = ""
                    Me.SizeComboBox.Text = ""
                    Me.CostNumericUpDown.Value = 0
                    Me.QuantityNumericUpDown.Value = 1
                    Me.DisableAlarmCheckBox.Checked = True
                    Me.DisableAlarmCheckBox.Checked = False
                    ' Here PersonalInventory ends False, the opposite of the member branches.
                    Me.PersonalInventoryCheckBox.Checked = True
                    Me.PersonalInventoryCheckBox.Checked = False
                    Me.DateManufactured.Value = Today.Date.AddDays(-1)
                    Me.DateManufactured.Value = Today.Date
                    Me.InserviceDate.Value = Today.Date.AddDays(-1)
                    Me.InserviceDate.Value = Today.Date
                    Me.ExpirationDate.Value = Today.Date.AddDays(-1)
                    Me.ExpirationDate.Value = Today.Date
                    Me.NotesTextBox.Text = ""
                End If
            End If
            ' The equipment location branch runs only when frmMemberInventory has no handle, so
            ' the member inventory form takes precedence. This pair of checks is independent of
            ' the stock room and member pair above.
            If frmMemberInventory.IsHandleCreated = False Then
                If frmEquipmentInventory.IsHandleCreated = True Then
                    frmEquipmentInventory.Enabled = False
                    lblCompartment.Visible = True
                    CompartmentComboBox.Visible = True
                    PicEditCompartmentList.Visible = True
                    AddNewInventory = frmEquipmentInventory.AddNewInventory
                    ' The location comes from the equipment form's text box as text. Add and Save
                    ' later require it to be numeric and at least 1 before they insert.
                    GlobalEqipmentLocationID = frmEquipmentInventory.EquipmentLocationsIDTextBox.Text
                    If frmEquipmentInventory.AddNewInventory = False Then
                        CurrentItemIndex = frmEquipmentInventory.TblInventoryDataGridView.CurrentRow.Index
                        ' The record is loaded by customer, location text and the opener's
                        ' equipment ID.
                        Me.InventoryTableAdapter.FillByLocationEquipmentID(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalEqipmentLocationID, CInt(frmEquipmentInventory.EquipmentIDTextBox.Text))
                        PicAddInventory.Visible = False
                        lblAddInventory.Visible = False
                    Else
                        Me.InventoryBindingSource.RemoveFilter()
                        Me.InventoryBindingSource.AddNew()
                        PicAddInventory.Visible = True
                        lblAddInventory.Visible = True
                        ' A new location item keeps that location and has no member.
                        Me.EquipmentLocationIDTextBox.Text = GlobalEqipmentLocationID
                        Me.MemberInformation_MemberIDTextBox.Text = ""
                        Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
                        Me.CompartmentComboBox.Text = ""
                        Me.Inventory_ItemComboBox.Text = ""
                        Me.Inventory_NumberTextBox.Text = ""
                        Me.ManufactureComboBox.Text = ""
                        Me.ModelComboBox.Text = ""
                        Me.SerialNumberTextBox.Text = ""
                        Me.SizeComboBox.Text = ""
                        Me.CostNumericUpDown.Value = 0
                        Me.QuantityNumericUpDown.Value = 1
                        Me.DisableAlarmCheckBox.Checked = True
                        Me.DisableAlarmCheckBox.Checked = False
                        Me.PersonalInventoryCheckBox.Checked = True
                        Me.PersonalInventoryCheckBox.Checked = False
                        Me.DateManufactured.Value = Today.Date.AddDays(-1)
                        Me.DateManufactured.Value = Today.Date
                        Me.InserviceDate.Value = Today.Date.AddDays(-1)
                        Me.InserviceDate.Value = Today.Date
                        Me.ExpirationDate.Value = Today.Date.AddDays(-1)
                        Me.ExpirationDate.Value = Today.Date
                        Me.NotesTextBox.Text = ""
                    End If
                End If
            End If
            ' The member inventory branch mirrors the frmMembers branch: it hides the compartment
            ' controls and takes the member ID from the opener.
            If frmMemberInventory.IsHandleCreated = True Then
                frmMemberInventory.Enabled = False
                lblCompartment.Visible = False
                CompartmentComboBox.Visible = False
                PicEditCompartmentList.Visible = False
                AddNewInventory = frmMemberInventory.AddNewInventory
                GlobalMemberId = frmMemberInventory.GlobalMemberId
                If frmMemberInventory.AddNewInventory = False Then
                    CurrentItemIndex = frmMemberInventory.TblInventoryDataGridView.CurrentRow.Index
                    ' The record is loaded by customer, member and the opener's equipment ID.
                    Me.InventoryTableAdapter.FillByMemberEquipmentID(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberId, CInt(frmMemberInventory.EquipmentIDTextBox.Text))
                    PicAddInventory.Visible = False
                    lblAddInventory.Visible = False
                Else
                    Me.InventoryBindingSource.RemoveFilter()
                    Me.InventoryBindingSource.AddNew()
                    PicAddInventory.Visible = True
                    lblAddInventory.Visible = True
                    Me.MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                    Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
                    Me.EquipmentLocationIDTextBox.Text = ""
                    Me.CompartmentComboBox.Text = ""
                    Me.Inventory_ItemComboBox.Text = ""
                    Me.Inventory_NumberTextBox.Text = ""
                    Me.ManufactureComboBox.Text = ""
                    Me.ModelComboBox.Text = ""
                    Me.SerialNumberTextBox.Text = ""
                    Me.SizeComboBox.Text = ""
                    Me.CostNumericUpDown.Value = 0
                    Me.QuantityNumericUpDown.Value = 1
                    Me.DisableAlarmCheckBox.Checked = True
                    Me.DisableAlarmCheckBox.Checked = False
                    Me.PersonalInventoryCheckBox.Checked = False
                    Me.PersonalInventoryCheckBox.Checked = True
                    Me.DateManufactured.Value = Today.Date.AddDays(-1)
                    Me.DateManufactured.Value = Today.Date
                    Me.InserviceDate.Value = Today.Date.AddDays(-1)
                    Me.InserviceDate.Value = Today.Date
                    Me.ExpirationDate.Value = Today.Date.AddDays(-1)
                    Me.ExpirationDate.Value = Today.Date
                    Me.NotesTextBox.Text = ""
                End If
            End If

            ' The suggestion lists are loaded after the record or new row is set up. Each loader
            ' catches and reports its own errors, so a failure in one does not stop the others
            ' from loading.
            LoadFormData_InventoryList()
            LoadFormData_ManufactureList()
            LoadFormData_ModelList()
            LoadFormData_SizeList()
            LoadFormData_CompartmentList()
            ' Loading a record or clearing the barcode box raises TextChanged and sets
            ' BarcodeChanged. Clearing the flag here means an unedited barcode skips the duplicate
            ' lookup on Save, so a record is never reported as its own duplicate.
            BarcodeChanged = False

        Catch ex As Exception
            ' The cursor is restored and the error shown. The form stays open in whatever state
            ' the steps before the failure left it.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading inventory form", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the entered item and keeps the form open for the next one. When the item box has text,
    ''' it checks the location, checks the barcode and inserts. Whenever it does not exit early,
    ''' including when the item box is empty, it then refills the opener's grid and resets every
    ''' field to new-item defaults.
    ''' </summary>
    Private Sub PicAddInventory_Click(sender As Object, e As EventArgs) Handles PicAddInventory.Click
        Try
            ' An empty item name skips the checks and the insert but still falls through to the
            ' refresh and reset below.
            If Inventory_ItemComboBox.Text <> "" Then
                If frmEquipmentInventory.IsHandleCreated = True Then
                    ' For an equipment location opener the ID must be numeric and at least 1. The
                    ' IsNumeric test comes first so CDbl is never given text it cannot convert.
                    ' For example, "abc" exits here, while "0" passes here and exits at the next
                    ' test.
                    If Not IsNumeric(GlobalEqipmentLocationID) Then Exit Sub
                End If
                If frmEquipmentInventory.IsHandleCreated = True Then
                    If CDbl(GlobalEqipmentLocationID) < 1 Then Exit Sub
                End If
                '=== Check for duplicates in the database
                ' When the duplicate check finds the barcode it empties the barcode box, and the
                ' add stops here so the user can correct it.
                If CheckForDuplicateBarcodeNumbers() Then Exit Sub
                ' The insert takes every value from the controls, not from the row added by
                ' AddNew.
                InventoryTableAdapter.InsertNewInventory(CInt(GlobalCustomerID),
                                                              GlobalMemberId,
                                                              GlobalEqipmentLocationID,
                                                              Inventory_NumberTextBox.Text,
                                                              Inventory_ItemComboBox.Text,
                                                              CompartmentComboBox.Text,
                                                              ManufactureComboBox.Text,
                                                              ModelComboBox.Text,
                                                              SerialNumberTextBox.Text,
                                                              InserviceDate.Value,
                                                              CInt(QuantityNumericUpDown.Value),
                                                              SizeComboBox.Text,
                                                              CostNumericUpDown.Value,
                                                              DateManufactured.Value,
                                                              ExpirationDate.Value,
                                                              PersonalInventoryCheckBox.Checked,
                                                              DisableAlarmCheckBox.Checked,
                                                              NotesTextBox.Text)
            End If
            ' After the insert the opener's grid is refilled so the new row appears in it. As in
            ' Load, the member list branch runs only when the stock room form is not open.
            If frmStockRoom.IsHandleCreated = False Then
                If frmMembers.IsHandleCreated = True Then
                    frmMembers.InventoryTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberId)
                    MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                    Customers_CustomerIDTextBox.Text = GlobalCustomerID
                    EquipmentLocationIDTextBox.Text = ""
                    CompartmentComboBox.Text = ""
                    Inventory_ItemComboBox.Text = ""
                    Inventory_NumberTextBox.Text = ""
                    ManufactureComboBox.Text = ""
                    ModelComboBox.Text = ""
                    SerialNumberTextBox.Text = ""
                    ' After an add, the size box gets a single space, where Load gives it empty
                    ' text.
                    SizeComboBox.Text = " "
                    CostNumericUpDown.Value = 0
                    QuantityNumericUpDown.Value = 1
                    DisableAlarmCheckBox.Checked = True
                    DisableAlarmCheckBox.Checked = False
                    PersonalInventoryCheckBox.Checked = False
                    PersonalInventoryCheckBox.Checked = True
                    DateManufactured.Value = Today.Date.AddDays(-1)
                    DateManufactured.Value = Today.Date
                    InserviceDate.Value = Today.Date.AddDays(-1)
                    InserviceDate.Value = Today.Date
                    ExpirationDate.Value = Today.Date.AddDays(-1)
                    ExpirationDate.Value = Today.Date
                    NotesTextBox.Text = ""
                End If
            End If
            If frmStockRoom.IsHandleCreated = True Then
                ' Refills the stock room grid for the customer and stock room, then resets the
                ' fields for another stock room item.
                frmStockRoom.InventoryTableAdapter.FillByStockRoom(frmStockRoom.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalStockRoomID)
                EquipmentLocationIDTextBox.Text = GlobalStockRoomID
                MemberInformation_MemberIDTextBox.Text = ""
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                CompartmentComboBox.Text = ""
                Inventory_ItemComboBox.Text = ""
                Inventory_NumberTextBox.Text = ""
                ManufactureComboBox.Text = ""
                ModelComboBox.Text = ""
                SerialNumberTextBox.Text = ""
                SizeComboBox.Text = " "
                CostNumericUpDown.Value = 0
                QuantityNumericUpDown.Value = 1
                DisableAlarmCheckBox.Checked = True
                DisableAlarmCheckBox.Checked = False
                PersonalInventoryCheckBox.Checked = True
                PersonalInventoryCheckBox.Checked = False
                DateManufactured.Value = Today.Date.AddDays(-1)
                DateManufactured.Value = Today.Date
                InserviceDate.Value = Today.Date.AddDays(-1)
                InserviceDate.Value = Today.Date
                ExpirationDate.Value = Today.Date.AddDays(-1)
                ExpirationDate.Value = Today.Date
                NotesTextBox.Text = ""
            End If
            If frmMemberInventory.IsHandleCreated = False Then
                If frmEquipmentInventory.IsHandleCreated = True Then
                    ' Refills the location grid for the current location, then resets the fields
                    ' with that location kept.
                    frmEquipmentInventory.InventoryTableAdapter.FillBySelectedLocation(frmEquipmentInventory.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalEqipmentLocationID)
                    MemberInformation_MemberIDTextBox.Text = ""
                    Customers_CustomerIDTextBox.Text = GlobalCustomerID
                    EquipmentLocationIDTextBox.Text = GlobalEqipmentLocationID
                    CompartmentComboBox.Text = ""
                    Inventory_ItemComboBox.Text = ""
                    Inventory_NumberTextBox.Text = ""
                    ManufactureComboBox.Text = ""
                    ModelComboBox.Text = ""
                    SerialNumberTextBox.Text = ""
                    SizeComboBox.Text = " "
                    CostNumericUpDown.Value = 0
                    QuantityNumericUpDown.Value = 1
                    DisableAlarmCheckBox.Checked = True
                    DisableAlarmCheckBox.Checked = False
                    PersonalInventoryCheckBox.Checked = True
                    PersonalInventoryCheckBox.Checked = False
                    DateManufactured.Value = Today.Date.AddDays(-1)
                    DateManufactured.Value = Today.Date
                    InserviceDate.Value = Today.Date.AddDays(-1)
                    InserviceDate.Value = Today.Date
                    ExpirationDate.Value = Today.Date.AddDays(-1)
                    ExpirationDate.Value = Today.Date
                    NotesTextBox.Text = ""
                End If
            End If
            If frmMemberInventory.IsHandleCreated = True Then
                ' Refills the member's grid. The member ID box is then taken from
                ' frmMemberInventory's own text box rather than from GlobalMemberId.
                frmMemberInventory.InventoryTableAdapter.FillBySelectedMember(frmMemberInventory.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberId)
                EquipmentLocationIDTextBox.Text = ""
                MemberInformation_MemberIDTextBox.Text = frmMemberInventory.GlobalMemberIDTextBox.Text
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                CompartmentComboBox.Text = ""
                Inventory_ItemComboBox.Text = ""
                Inventory_NumberTextBox.Text = ""
                ManufactureComboBox.Text = ""
                ModelComboBox.Text = ""
                SerialNumberTextBox.Text = ""
                SizeComboBox.Text = " "
                CostNumericUpDown.Value = 0
                QuantityNumericUpDown.Value = 1
                DisableAlarmCheckBox.Checked = True
                DisableAlarmCheckBox.Checked = False
                PersonalInventoryCheckBox.Checked = False
                PersonalInventoryCheckBox.Checked = True
                DateManufactured.Value = Today.Date.AddDays(-1)
                DateManufactured.Value = Today.Date
                InserviceDate.Value = Today.Date.AddDays(-1)
                InserviceDate.Value = Today.Date
                ExpirationDate.Value = Today.Date.AddDays(-1)
                ExpirationDate.Value = Today.Date
                NotesTextBox.Text = ""
            End If
            ' Clearing the barcode box above set the flag. Resetting it means the next item's
            ' lookup runs only once a barcode is typed.
            BarcodeChanged = False
            ' Focus returns to the compartment box, ready for the next item.
            CompartmentComboBox.Focus()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error adding more inventory items", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Checks the owner ID, then inserts or updates depending on AddNewInventory and closes the
    ''' form; the closing handler then refreshes the opener. With an empty item name nothing is
    ''' saved and the form stays open.
    ''' </summary>
    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSaveInventory.Click
        Try
            If Inventory_ItemComboBox.Text <> "" Then
                ' The location checks apply only when the equipment location form opened this one
                ' and no member inventory form is open, matching the precedence used in Load.
                If frmEquipmentInventory.IsHandleCreated = True Then
                    If frmMemberInventory.IsHandleCreated = False Then
                        If Not IsNumeric(GlobalEqipmentLocationID) Then Exit Sub
                    End If
                End If
                If frmEquipmentInventory.IsHandleCreated = True Then
                    If frmMemberInventory.IsHandleCreated = False Then
                        If CDbl(GlobalEqipmentLocationID) < 1 Then Exit Sub
                    End If
                End If
                ' For the member inventory opener the member ID must convert to a number of at
                ' least 1. A non-numeric ID makes CDbl throw, the Catch shows "Save Error", and
                ' nothing is saved.
                If frmMemberInventory.IsHandleCreated = True Then
                    If CDbl(GlobalMemberId) < 1 Then Exit Sub
                End If
                ' The new-item path runs the same duplicate check and insert as the Add button,
                ' then closes instead of resetting the fields.
                If AddNewInventory = True Then
                    '=== Check for duplicates in the database
                    ' As in the add path, a duplicate found here empties the barcode box and the
                    ' save stops with the form left open.
                    If CheckForDuplicateBarcodeNumbers() Then Exit Sub
                    Me.InventoryTableAdapter.InsertNewInventory(CInt(GlobalCustomerID),
                                                            GlobalMemberId,
                                                            GlobalEqipmentLocationID,
                                                            Me.Inventory_NumberTextBox.Text,
                                                            Me.Inventory_ItemComboBox.Text,
                                                            Me.CompartmentComboBox.Text,
                                                            Me.ManufactureComboBox.Text,
                                                            Me.ModelComboBox.Text,
                                                            Me.SerialNumberTextBox.Text,
                                                            Me.InserviceDate.Value,
                                                            CInt(Me.QuantityNumericUpDown.Value),
                                                            Me.SizeComboBox.Text,
                                                            Me.CostNumericUpDown.Value,
                                                            Me.DateManufactured.Value,
                                                            Me.ExpirationDate.Value,
                                                            Me.PersonalInventoryCheckBox.Checked,
                                                            Me.DisableAlarmCheckBox.Checked,
                                                            Me.NotesTextBox.Text)
                    ' Close runs the FormClosing handler before it returns. The next If is then
                    ' skipped because AddNewInventory is still True.
                    Me.Close()
                End If
                ' The edit path applies only to a record loaded in Load.
                If AddNewInventory = False Then
                    '=== Check for duplicates in the database
                    If CheckForDuplicateBarcodeNumbers() Then Exit Sub
                    ' The update takes its location from the bound location text box rather than
                    ' from GlobalEqipmentLocationID. After the field values it passes the loaded
                    ' record's equipment ID and the customer ID again. A blank equipment ID makes
                    ' CInt throw, and the Catch below reports it.
                    Me.InventoryTableAdapter.UpdateInventory(CInt(GlobalCustomerID),
                                                             GlobalMemberId,
                                                             EquipmentLocationIDTextBox.Text,
                                                             Me.Inventory_NumberTextBox.Text,
                                                             Me.Inventory_ItemComboBox.Text,
                                                             Me.CompartmentComboBox.Text,
                                                             Me.ManufactureComboBox.Text,
                                                             Me.ModelComboBox.Text,
                                                             Me.SerialNumberTextBox.Text,
                                                             Me.InserviceDate.Value,
                                                             CInt(Me.QuantityNumericUpDown.Value),
                                                             Me.SizeComboBox.Text,
                                                             Me.CostNumericUpDown.Value,
                                                             Me.DateManufactured.Value,
                                                             Me.ExpirationDate.Value,
                                                             Me.PersonalInventoryCheckBox.Checked,
                                                             Me.DisableAlarmCheckBox.Checked,
                                                             Me.NotesTextBox.Text,
                                                             CInt(Me.EquipmentIDTextBox.Text),
                                                             CInt(GlobalCustomerID))
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every close, from Save's Close or from the window's close box. For each opener that
    ''' has a handle, it refills that opener's grid, enables and shows it, and restores its
    ''' selection; then it disposes this form.
    ''' </summary>
    Private Sub frmEditInventory_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            If frmMembers.IsHandleCreated = True Then
                ' CancelEdit drops any pending edit on the bound row, such as the blank row from
                ' AddNew. Saved data reached the database through the table adapter's insert and
                ' update calls, not through this binding.
                InventoryBindingSource.CancelEdit()
                frmMembers.InventoryTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), frmMembers.GlobalMemberID)
                frmMembers.Enabled = True
                frmMembers.Show()
                ' For frmMembers the selection is restored only when editing. Column 1 of the
                ' remembered row becomes the current cell.
                If frmMembers.AddNewInventory = False Then
                    ' The index must be below the refreshed row count. For example, index 4 with a
                    ' grid of 4 rows gives 4 < 4, which is false, so the current cell is left as
                    ' the refill set it.
                    If Me.CurrentItemIndex < frmMembers.TblInventoryDataGridView.Rows.Count Then
                        frmMembers.TblInventoryDataGridView.CurrentCell = frmMembers.TblInventoryDataGridView.Item(1, CurrentItemIndex)
                    End If
                End If
            End If
            If frmStockRoom.IsHandleCreated = True Then
                frmStockRoom.InventoryTableAdapter.FillByStockRoom(frmStockRoom.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalStockRoomID)
                frmStockRoom.Show()
                frmStockRoom.Enabled = True
                ' The other openers restore the selection whether adding or editing. When adding,
                ' the index is 0, so the first row becomes current if the grid has any rows.
                If Me.CurrentItemIndex < frmStockRoom.TblInventoryDataGridView.Rows.Count Then
                    frmStockRoom.TblInventoryDataGridView.CurrentCell = frmStockRoom.TblInventoryDataGridView.Item(1, CurrentItemIndex) 'Reset current cell to last item viewed.
                End If
            End If
            If frmMemberInventory.IsHandleCreated = True Then
                frmMemberInventory.InventoryTableAdapter.FillBySelectedMember(frmMemberInventory.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberId)
                frmMemberInventory.Show()
                frmMemberInventory.Enabled = True
                If Me.CurrentItemIndex < frmMemberInventory.TblInventoryDataGridView.Rows.Count Then
                    frmMemberInventory.TblInventoryDataGridView.CurrentCell = frmMemberInventory.TblInventoryDataGridView.Item(1, CurrentItemIndex) 'Reset current cell to last item viewed.
                End If
            End If
            ' The equipment grid is refilled using the location captured in Load.
            If frmEquipmentInventory.IsHandleCreated = True Then
                frmEquipmentInventory.InventoryTableAdapter.FillBySelectedLocation(frmEquipmentInventory.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalEqipmentLocationID)
                frmEquipmentInventory.Show()
                frmEquipmentInventory.Enabled = True
                If Me.CurrentItemIndex < frmEquipmentInventory.TblInventoryDataGridView.Rows.Count Then
                    frmEquipmentInventory.TblInventoryDataGridView.CurrentCell = frmEquipmentInventory.TblInventoryDataGridView.Item(1, Me.CurrentItemIndex)
                End If
            End If
            ' The form is disposed only after every opener has been restored. If an earlier step
            ' throws, the Catch runs instead and this line is skipped.
            MyBase.Dispose()
        Catch ex As Exception
            ' On failure the pending row edit is cancelled and the message shown.
            InventoryBindingSource.CancelEdit()
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' All five list loaders follow one pattern. Each clears the combo's Items, opens a connection,
    ''' reads one column for the customer in sorted order, and adds each value as text. Because
    ''' Items is cleared first, a repeated call replaces the list instead of appending to it.
    ''' </summary>
    Public Sub LoadFormData_InventoryList()
        Try
            '=== Fill inventory box with previously used items.
            Me.Inventory_ItemComboBox.Items.Clear()
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String = "SELECT myItem FROM InventoryList WHERE Customers_CustomerID = @CustomerID ORDER BY myItem"
            Dim command As New MySql.Data.MySqlClient.MySqlCommand(query, conn)
            ' The customer ID is sent as a parameter rather than built into the SQL text.
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader
            ' CloseConnection closes the connection when the reader closes. The later conn.Close
            ' therefore finds it already closed.
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no rows the combo is simply left empty; no message is shown.
            If reader.HasRows Then
                Do While reader.Read
                    Me.Inventory_ItemComboBox.Items.Add(reader.Item("myItem").ToString)
                Loop
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading inventory list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for manufacturers.
    ''' </summary>
    Public Sub LoadFormData_ManufactureList()
        Try
            '=== Fill Manufacture list box with previously used manufactures.
            Me.ManufactureComboBox.Items.Clear()
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String = "SELECT Manufacturer FROM ManufacturerList WHERE Customers_CustomerID = @CustomerID ORDER BY Manufacturer"
            Dim command As New MySql.Data.MySqlClient.MySqlCommand(query, conn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    Me.ManufactureComboBox.Items.Add(reader.Item("Manufacturer").ToString)
                Loop
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading manufacturer list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for model numbers.
    ''' </summary>
    Public Sub LoadFormData_ModelList()
        Try
            '=== Fill model # list box with previously used model #'s.
            Me.ModelComboBox.Items.Clear()
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String = "SELECT Model  FROM ModelList WHERE Customers_CustomerID = @CustomerID ORDER BY Model"
            Dim command As New MySql.Data.MySqlClient.MySqlCommand(query, conn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    Me.ModelComboBox.Items.Add(reader.Item("Model").ToString)
                Loop
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading model list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for sizes.
    ''' </summary>
    Public Sub LoadFormData_SizeList()
        Try
            '=== Fill size list box with previously used sizes.
            Me.SizeComboBox.Items.Clear()
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String = "SELECT Size FROM SizeList WHERE Customers_CustomerID = @CustomerID ORDER BY Size"
            Dim command As New MySql.Data.MySqlClient.MySqlCommand(query, conn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    Me.SizeComboBox.Items.Add(reader.Item("Size").ToString)
                Loop
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading size list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Compartments are loaded even when the compartment box is hidden for member items.
    ''' </summary>
    Public Sub LoadFormData_CompartmentList()
        Try
            Me.CompartmentComboBox.Items.Clear()
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String = "SELECT Compartment FROM CompartmentList WHERE Customers_CustomerID = @CustomerID ORDER BY Compartment"
            Dim command As New MySql.Data.MySqlClient.MySqlCommand(query, conn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    Me.CompartmentComboBox.Items.Add(reader.Item("Compartment").ToString)
                Loop
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading compartment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handles Shown, after the bound hidden text boxes hold the record's dates. Each picker is
    ''' blanked with a format of spaces and gets a real date format only when its year is greater
    ''' than 1901. Each date has its own Try, so a failure on one leaves the others untouched.
    ''' </summary>
    Private Sub frm_Loaded(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim intFirstForwardSlash As Integer

        Try
            Me.DateManufactured.CustomFormat = "          " 'Clear custom formating to show new record is empty of data.
            ' LastIndexOf is zero-based and Mid is one-based, so adding 2 starts just past the
            ' last slash. For example, "03/15/2020" has its last slash at 5; Mid from 7 takes
            ' "2020", which passes. "1/1/1900" yields "1900" and the picker stays blank.
            intFirstForwardSlash = Me.DateManufacturedTextBox.Text.LastIndexOf("/") 'Find the last forward slash in the data string.
            ' Text with no slash gives -1, so Mid starts at 1 and takes the first four characters.
            ' Empty text gives "", CInt throws, and the empty Catch leaves the picker blank. Years
            ' 1900 and 1901 both stay blank.
            If CInt(Mid(Me.DateManufacturedTextBox.Text, intFirstForwardSlash + 2, 4)) > 1901 Then 'Strip out the year after last forward slash and get true for records with valid data.
                Me.DateManufactured.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try
            ' The in-service date is parsed the same way.
            Me.InserviceDate.CustomFormat = "          "
            intFirstForwardSlash = Me.InserviceDateTextBox.Text.LastIndexOf("/")
            If CInt(Mid(Me.InserviceDateTextBox.Text, intFirstForwardSlash + 2, 4)) > 1901 Then
                Me.InserviceDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try
            ' The expiration date is parsed the same way.
            Me.ExpirationDate.CustomFormat = "          "
            intFirstForwardSlash = Me.ExpirationDateTextBox.Text.LastIndexOf("/")
            If CInt(Mid(Me.ExpirationDateTextBox.Text, intFirstForwardSlash + 2, 4)) > 1901 Then
                Me.ExpirationDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens the item list editor modally; this form waits until it closes.
    ''' </summary>
    Private Sub PucEditItemList_Click(sender As Object, e As EventArgs) Handles PucEditItemList.Click
        frmInventoryList.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the compartment list editor modally. Its button is hidden for member items.
    ''' </summary>
    Private Sub PicEditCompartmentList_Click(sender As Object, e As EventArgs) Handles PicEditCompartmentList.Click
        frmCompartmentList.ShowDialog()
    End Sub
    Private Sub PicEditManufactureList_Click(sender As Object, e As EventArgs) Handles PicEditManufactureList.Click
        frmManufactureList.ShowDialog()
    End Sub
    Private Sub PicEditModelList_Click(sender As Object, e As EventArgs) Handles PicEditModelList.Click
        frmModelList.ShowDialog()
    End Sub
    Private Sub PicSizeList_Click(sender As Object, e As EventArgs) Handles PicSizeList.Click
        frmSizeList.ShowDialog()
    End Sub
    ''' <summary>
    ''' Sets 1/1/1900, which fails the year test in the Shown handler, and blanks the display. The
    ''' picker still holds that date, and Add or Save pass it through as the value.
    ''' </summary>
    Private Sub DeleteManufacturedDate_Click(sender As Object, e As EventArgs) Handles DeleteManufacturedDate.Click
        Try
            Me.DateManufactured.Value = #1/1/1900# 'Change date to a valid but unused date. 
            Me.DateManufactured.CustomFormat = "          " 'Clear custom formating to show new record is empty of data.
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Calendar Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same for the in-service date. Errors here are ignored, where the manufactured date shows a
    ''' message.
    ''' </summary>
    Private Sub DeleteInserviceDate_Click(sender As Object, e As EventArgs) Handles DeleteInserviceDate.Click
        Try
            Me.InserviceDate.Value = #1/1/1900#
            Me.InserviceDate.CustomFormat = "          "
        Catch
        End Try
    End Sub
    Private Sub DeleteExporationDate_Click(sender As Object, e As EventArgs) Handles DeleteExporationDate.Click
        Try
            Me.ExpirationDate.Value = #1/1/1900#
            Me.ExpirationDate.CustomFormat = "          "
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles Enter rather than ValueChanged. When the picker gains focus its date format returns,
    ''' so a blanked picker shows its date once the user goes to it.
    ''' </summary>
    Private Sub DateManufactured_ValueChanged(sender As Object, e As EventArgs) Handles DateManufactured.Enter
        Me.DateManufactured.CustomFormat = "MM/dd/yyyy"
    End Sub
    Private Sub InserviceDate_ValueChanged(sender As Object, e As EventArgs) Handles InserviceDate.Enter
        Me.InserviceDate.CustomFormat = "MM/dd/yyyy"
    End Sub
    Private Sub ExpirationDate_ValueChanged(sender As Object, e As EventArgs) Handles ExpirationDate.Enter
        Me.ExpirationDate.CustomFormat = "MM/dd/yyyy"
    End Sub
    ''' <summary>
    ''' Hovering one button gives it a border and clears the other's, so only one is highlighted at
    ''' a time.
    ''' </summary>
    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseEnter
        Try
            Me.PicSaveInventory.BorderStyle = BorderStyle.FixedSingle
            Me.PicAddInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAddInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddInventory.MouseEnter
        Try
            Me.PicAddInventory.BorderStyle = BorderStyle.FixedSingle
            Me.PicSaveInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Leaving either button clears both borders.
    ''' </summary>
    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseLeave
        Try
            Me.PicSaveInventory.BorderStyle = BorderStyle.None
            Me.PicAddInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAddInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAddInventory.MouseLeave
        Try
            Me.PicSaveInventory.BorderStyle = BorderStyle.None
            Me.PicAddInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selects all the text on focus, so a typed number replaces the old value.
    ''' </summary>
    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CostNumericUpDown.GotFocus
        Me.CostNumericUpDown.Select(0, CostNumericUpDown.Text.Length)
    End Sub
    Private Sub QuantityNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles QuantityNumericUpDown.GotFocus
        Me.QuantityNumericUpDown.Select(0, QuantityNumericUpDown.Text.Length)
    End Sub
    ''' <summary>
    ''' Any key press closes the open list, leaving the text area to the typing.
    ''' </summary>
    Private Sub CompartmentComboBox_keydown(sender As Object, e As EventArgs) Handles CompartmentComboBox.KeyDown
        CompartmentComboBox.DroppedDown = False
    End Sub
    Private Sub Inventory_ItemComboBox_keydown(sender As Object, e As EventArgs) Handles Inventory_ItemComboBox.KeyDown
        Inventory_ItemComboBox.DroppedDown = False
    End Sub
    Private Sub ManufactureComboBox_keydown(sender As Object, e As EventArgs) Handles ManufactureComboBox.KeyDown
        ManufactureComboBox.DroppedDown = False
    End Sub
    Private Sub Model_NumberComboBox_keydown(sender As Object, e As EventArgs) Handles ModelComboBox.KeyDown
        ModelComboBox.DroppedDown = False
    End Sub

    Private Sub SizeComboBox_Keydown(sender As Object, e As EventArgs) Handles SizeComboBox.KeyDown
        SizeComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' Any change to the text sets the flag, including changes from bindings and code; callers
    ''' clear it after such changes.
    ''' </summary>
    Private Sub Inventory_NumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles Inventory_NumberTextBox.TextChanged
        BarcodeChanged = True
    End Sub
    ''' <summary>
    ''' Returns True only when the barcode is not empty, BarcodeChanged is True, and the customer
    ''' already has an inventory row with that barcode. In that case it shows the existing item,
    ''' clears the box and focuses it. On a database error it shows a message and returns False, and
    ''' the caller goes on to save.
    ''' </summary>
    Private Function CheckForDuplicateBarcodeNumbers() As Boolean
        '=== Check for duplicates in the database
        Dim DuplicateFound As Boolean = False
        Try
            Dim BarcodeToCheck As String = Inventory_NumberTextBox.Text
            If BarcodeToCheck <> "" Then
                ' An unchanged barcode skips the query. An edited record whose barcode was only
                ' loaded from the database therefore passes without a lookup.
                If BarcodeChanged = True Then
                    Dim myItem As String = String.Empty
                    Dim Compartment As String = String.Empty
                    Dim Location As String = String.Empty
                    '=== Search inventory for bar code. If found show previous values.
                    Dim conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                    conn.Open()
                    ' The inner join returns only inventory rows whose location ID matches an
                    ' EquipmentLocations row. Other rows with the same barcode are not found by
                    ' this check.
                    Dim query As String = "SELECT Inventory.InventoryItem, Inventory.Compartment, EquipmentLocations.EquipmentLocation
                                FROM Inventory INNER JOIN EquipmentLocations ON Inventory.EquipmentLocation_LocationID = EquipmentLocations.EquipmentLocationsID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.InventoryNumber = @Barcode"
                    Dim command As New MySql.Data.MySqlClient.MySqlCommand(query, conn)
                    command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    command.Parameters.AddWithValue("@Barcode", BarcodeToCheck)
                    Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                    reader = command.ExecuteReader(CommandBehavior.CloseConnection)
                    If reader.HasRows Then
                        ' If several rows match, the message shows the values of the last row
                        ' read.
                        Do While reader.Read
                            myItem = reader.Item("InventoryItem").ToString
                            Compartment = reader.Item("Compartment").ToString
                            Location = reader.Item("EquipmentLocation").ToString
                        Loop
                        MessageBox.Show("Barcode: " & BarcodeToCheck & vbNewLine _
                                        & "Item: " & myItem & vbNewLine _
                                        & "Location: " & Location & vbNewLine _
                                        & "Compartment: " & Compartment, "Item scanned already exists", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' Clearing the box raises TextChanged and leaves BarcodeChanged True. Once
                        ' the user types a replacement barcode, the next Save or Add checks it.
                        Inventory_NumberTextBox.Text = String.Empty
                        Inventory_NumberTextBox.Focus()
                        DuplicateFound = True
                    End If
                    reader.Close()
                    conn.Close()
                    command.Dispose()
                    conn.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Finding Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' False when the box is empty, the barcode is unchanged, no row matched, or the lookup
        ' failed.
        Return DuplicateFound
    End Function
End Class
