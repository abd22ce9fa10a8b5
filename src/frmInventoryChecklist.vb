' Runs an inventory checklist screen: the user picks equipment or member inventory, then a
' location (and a compartment if the location has any) or a member, and the grid is filled through
' InventoryTableAdapter for that choice. Items get checked by clicking the image column or by
' barcode scans, which arrive through a text box that FocusTimer keeps focused and are matched
' against grid column 6. With "Open last checklist", each row gets the newest ScannedInventory
' status and comment laid over it, and SaveButton writes one ScannedInventory row per grid row.
' Handlers pass selection state through form-level fields such as CurrentSelectedLocationID,
' CurrentSelectedMemberID and MemberInventory, so the ID lookups must run before
' PopulateInventoryDataGrid reads them. Grid columns are used by position: 0 is the check image, 1
' the "Checked" text, 3 the equipment ID, 6 the value matched against scans and saved as storage
' location, and 9 the comments.
Imports MySql.Data.MySqlClient

Public Class frmInventoryChecklist
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These initializers read frmLogin once, when this form instance is constructed, so later
    ''' changes on frmLogin are not seen by an open checklist.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend EquipmentMaintButtonEdit As Boolean = frmLogin.EquipmentMaintButtonEdit
    Friend CurrentItemIndex As Int32
    ''' <summary>
    ''' The login combo text at construction time; it is shown in lblUser and stored as the user on
    ''' every scan row SaveButton inserts.
    ''' </summary>
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend CurrentSelectedEquipmentID = String.Empty
    Friend CurrentSelectedLocation = String.Empty
    ''' <summary>
    ''' Set by LookUpGlobalEquipmentLocationIdNumber and read by LoadCompartmentList and
    ''' PopulateInventoryDataGrid, so it must be refreshed before either runs for a new location.
    ''' </summary>
    Friend CurrentSelectedLocationID = String.Empty
    Friend CurrentSelectedCompartment = String.Empty
    Friend CurrentSelectedMember = String.Empty
    ''' <summary>
    ''' Filled by LookUpGlobalMemberIdNumber with the MemberInformation key, not the IDNumber shown
    ''' in the combo; PopulateInventoryDataGrid uses it for member fills.
    ''' </summary>
    Friend CurrentSelectedMemberID = String.Empty
    ''' <summary>
    ''' Holds the last full barcode read, still ending in its carriage return;
    ''' MarkEquipmentAsScannned and LookUpEquipmentFromScanResult trim it before comparing.
    ''' </summary>
    Friend ScanResult As String = String.Empty
    ''' <summary>
    ''' Chooses which fill PopulateInventoryDataGrid runs and which label SaveButton stores with
    ''' each scan; only the Load handler and TypeComboBox change it.
    ''' </summary>
    Friend MemberInventory As Boolean = False
    ''' <summary>
    ''' Built by LookUpGlobalMemberIdNumber from the combo ID plus first, last and middle names;
    ''' SaveButton stores it as the inventory identifier for member checklists.
    ''' </summary>
    Friend MemberName As String = String.Empty
    ''' <summary>
    ''' Sets up the equipment-inventory layout as the starting state, with compartment and member
    ''' controls hidden, then fills both selection lists so either mode can be chosen without
    ''' another query. FocusTimer stays off here; DisableBarcodeReadern is the only place that turns
    ''' it on, so forced scan focus begins after the first combo drop-down closes.
    ''' </summary>
    Private Sub frmInventoryChecklist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Set initial properties'
            Me.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.WaitCursor
            frmMainMenu.lblCheckInventory.Text = "Check Inventory"
            FocusTimer.Interval = 1000  '1000 milliseconds = one second
            FocusTimer.Enabled = False
            lblTimeStamp.Text = "Timestamp: " & Now.ToString
            lblUser.Text = "User: " & CurrentUser
            lblItemCount.Text = "Item Count: "
            InventoryDataGridView.EnableHeadersVisualStyles = False
            InventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Dim font As New Font("tahoma", 11, FontStyle.Bold)
            InventoryDataGridView.ColumnHeadersDefaultCellStyle.Font = font
            lblLocation.Visible = True
            lblLocation.Text = "Location:"
            lblCompartment.Visible = False
            CompartmentComboBox.Visible = False
            MemberComboBox2.Visible = False
            lblMemberName.Visible = False
            LocationComboBox.Visible = True
            LocationComboBox.Text = "Select a location"
            MemberInventory = False
            ' Set comboBox values
            LoadLocations()
            LoadMembers()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Page", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Switches the form between equipment and member layouts when the inventory type changes. The
    ''' inner Try empties the grid first and reports a failure there, but the layout still switches
    ''' afterwards. Any type text other than the two handled values leaves the layout and
    ''' MemberInventory as they were.
    ''' </summary>
    Private Sub TypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypeComboBox.SelectedIndexChanged
        Try
            Try
                ' Refilling with zero customer, location and compartment is how this form empties
                ' the grid before each new selection; the item count label is reset alongside it.
                InventoryTableAdapter.FillByLocationAndCompartment(DataDemonDataSet.Inventory, 0, 0, 0)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Loading Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            lblItemCount.Text = "Item Count: "
            If TypeComboBox.Text = "Equipment Inventory" Then
                lblLocation.Visible = True
                lblLocation.Text = "Location:"
                lblCompartment.Visible = False
                CompartmentComboBox.Visible = False
                MemberComboBox2.Visible = False
                lblMemberName.Visible = False
                LocationComboBox.Visible = True
                LocationComboBox.Text = "Select a location"
                CompartmentComboBox.Text = "Select a compartment"
                MemberInventory = False
            End If
            ' Member mode hides the location and compartment controls and sets MemberInventory so
            ' later fills and saves work per member rather than per location.
            If TypeComboBox.Text = "Member Inventory" Then
                lblLocation.Visible = True
                lblLocation.Text = "Member:"
                lblCompartment.Visible = False
                CompartmentComboBox.Visible = False
                LocationComboBox.Visible = False
                MemberComboBox2.Visible = True
                MemberComboBox2.Text = "Select a member"
                MemberInventory = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills LocationComboBox with this customer's location names in alphabetical order. Only names
    ''' are loaded; the matching ID is looked up again by name when a location is chosen.
    ''' </summary>
    Private Sub LoadLocations()
        ' Load any new equipment locations into combo-box
        Try
            ' Clearing first keeps a repeated call from listing each location twice.
            LocationComboBox.Items.Clear()
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim Query As String
            Query = "SELECT EquipmentLocation FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID ORDER BY EquipmentLocation"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection ties the connection's lifetime to the reader, so closing the reader
            ' also closes the connection.
            Dim Reader As MySqlDataReader = Command.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                While Reader.Read()
                    LocationComboBox.Items.Add(Reader("EquipmentLocation").ToString)
                End While
            End If
            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Equipment Locations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the distinct non-blank compartments stored for CurrentSelectedLocationID, so it
    ''' depends on LookUpGlobalEquipmentLocationIdNumber having set that ID, which is its only
    ''' caller here. Whether rows come back decides the next step: the compartment combo is shown
    ''' and the grid waits for a pick, or the combo is hidden and the whole location is loaded at
    ''' once.
    ''' </summary>
    Public Sub LoadCompartmentList()
        'Load all Compartments for the selected location into combo box
        Try
            Dim LookUpCompartment = LocationComboBox.Text
            CompartmentComboBox.Items.Clear()
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim Query As String
            ' The Compartment <> '' filter keeps items stored without a compartment out of the
            ' list; those items are reached only through the no-compartment path in
            ' PopulateInventoryDataGrid.
            Query = "SELECT DISTINCT Compartment FROM Inventory 
                                 WHERE Customers_CustomerID = @CustomerID AND EquipmentLocation_LocationID = @LocationID AND Compartment <> '' 
                                 ORDER BY Compartment"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@LocationID", CurrentSelectedLocationID)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                lblCompartment.Visible = True
                CompartmentComboBox.Visible = True
                While Reader.Read()
                    CompartmentComboBox.Items.Add(Reader("Compartment").ToString)
                End While
            Else
                lblCompartment.Visible = False
                CompartmentComboBox.Visible = False
                PopulateInventoryDataGrid()
            End If
            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Compartment List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Choosing "Start new checklist" or "Open last checklist" puts every selection back to its
    ''' prompt text and empties the grid, so the user has to pick a location, compartment or member
    ''' again before the new mode applies. The inventory type and MemberInventory are left
    ''' unchanged.
    ''' </summary>
    Private Sub NewChecklistComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NewChecklistComboBox.SelectedIndexChanged
        ' Handle reset or exit
        Try
            lblCompartment.Visible = False
            CompartmentComboBox.Visible = False
            lblMemberName.Visible = False
            LocationComboBox.Text = "Select a location"
            CompartmentComboBox.Text = "Select a compartment"
            MemberComboBox2.Text = "Select a member"
            InventoryTableAdapter.FillByLocationAndCompartment(DataDemonDataSet.Inventory, 0, 0, 0)
            lblItemCount.Text = "Item Count: "
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Acts only in equipment mode; in member mode the location combo is hidden and selections
    ''' there do nothing.
    ''' </summary>
    Private Sub LocationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LocationComboBox.SelectedIndexChanged
        'Lookup the specific equipment location ID that matches the selected building name and global customer ID number in the location comboBox. 
        'All buildings with the same name but different ID will be distint equipment locations.
        Try
            If TypeComboBox.Text = "Equipment Inventory" Then
                CompartmentComboBox.Text = "Select a compartment"
                InventoryTableAdapter.FillByLocationAndCompartment(DataDemonDataSet.Inventory, 0, 0, 0)
                lblItemCount.Text = "Item Count: "
                ' The lookup also runs LoadCompartmentList, which sets the compartment combo's
                ' visibility and fills the grid when there are no compartments. The visibility
                ' test below therefore reflects the location just chosen, and the saved checklist
                ' is laid over a grid that is already filled.
                LookUpGlobalEquipmentLocationIdNumber()
                If CompartmentComboBox.Visible = False Then
                    If NewChecklistComboBox.Text = "Open last checklist" Then
                        LoadExistingChecklist()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Turns the chosen location name into its EquipmentLocationsID for this customer and then
    ''' reloads the compartment list for it. If several locations share the name, the loop keeps the
    ''' ID from the last row read. If none match, CurrentSelectedLocationID keeps its earlier value.
    ''' </summary>
    Private Sub LookUpGlobalEquipmentLocationIdNumber()
        Try
            Me.Cursor = Cursors.WaitCursor
            CurrentSelectedLocation = LocationComboBox.Text
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim Query As String
            Query = "SELECT EquipmentLocationsID FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID AND EquipmentLocation = @Location"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@Location", CurrentSelectedLocation)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                While Reader.Read()
                    CurrentSelectedLocationID = Reader("EquipmentLocationsID").ToString  'Set specific Equipment location ID
                End While
            End If
            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
            ' This call comes after the ID is set, because LoadCompartmentList queries with
            ' CurrentSelectedLocationID.
            LoadCompartmentList()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Looking up equipment location ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' For equipment checklists, a compartment pick fills the grid; under "Open last checklist" the
    ''' saved check states and comments are then laid over it. Any other checklist text leaves the
    ''' grid alone.
    ''' </summary>
    Private Sub CompartmentComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CompartmentComboBox.SelectedIndexChanged
        Try
            If TypeComboBox.Text = "Equipment Inventory" Then
                If NewChecklistComboBox.Text = "Start new checklist" Then
                    PopulateInventoryDataGrid()
                End If
                If NewChecklistComboBox.Text = "Open last checklist" Then
                    PopulateInventoryDataGrid()
                    LoadExistingChecklist()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds an in-memory table of ID and display name for members whose status is ACTIVE,
    ''' INACTIVE, PROBATIONARY or CAREER, ordered by last then first name, and binds it to
    ''' MemberComboBox2. The name joins parts with fixed spacing, for example LastName "Lee",
    ''' FirstName "Ann", MI "J" and an empty Suffix give "Lee, Ann   J   ".
    ''' </summary>
    Public Sub LoadMembers()
        Try
            Dim memberTable As New DataTable

            memberTable.Columns.Add("ID", GetType(String))
            memberTable.Columns.Add("MemberName", GetType(String))


            Dim MemberId As String = Nothing
            Dim Name As String = Nothing
            Dim LastName As String = Nothing
            Dim FirstName As String = Nothing
            Dim MI As String = Nothing
            Dim Suffix As String = Nothing
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim sql As String = "SELECT IDNumber, LastName, FirstName, MI, Suffix FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'CAREER') ORDER BY LastName, FirstName"
            Dim Command As MySqlCommand = New MySqlCommand(sql, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                While Reader.Read()
                    MemberId = Reader("IDNumber").ToString
                    LastName = Reader("LastName").ToString
                    FirstName = Reader("FirstName").ToString
                    MI = Reader("MI").ToString
                    Suffix = Reader("Suffix").ToString
                    Name = LastName & ", " & FirstName & "   " & MI & "   " & Suffix

                    memberTable.Rows.Add(MemberId, Name)
                End While
            End If
            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()

            ' Setting DataSource can raise SelectedIndexChanged; that handler returns at once
            ' unless member inventory is selected, so loading at startup does not trigger a
            ' lookup.
            MemberComboBox2.DataSource = memberTable
            ' With DisplayMember set to "ID", the combo's Text is the member's IDNumber, which is
            ' exactly what LookUpGlobalMemberIdNumber queries by; the name is kept as ValueMember
            ' and drawn by the DrawItem handler.
            MemberComboBox2.DisplayMember = "ID"
            MemberComboBox2.ValueMember = "MemberName"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Owner-draws each member entry as two columns: the ID in a 50-pixel band, a black separator
    ''' line at its right edge, then the name in a 200-pixel band starting at x = 50. Items are
    ''' DataRowView objects because the combo is bound to a DataTable. When e.Index is -1, the Items
    ''' lookup throws and the empty Catch ends drawing for that call.
    ''' </summary>
    Private Sub MemberComboBox2_DrawItem(sender As Object, e As DrawItemEventArgs) Handles MemberComboBox2.DrawItem
        Try
            e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
            e.DrawBackground()

            Dim dataView As DataRowView = CType(MemberComboBox2.Items(e.Index), DataRowView)
            Dim id As String = dataView.Item("ID").ToString()
            Dim Name As String = dataView.Item("MemberName").ToString()

            Dim rect As Rectangle = e.Bounds
            rect.Width = 50 ' Width of the ID column

            Using brush As SolidBrush = New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(id, e.Font, brush, rect)
            End Using

            Using pen As Pen = New Pen(Color.Black) ' Line color
                ' The separator runs from y = 0 to the bottom of the item rectangle at x =
                ' rect.Right, which is 50 when the item starts at x = 0.
                e.Graphics.DrawLine(pen, rect.Right, 0, rect.Right, rect.Bottom)
            End Using

            rect = e.Bounds
            rect.X = 50 ' Start position of the last names column
            rect.Width = 200 ' Width of the last names column

            Using brush As SolidBrush = New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Name, e.Font, brush, rect)
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the member first, so that CurrentSelectedMemberID is set before
    ''' PopulateInventoryDataGrid fills the grid with it. The member layout hides the compartment
    ''' combo, so the visibility test is true in this mode.
    ''' </summary>
    Private Sub MemberComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MemberComboBox2.SelectedIndexChanged
        Try
            If TypeComboBox.Text = "Member Inventory" Then
                LookUpGlobalMemberIdNumber()
                PopulateInventoryDataGrid()
                If CompartmentComboBox.Visible = False Then
                    If NewChecklistComboBox.Text = "Open last checklist" Then
                        LoadExistingChecklist()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Queries MemberInformation by the combo text, which holds the IDNumber, to get the MemberID
    ''' key and the name parts. CurrentSelectedMemberID is cleared first, so an unknown ID leaves it
    ''' empty rather than pointing at the previous member.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        Try
            CurrentSelectedMemberID = ""
            Dim MysqlConn As MySqlConnection
            Dim FirstName As String = String.Empty
            Dim LastName As String = String.Empty
            Dim MI As String = String.Empty
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim Query As String
            Query = "SELECT MemberID, FirstName, LastName, MI  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@IDNumber", MemberComboBox2.Text)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                While Reader.Read()
                    CurrentSelectedMemberID = Reader("MemberID").ToString  'Set specific member ID
                    FirstName = Reader("FirstName").ToString
                    LastName = Reader("LastName").ToString
                    MI = Reader("MI").ToString
                End While
            End If
            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
            ' For example, combo text "1042" with Ann, Lee and MI " J " gives "1042  Ann Lee  J".
            ' With no match, the name parts stay empty and the label shows only the ID followed by
            ' spaces.
            MemberName = MemberComboBox2.Text & "  " & FirstName & " " & LastName & "  " & MI.Trim
            lblMemberName.Visible = True
            lblMemberName.Text = MemberName
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Empties the grid and then runs the fill that matches the current mode: a chosen compartment,
    ''' a location without compartments, or a member. After that it may lay the saved check states
    ''' over the rows and it updates the item count. Callers must have set CurrentSelectedLocationID
    ''' or CurrentSelectedMemberID beforehand, since this method only reads them.
    ''' </summary>
    Private Sub PopulateInventoryDataGrid()
        'Loads new checklist inventory in inventory datagridview.
        'This sub can be called after selecting a member or location
        Try
            Me.Cursor = Cursors.WaitCursor
            ' SaveButton marks finished compartments with a ✓ prefix, so the mark is stripped
            ' before querying. For example, "✓ Cab 1" becomes "Cab 1", which matches the stored
            ' compartment name.
            CurrentSelectedCompartment = CompartmentComboBox.Text
            If CurrentSelectedCompartment.contains("✓") Then
                CurrentSelectedCompartment = CurrentSelectedCompartment.replace("✓", "").trim
            End If
            InventoryTableAdapter.FillByLocationAndCompartment(DataDemonDataSet.Inventory, 0, 0, 0)
            '***************************************************** Populate inventory datagridveiw for locations with compartments *********************************************
            'If inventory has compartment(s), load compartment inventory when selected
            If MemberInventory = False Then
                If CurrentSelectedCompartment <> "" Then 'Compartment was selected from checklist
                    InventoryTableAdapter.FillByLocationAndCompartment(DataDemonDataSet.Inventory, GlobalCustomerID, CurrentSelectedLocationID, CurrentSelectedCompartment)
                    InventoryDataGridView.ClearSelection()
                End If
            End If
            '***************************************************** Populate inventory datagridveiw for locations with no compartments *********************************************
            'If inventory has no compartments, load location inventory without a compartment
            If MemberInventory = False Then
                ' A hidden compartment combo means LoadCompartmentList found no compartments for
                ' this location, so every item at the location is loaded.
                If CompartmentComboBox.Visible = False Then 'No compartment is visible so no compartment was selected from checklist        
                    InventoryTableAdapter.FillBySelectedLocation(DataDemonDataSet.Inventory, GlobalCustomerID, CurrentSelectedLocationID)
                    InventoryDataGridView.ClearSelection()
                End If
            End If
            '***************************************************** Populate inventory datagridveiw for members *********************************************
            'If inventory is member inventory, load member inventory
            If MemberInventory = True Then
                InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, CurrentSelectedMemberID)
                InventoryDataGridView.ClearSelection()
                ' In member mode, the saved checklist overlay runs here as part of filling the
                ' grid.
                If NewChecklistComboBox.Text = "Open last checklist" Then
                    LoadExistingChecklist()
                End If
            End If
            ' ************************ Reload last checklist if compartment has already been checked *************************************
            If CompartmentComboBox.Text.Contains("✓") = True Then
                LoadExistingChecklist()
            End If
            ' The count is taken after all fills and overlays, so it reflects the rows actually
            ' shown.
            lblItemCount.Text = "Item Count: " & InventoryDataGridView.Rows.Count.ToString
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Clicking the image column flips a row between checked and unchecked. Column 1 holds
    ''' "Checked" or an empty string, and SaveButton reads only that; the image in column 0 is just
    ''' its visual twin. MarkEquipmentAsScannned uses the same toggle, so a click and a scan on one
    ''' row cancel each other. The RowIndex test skips header clicks.
    ''' </summary>
    Private Sub RecentConnectionsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles InventoryDataGridView.CellContentClick
        Try
            If TypeOf InventoryDataGridView.Columns(e.ColumnIndex) Is DataGridViewImageColumn AndAlso e.RowIndex >= 0 Then
                If InventoryDataGridView.Rows(e.RowIndex).Cells(1).Value = "Checked" Then
                    InventoryDataGridView.Rows(e.RowIndex).Cells(0).Value = My.Resources.delete
                    InventoryDataGridView.Rows(e.RowIndex).Cells(1).Value = ""
                Else
                    InventoryDataGridView.Rows(e.RowIndex).Cells(0).Value = My.Resources.Green_Checkmark2
                    InventoryDataGridView.Rows(e.RowIndex).Cells(1).Value = "Checked"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' For every grid row, reads the newest ScannedInventory entry by LastScanDate for that
    ''' equipment ID (column 3) and writes its status and comment into columns 1, 9 and 0. One
    ''' connection is opened for the whole loop, and the reader is opened without CloseConnection so
    ''' the connection stays open for the next row's query; a 20-row grid runs 20 queries. A row
    ''' with no scan history is set unchecked with an empty comment, which replaces any marks the
    ''' user had already made.
    ''' </summary>
    Private Sub LoadExistingChecklist()
        'Loops through current inventory datagridview selection and looks for existing or saved checks for those items from the last scan log
        'Populates datagridview inventory with check status
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim ChecklistCompartment = CompartmentComboBox.Text
            Dim CurrentDate = Now()
            Dim EquipmentID As String = String.Empty
            Dim StorageLocation As String = String.Empty
            Dim Compartment As String = String.Empty
            Dim InventoryItem As String = String.Empty
            Dim CheckedStatus As String = String.Empty
            Dim CheckComments As String = String.Empty
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            For x As Int32 = 0 To InventoryDataGridView.Rows.Count - 1
                EquipmentID = InventoryDataGridView.Rows(x).Cells(3).Value
                CheckedStatus = String.Empty
                CheckComments = String.Empty
                Dim Query As String
                Query = "SELECT Checked, Comments 
                                     FROM ScannedInventory 
                                     WHERE Customers_CustomerID = @CustomerID AND Inventory_EquipmentID = @EquipmentID 
                                     ORDER BY LastScanDate DESC LIMIT 1"
                Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
                Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Command.Parameters.AddWithValue("@EquipmentID", EquipmentID)
                Dim Reader As MySqlDataReader = Command.ExecuteReader
                If Reader.HasRows Then
                    While Reader.Read()
                        CheckedStatus = Reader("Checked").ToString
                        CheckComments = Reader("Comments").ToString
                    End While
                End If
                Reader.Close()
                Command.Dispose()

                'Load most recent check status and comments for Inventory Item, if any
                If CheckedStatus = "YES" Then
                    InventoryItem = "Checked"
                Else
                    InventoryItem = ""
                End If
                InventoryDataGridView.Rows(x).Cells(1).Value = InventoryItem
                InventoryDataGridView.Rows(x).Cells(9).Value = CheckComments
                If InventoryDataGridView.Rows(x).Cells(1).Value = "Checked" Then
                    InventoryDataGridView.Rows(x).Cells(0).Value = My.Resources.Green_Checkmark2
                Else
                    InventoryDataGridView.Rows(x).Cells(0).Value = My.Resources.delete
                End If
            Next
            MysqlConn.Close()
            MysqlConn.Dispose()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Existing Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the current grid as one ScannedInventory row per item, all with one timestamp, then
    ''' empties the grid and puts the selections back to their prompts. When the grid is empty,
    ''' nothing is saved and the selections are left as they are. If an insert fails partway, rows
    ''' already inserted stay and the rest are skipped before the error message.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        'Save new checklist scan. Each Inventory item will be recorded as a row in the ScanInventory table
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The compartment text is captured before the list is rebuilt below, since removing
            ' the selected entry changes the combo's text.
            Dim LookUpCompartment = CompartmentComboBox.Text
            ' A single timestamp shared by the whole batch gives every row of this save the same
            ' LastScanDate, which is what LoadExistingChecklist sorts on.
            Dim CurrentDate = Now()
            Dim EquipmentID As String = String.Empty
            Dim StorageLocation As String = String.Empty
            Dim Compartment As String = String.Empty
            Dim InventoryItem As String = String.Empty
            Dim CheckedStatus As String = "NO"
            Dim MemberNameInventoryID As String = String.Empty
            Dim CheckComments As String = String.Empty
            lblTimeStamp.Text = "Timestamp: " & CurrentDate.ToString

            ' Member checklists store the composed MemberName, and location checklists store the
            ' location name. The stored value is descriptive text, not an ID.
            If MemberInventory = True Then
                MemberNameInventoryID = MemberName
            End If
            'If it is not member inventory then its location inventory
            If MemberInventory = False Then
                MemberNameInventoryID = LocationComboBox.Text
            End If
            If InventoryDataGridView.Rows.Count > 0 Then
                For x As Int32 = 0 To InventoryDataGridView.Rows.Count - 1
                    InventoryItem = InventoryDataGridView.Rows(x).Cells(1).Value
                    EquipmentID = InventoryDataGridView.Rows(x).Cells(3).Value
                    StorageLocation = InventoryDataGridView.Rows(x).Cells(6).Value
                    CheckComments = InventoryDataGridView.Rows(x).Cells(9).Value
                    'If inventory is checked set the checked status to YES
                    If InventoryItem = "Checked" Then
                        CheckedStatus = "YES"
                    Else
                        CheckedStatus = "NO"
                    End If
                    'Record each checklist item as a row in the ScannedInventory table
                    ScannedInventoryTableAdapter.InsertScan(GlobalCustomerID, EquipmentID, StorageLocation, CurrentUser, CurrentDate, CheckComments, CheckedStatus, MemberNameInventoryID)
                Next

                'Load original inventory data
                InventoryTableAdapter.FillByLocationAndCompartment(DataDemonDataSet.Inventory, 0, 0, 0)
                lblItemCount.Text = "Item Count: "

                ' Marks the saved compartment as done by replacing its entry with a ✓-prefixed
                ' copy at the end of the list, so "Cab 1" becomes "✓ Cab 1". An already ticked
                ' entry is put back unchanged. Choosing a ticked compartment later makes
                ' PopulateInventoryDataGrid reload its saved state.
                If CompartmentComboBox.Visible = True Then
                    CompartmentComboBox.Items.RemoveAt(CompartmentComboBox.SelectedIndex)
                    If LookUpCompartment.Contains("✓") Then
                        CompartmentComboBox.Items.Add(LookUpCompartment)
                    Else
                        CompartmentComboBox.Items.Add("✓ " & LookUpCompartment)
                    End If
                End If

                If CompartmentComboBox.Visible = True Then
                    CompartmentComboBox.Text = "Select a compartment"
                Else
                    LocationComboBox.Text = "Select a location"
                End If
                MemberComboBox2.Text = "Select a member"
                lblMemberName.Text = ""
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Checked Checklist", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handles the DropDown event of all five combos, so the once-a-second refocus cannot pull
    ''' focus away while a list is open.
    ''' </summary>
    Private Sub EnableBarcodeReadern(sender As Object, e As EventArgs) Handles TypeComboBox.DropDown, MemberComboBox2.DropDown, LocationComboBox.DropDown, CompartmentComboBox.DropDown, NewChecklistComboBox.DropDown
        'Disables the focus Timer that is forcing the scan engine to take input from the barcode scanner regardless of focus.
        'This needs to be disabled so a user can make selections from the open comboBoxes
        FocusTimer.Enabled = False
    End Sub
    ''' <summary>
    ''' Handles the DropDownClosed event of the same five combos and turns the refocus timer back
    ''' on, so scanner input is captured again once a choice is made.
    ''' </summary>
    Private Sub DisableBarcodeReadern(sender As Object, e As EventArgs) Handles TypeComboBox.DropDownClosed, MemberComboBox2.DropDownClosed, LocationComboBox.DropDownClosed, CompartmentComboBox.DropDownClosed, NewChecklistComboBox.DropDownClosed
        FocusTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Every tick moves focus to ScanResultTextBox, so keystrokes from a keyboard-style scanner
    ''' land there whatever the user clicked last.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles FocusTimer.Tick
        'This just forces the form to look for the barcode scanner reader input regardless of the box that has focus
        ScanResultTextBox.Focus()
    End Sub
    ''' <summary>
    ''' The scanner's characters build up in ScanResultTextBox one keystroke at a time. Once a
    ''' carriage return shows that a full code has arrived, the text is handed to BarcodeTextBox,
    ''' whose TextChanged handler does the matching.
    ''' </summary>
    Private Sub ScanResultTextBox_TextChanged(sender As Object, e As EventArgs) Handles ScanResultTextBox.TextChanged
        'Change cursor when bar code scanner reader sends text entry.
        'Retrieve equipment ID from bar code data transferred by barcode reader. 
        'Move bar code to a publisucly accessible variable
        Dim BarCodeReaderTest = ScanResultTextBox.Text
        'Detects bar code data from scanning engine by deteching a carriage return
        If BarCodeReaderTest.Contains(vbCr) = True Then
            ' Clearing first makes sure the assignment below raises TextChanged even when the same
            ' barcode is scanned twice in a row. The intermediate empty value has no carriage
            ' return and is ignored.
            BarcodeTextBox.Text = String.Empty
            BarcodeTextBox.Text = BarCodeReaderTest
            ' Clearing raises this handler again with empty text, which matches nothing, and
            ' leaves the box ready for the next scan.
            ScanResultTextBox.Text = String.Empty
            ScanResultTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Copies the handed-over text into ScanResult and clears the grid selection. Matching starts
    ''' only when the text contains the carriage return, so the empty value set just before each
    ''' handoff does nothing.
    ''' </summary>
    Private Sub BarcodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles BarcodeTextBox.TextChanged
        'Pick up on bar code reads from scanning feed gun. IF the scane result has content speicifally a carrage return, then it a bar code was scanned
        ScanResult = BarcodeTextBox.Text
        InventoryDataGridView.ClearSelection()
        'Detects bar code data from scanning engine by deteching a carriage return
        If ScanResult.Contains(vbCr) = True Then
            ScanResultTextBox.Text = String.Empty
            ScanResultTextBox.Focus()
            MarkEquipmentAsScannned()
        End If
    End Sub
    ''' <summary>
    ''' Trims the scan, which drops the carriage return, and compares it with column 6 of every row,
    ''' toggling each row that matches; scanning an item again unchecks it. If no row matches, the
    ''' code is looked up in the database so the user learns where the item belongs.
    ''' </summary>
    Private Sub MarkEquipmentAsScannned()
        'Matches barcode scan result with barcode in inventory datagridview. If barcode is in the current checkllist,
        'then change status to checked
        Try
            Dim CheckEquipmentId As String = ScanResult.Trim
            Dim EquipmentID As String = String.Empty
            Dim CheckedStatus As String = Nothing
            Dim ItemWasScanned As Boolean = False
            For x As Int32 = 0 To InventoryDataGridView.Rows.Count - 1 'Go thorugh each inventory item looking for a barcode match
                If CStr(InventoryDataGridView.Rows(x).Cells(6).Value) = CheckEquipmentId Then
                    ItemWasScanned = True
                    ' Selection is cleared for each match, so no row is left highlighted after a
                    ' scan.
                    InventoryDataGridView.ClearSelection()
                    If InventoryDataGridView.Rows(x).Cells(1).Value = "Checked" Then
                        InventoryDataGridView.Rows(x).Cells(0).Value = My.Resources.delete
                        InventoryDataGridView.Rows(x).Cells(1).Value = ""
                    Else
                        InventoryDataGridView.Rows(x).Cells(0).Value = My.Resources.Green_Checkmark2
                        InventoryDataGridView.Rows(x).Cells(1).Value = "Checked"
                    End If
                End If
            Next
            'Determine if scanned bar code is in the EquipmentInventory data base table. If it is, lookup the equipment location & compartment in situations
            'where part of the current checklist
            If ItemWasScanned = False Then
                LookUpEquipmentFromScanResult()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Checking Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Finds a scanned code that is not on the current grid. Equipment inventory (PersonalInventory
    ''' false) is searched first, joined to its location; only if nothing is found is personal
    ''' inventory searched, joined to its member. If several rows match, the last one read is shown.
    ''' One of three messages always results: the equipment's location and compartment, the holding
    ''' member, or not found.
    ''' </summary>
    Private Sub LookUpEquipmentFromScanResult()
        ' Lookup the scanned equipment in the current checklist for checking off or comments.
        ' Lets the used know if a scanned equipment is not on today;'s current checklist.
        Try
            Dim CheckEquipmentId As String = ScanResult.Trim
            Dim InventoryItem As String = String.Empty
            Dim Compartment As String = String.Empty
            Dim Location As String = String.Empty
            Dim LocationID As String = String.Empty
            Dim FirstName As String = String.Empty
            Dim LastName As String = String.Empty
            Dim MI As String = String.Empty
            'Search Equipment Inventory table for the scanned Equipment
            Dim ItemFound As Boolean = False
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim Query As String
            Query = "SELECT Inventory.InventoryItem, Inventory.Compartment, EquipmentLocations.EquipmentLocation, EquipmentLocations.EquipmentLocationsID
                                FROM Inventory INNER JOIN EquipmentLocations ON Inventory.EquipmentLocation_LocationID = EquipmentLocations.EquipmentLocationsID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.InventoryNumber = @InventoryNumber AND PersonalInventory = false"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@InventoryNumber", CheckEquipmentId)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                While Reader.Read()
                    InventoryItem = Reader("InventoryItem").ToString
                    Compartment = Reader("Compartment").ToString
                    Location = Reader("EquipmentLocation").ToString
                    LocationID = Reader("EquipmentLocationsID").ToString
                End While
                ' ItemFound comes from HasRows, so any matching equipment row skips the
                ' personal-inventory search.
                ItemFound = True
            End If
            Reader.Close()
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
            If ItemFound = True Then
                MessageBox.Show("Barcode: " & CheckEquipmentId & vbCrLf & "Item: " & InventoryItem & vbCrLf & "Location: " & Location & vbCrLf & "Compartment: " & Compartment, "Item scanned location", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            'If the equipment was not found in equipment table, look in personbnel inventory
            If ItemFound = False Then
                Dim MysqlConn3 As MySqlConnection
                MysqlConn3 = New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn3.Open()
                Dim Query3 As String
                Query3 = "SELECT Inventory.InventoryItem, Inventory.MemberInformation_MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI
                                FROM Inventory INNER JOIN MemberInformation ON Inventory.MemberInformation_MemberID = MemberInformation.MemberID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.InventoryNumber = @InventoryNumber AND PersonalInventory = true"
                Dim Command3 As MySqlCommand = New MySqlCommand(Query3, MysqlConn3)
                Command3.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Command3.Parameters.AddWithValue("@InventoryNumber", CheckEquipmentId)
                Dim Reader3 As MySqlDataReader = Command3.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader3.HasRows Then
                    While Reader3.Read()
                        InventoryItem = Reader3("InventoryItem").ToString
                        Dim memberId As String = Reader3("MemberInformation_MemberID").ToString
                        ' In the member branch, Location is reused to carry the member's IDNumber,
                        ' which the message below labels "Member ID".
                        Location = Reader3("IDNumber").ToString
                        LastName = Reader3("LastName").ToString
                        FirstName = Reader3("FirstName").ToString
                        MI = Reader3("MI").ToString
                    End While
                    ItemFound = True
                End If
                Reader3.Close()
                MysqlConn3.Close()
                Command3.Dispose()
                MysqlConn3.Dispose()

                If ItemFound = True Then
                    Dim MemberName As String = FirstName & " " & LastName & "  " & MI
                    MessageBox.Show("Barcode: " & CheckEquipmentId & vbCrLf & "Item: " & InventoryItem & vbCrLf & "Member ID: " & Location & vbCrLf & "Member Name: " & MemberName, "Item scanned location", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            'If the item was not found in either equipment inventory or personnel inventory, then let user know
            If ItemFound = False Then
                MessageBox.Show("Item Scanned was not found in inventory", "Item scanned location", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loacating Inventory Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking any column after 1 opens an InputBox to edit that row's comment in column 9.
    ''' Columns 0 and 1 keep their click-to-toggle behaviour. The two branches differ only in the
    ''' default text offered. VB's InputBox returns an empty string on Cancel, so cancelling clears
    ''' the comment. Comments are stored only when SaveButton is clicked.
    ''' </summary>
    Private Sub InventoryDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles InventoryDataGridView.CellDoubleClick
        'Lets user add comments or edit comments for current tow of inventory
        Try
            Dim getInput As String = ""
            If e.ColumnIndex > 1 AndAlso e.RowIndex >= 0 Then
                Dim Cell = e.RowIndex
                Dim Comments As String = InventoryDataGridView.Rows(Cell).Cells(9).Value
                If Comments = "" Then
                    getInput = InputBox("Edit Comment", "Inventory Checklist", "")
                    InventoryDataGridView.Rows(Cell).Cells(9).Value = getInput
                Else
                    getInput = InputBox("Edit Comment", "Inventory Checklist", Comments)
                    InventoryDataGridView.Rows(Cell).Cells(9).Value = getInput
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Editing Comments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Releases the form's controls and components as soon as it has closed.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        'This sub gets fired when the form closes.
        Me.Dispose()
    End Sub
End Class
