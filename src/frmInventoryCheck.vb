' Checks physical inventory by barcode scan. The scanner types into ScanResultTextBox, and each
' finished code (one ending in a carriage return) is passed to BarcodeTextBox, whose handler marks
' matching grid rows light green. A code that is not in the loaded grid is looked up in the
' database, first as location equipment and then as a member's personal inventory. If no location
' is shown yet, the grid is loaded for wherever the item was found and the scan is matched again.
' Row back colour is the only scanned state: counting, saving and the closing prompt all read it,
' and saving writes one scan record per green row.
Imports MySql.Data.MySqlClient

Public Class frmInventoryCheck

    ''' <summary>
    ''' These three values and CurrentUser are copied from frmLogin when this form instance is
    ''' created, so later changes on frmLogin are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend EquipmentMaintButtonEdit As Boolean = frmLogin.EquipmentMaintButtonEdit
    Friend CurrentItemIndex As Integer
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend AddNewMaintenance As Boolean = False
    ''' <summary>
    ''' The location fields describe the place whose inventory is loaded. For a member,
    ''' CurrentSelectedLocation holds the member's ID number, CurrentSelectedLocationID holds the
    ''' MemberID and the compartment is blank. They feed the fill queries, and
    ''' CurrentSelectedLocation is stored with every saved scan.
    ''' </summary>
    Friend CurrentSelectedEquipmentID = String.Empty
    Friend CurrentSelectedLocation = String.Empty
    Friend CurrentSelectedLocationID = String.Empty
    Friend CurrentSelectedCompartment = String.Empty
    ''' <summary>
    ''' Holds the latest full barcode text, including its trailing carriage return; it is trimmed
    ''' before any comparison or query.
    ''' </summary>
    Friend ScanResult As String = String.Empty
    ''' <summary>
    ''' Chooses which fill query PopulateInventoryDataGrid runs. Each successful database lookup
    ''' sets it: True for a member's personal inventory, False for location equipment.
    ''' </summary>
    Friend MemberInventory As Boolean = False

    Private Sub frmInventoryCheck_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Me.Cursor = Cursors.Default

            ' Shows the scanning prompt on the main menu while this form is open.
            frmMainMenu.lblCheckInventory.Text = "Scan Equipment"

            lblCompartment.Visible = True
            lblMemberName.Visible = False
            lblLocation.Visible = True
            lblMemberID.Visible = False


            ' Header visual styles must be off, or the column header BackColor set next is
            ' ignored.
            InventoryDataGridView.EnableHeadersVisualStyles = False
            InventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ScannedInventoryDataGridView.EnableHeadersVisualStyles = False
            ScannedInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' Each timer tick puts focus back on the scan box, so scanner keystrokes keep landing
            ' there even after the user clicks elsewhere.
            FocusTimer.Enabled = True
            ScanResultTextBox.Focus()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles FocusTimer.Tick
        ScanResultTextBox.Focus()
    End Sub

    ' this event with capture the barcode and modify the text so teh system can capture the scan evrn
    Private Sub ScanResultTextBox_TextChanged(sender As Object, e As EventArgs) Handles ScanResultTextBox.TextChanged

        ' The scanner sends its characters one at a time, so this handler runs once per character.
        ' The code is handed on only when the carriage return arrives: "A123" followed by vbCr
        ' moves "A123"+vbCr to BarcodeTextBox. Clearing the box fires this handler again with
        ' empty text, which does nothing.
        Dim NewScanText As String = ScanResultTextBox.Text
        If NewScanText.Contains(vbCr) Then
            BarcodeTextBox.Text = NewScanText
            ScanResultTextBox.Text = String.Empty
            ScanResultTextBox.Focus()
        End If
    End Sub

    ' if the barcode is captures by the scan result textbox, the load it into the barcode textbox here 
    Private Sub BarcodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles BarcodeTextBox.TextChanged
        ' Typing straight into BarcodeTextBox also lands here, but nothing is done until the text
        ' contains a carriage return.
        ScanResult = BarcodeTextBox.Text

        '' clear previous selected rows on datagrid
        InventoryDataGridView.ClearSelection()

        If ScanResult.Contains(vbCr) Then
            ScanResultTextBox.Text = String.Empty
            ScanResultTextBox.Focus()
            MarkEquipmentAsScannned()
        End If

    End Sub

    ''' <summary>
    ''' Reloads the grid for the current selection, then refreshes the item count and the count of
    ''' rows already marked found.
    ''' </summary>
    Private Sub PopulateInventoryDataGrid()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' MemberInventory is a Boolean, so exactly one of these two fills runs: by location
            ' and compartment, or by the member whose MemberID is in CurrentSelectedLocationID.
            If MemberInventory = False Then
                InventoryTableAdapter.FillByLocationAndCompartment(Me.DataDemonDataSet.Inventory, GlobalCustomerID, CurrentSelectedLocationID,
                                                                   CurrentSelectedCompartment)
            End If

            If MemberInventory = True Then
                InventoryTableAdapter.FillBySelectedMember(DataDemonDataSet.Inventory, GlobalCustomerID, CurrentSelectedLocationID)
            End If

            InventoryDataGridView.ClearSelection()
            ScanResultTextBox.Focus()
            Me.Cursor = Cursors.Default
            lblItemCount.Text = "Item Count: " + InventoryDataGridView.Rows.Count.ToString
            CountFoundItems()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Inventory Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Trimming drops the scanner's carriage return, so "A123"+vbCr is compared as "A123" against
    ''' column 0 of each row. Every matching row turns green, the last match becomes the current
    ''' cell, and the found count is refreshed after each match.
    ''' </summary>
    Private Sub MarkEquipmentAsScannned()
        Try
            Dim ScanResultTrimmed As String = ScanResult.Trim()
            Dim BarcodeScanText As String = String.Empty

            Dim ItemFound As Boolean = False
            For Myrow = 0 To InventoryDataGridView.Rows.Count - 1
                BarcodeScanText = InventoryDataGridView.Rows(Myrow).Cells(0).Value
                If BarcodeScanText = ScanResultTrimmed Then
                    InventoryDataGridView.ClearSelection()
                    InventoryDataGridView.CurrentCell = InventoryDataGridView.Rows(Myrow).Cells(0)
                    InventoryDataGridView.Rows(Myrow).DefaultCellStyle.BackColor = Color.LightGreen
                    ItemFound = True
                    CountFoundItems()
                End If
            Next
            ' LookUpEquipmentFromScanResult can call back into this method after reloading the
            ' grid. On that second pass LocationTextBox is no longer empty, so a second miss only
            ' shows where the item belongs and does not reload again.
            If ItemFound = False Then
                ' equipment not found is0 / NOT in this location look items up by barcode and idientify where it is located
                ' you have to clear the location textbox to get in here through the barcodetextbox_textchagned event.
                LookUpEquipmentFromScanResult()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Checking Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Searches the database for the scanned number, first among location equipment
    ''' (PersonalInventory false, joined to EquipmentLocations), then among member inventory
    ''' (PersonalInventory true, joined to MemberInformation). If several rows match, the read loops
    ''' keep the last row's values.
    ''' </summary>
    Private Sub LookUpEquipmentFromScanResult()
        Try
            Dim ScanResultTrimmed As String = ScanResult.Trim()
            Dim EquipmentItemStringSearch As String = String.Empty
            Dim Compartment As String = String.Empty
            Dim IDNumber As String = String.Empty
            Dim Location As String = String.Empty
            Dim LocationID As String = String.Empty
            Dim MemberID As String = String.Empty
            Dim LastName As String = String.Empty
            Dim FirstName As String = String.Empty
            Dim MI As String = String.Empty
            Dim ItemFound As Boolean = False

            Dim equipmentcommand As MySqlCommand
            Dim equipmentdataread As MySqlDataReader
            Using equipmentconnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            equipmentconnection.Open()
            Dim equipmentsqlcommand As String = "SELECT Inventory.InventoryItem, Inventory.Compartment, EquipmentLocations.EquipmentLocation, EquipmentLocations.EquipmentLocationsID
                                FROM Inventory INNER JOIN EquipmentLocations ON Inventory.EquipmentLocation_LocationID = EquipmentLocations.EquipmentLocationsID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.InventoryNumber = @InventoryNumber AND PersonalInventory = false"

            equipmentcommand = New MySqlCommand(equipmentsqlcommand, equipmentconnection)
            equipmentcommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            equipmentcommand.Parameters.AddWithValue("@InventoryNumber", ScanResultTrimmed)
            ' CloseConnection makes closing the reader also close the connection. The Using block
            ' still disposes the connection when no rows came back.
            equipmentdataread = equipmentcommand.ExecuteReader(CommandBehavior.CloseConnection)
            If equipmentdataread.HasRows Then
                Do While equipmentdataread.Read
                    EquipmentItemStringSearch = equipmentdataread("InventoryItem").ToString
                    Compartment = equipmentdataread("Compartment").ToString
                    Location = equipmentdataread("EquipmentLocation").ToString
                    LocationID = equipmentdataread("EquipmentLocationsID").ToString
                Loop
                equipmentdataread.Close()
                equipmentconnection.Close()
                equipmentcommand.Dispose()
                equipmentconnection.Dispose()
                ItemFound = True
                MemberInventory = False

            End If
            End Using

            ' With a location already shown, the scan belongs somewhere else, so the user is only
            ' told where the item lives and the grid is left alone.
            If ItemFound = True And LocationTextBox.Text <> "" Then
                MessageBox.Show("Barcode: " + ScanResultTrimmed + vbCrLf + "Item: " + EquipmentItemStringSearch + vbCrLf + "Location: " + Location + vbCrLf + "Compartment: " + Compartment, "Item scanned location", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' With no location shown, the found location is adopted: the boxes and selection
            ' fields are set, the grid is loaded for that place, and the scan is matched again so
            ' the item turns green.
            If ItemFound = True AndAlso LocationTextBox.Text = "" Then
                LocationTextBox.Text = Location
                CompartmentTextBox.Text = Compartment
                lblCompartment.Visible = True
                lblMemberName.Visible = False
                lblLocation.Visible = True
                lblMemberID.Visible = False

                CurrentSelectedLocation = Location
                CurrentSelectedCompartment = Compartment
                CurrentSelectedLocationID = LocationID

                PopulateInventoryDataGrid()
                MarkEquipmentAsScannned()
            End If

            '''' if the itemfound = false check for member inventory if that fails then msgbox eqipment not found
            If ItemFound = False Then
                ' Runs only when the equipment query found nothing, so a number matching both
                ' kinds of record is always treated as location equipment.
                Dim membercommand As MySqlCommand
                Dim memberdataread As MySqlDataReader
                Using memberconnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                memberconnection.Open()
                Dim membersqlcommand As String = "SELECT Inventory.InventoryItem, Inventory.MemberInformation_MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI
                                FROM Inventory INNER JOIN MemberInformation ON Inventory.MemberInformation_MemberID = MemberInformation.MemberID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.InventoryNumber = @InventoryNumber AND PersonalInventory = true"
                membercommand = New MySqlCommand(membersqlcommand, memberconnection)
                membercommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                membercommand.Parameters.AddWithValue("@InventoryNumber", ScanResultTrimmed)
                memberdataread = membercommand.ExecuteReader(CommandBehavior.CloseConnection)

                If memberdataread.HasRows Then
                    Do While memberdataread.Read
                        EquipmentItemStringSearch = memberdataread("InventoryItem").ToString
                        MemberID = memberdataread("MemberInformation_MemberID").ToString
                        IDNumber = memberdataread("IDNumber").ToString
                        LastName = memberdataread("LastName").ToString
                        FirstName = memberdataread("FirstName").ToString
                        MI = memberdataread("MI").ToString
                    Loop
                    memberdataread.Close()
                    memberconnection.Close()
                    membercommand.Dispose()
                    memberconnection.Dispose()
                    ItemFound = True
                    MemberInventory = True

                End If
                End Using

                If ItemFound = True And LocationTextBox.Text <> "" Then
                    Dim MemberName As String = FirstName + " " + LastName + "  " + MI
                    MessageBox.Show("Barcode: " + ScanResultTrimmed + vbCrLf + "Item: " + EquipmentItemStringSearch + vbCrLf + "Member ID: " + IDNumber + vbCrLf + "Member Name: " + MemberName, "Item scanned location", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' The same boxes are reused for a member: LocationTextBox shows the member's ID
                ' number, CompartmentTextBox shows the name, and the labels are swapped to match.
                ' The MemberID goes into CurrentSelectedLocationID for FillBySelectedMember.
                If ItemFound = True AndAlso LocationTextBox.Text = "" Then
                    LocationTextBox.Text = IDNumber
                    CompartmentTextBox.Text = FirstName + " " + LastName + "  " + MI
                    lblCompartment.Visible = False
                    lblMemberName.Visible = True
                    lblLocation.Visible = False
                    lblMemberID.Visible = True

                    CurrentSelectedLocation = IDNumber
                    CurrentSelectedLocationID = MemberID
                    CurrentSelectedCompartment = ""

                    PopulateInventoryDataGrid()
                    MarkEquipmentAsScannned()
                End If
            End If
            ' ItemFound is still False only when neither query returned a row.
            If ItemFound = False Then
                MessageBox.Show("Item Scanned was not found in inventory", "Item scanned location", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loacating Inventory Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' A row counts as found only when its back colour is exactly Color.LightGreen, the value set
    ''' in MarkEquipmentAsScannned. If anything throws, the label keeps its previous text.
    ''' </summary>
    Private Sub CountFoundItems()
        Try
            Dim ItemsFoundCount As Integer = 0
            Dim BackColor As Color
            For myrow = 0 To InventoryDataGridView.Rows.Count - 1
                BackColor = InventoryDataGridView.Rows(myrow).DefaultCellStyle.BackColor
                If BackColor = Color.LightGreen Then
                    ItemsFoundCount = ItemsFoundCount + 1
                End If
            Next
            lblItemsFound.Text = "Items Found: " + ItemsFoundCount.ToString
        Catch
        End Try
    End Sub

    Private Sub InventoryDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles InventoryDataGridView.CellDoubleClick
        Try
            ' The row comes from the event arguments; a header double-click does nothing.
            If e.RowIndex < 0 Then Exit Sub
            Dim MyRow As Integer = e.RowIndex
            Dim myComment As String
            ' InputBox returns an empty string on Cancel, so cancelling clears the row's comment.
            ' Column 3 is the comment that SaveScannedEquipment stores.
            myComment = InputBox("Edit Comment", "Scanned Inventory")
            InventoryDataGridView.Rows(MyRow).Cells(3).Value = myComment

        Catch
        End Try
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            ' SaveScannedEquipment shows and swallows its own errors. Rows still marked green
            ' afterwards mean the save failed, so the form is left as it is.
            SaveScannedEquipment()
            For Each SavedRow As DataGridViewRow In InventoryDataGridView.Rows
                If SavedRow.DefaultCellStyle.BackColor = Color.LightGreen Then Exit Sub
            Next
            ' After a successful save the boxes are cleared and the compartment is set to "none",
            ' while the location ID is kept. The grid is then refilled with that pair, and because
            ' LocationTextBox is now empty, the next unmatched scan adopts a new location.
            LocationTextBox.Text = ""
            CompartmentTextBox.Text = ""
            ScanResultTextBox.Text = ""
            BarcodeTextBox.Text = ""
            CurrentSelectedCompartment = "none"
            MemberInventory = False

            PopulateInventoryDataGrid()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Asks about saving only when at least one row is green. Answering No discards the scans, and
    ''' either answer lets the close go ahead.
    ''' </summary>
    Private Sub AutoSaveScannedEquipmet()
        Try
            Dim DoSave As Boolean = False
            Dim BackColor As Color
            For myrow = 0 To InventoryDataGridView.Rows.Count - 1
                BackColor = InventoryDataGridView.Rows(myrow).DefaultCellStyle.BackColor
                If BackColor = Color.LightGreen Then
                    DoSave = True
                End If
            Next

            If DoSave = True Then
                Dim msg = MessageBox.Show("Would you like to save your scanned equipment?", "SAVE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If msg = DialogResult.Yes Then
                    SaveScannedEquipment()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one scan record per green row. All records share one timestamp, the current user,
    ''' "YES" and CurrentSelectedLocation, with the equipment ID from column 0, the item number from
    ''' column 6 (converted with CInt) and the comment from column 3.
    ''' </summary>
    Private Sub SaveScannedEquipment()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim SaveScanDateTime As DateTime = Now()
            Dim InventoryItem As String = String.Empty
            Dim EquipmentID As String = String.Empty
            Dim Comments As String = String.Empty
            Dim validated As String = "YES"

            For Myrow = 0 To InventoryDataGridView.Rows.Count - 1
                EquipmentID = InventoryDataGridView.Rows(Myrow).Cells(0).Value
                InventoryItem = InventoryDataGridView.Rows(Myrow).Cells(6).Value
                Comments = InventoryDataGridView.Rows(Myrow).Cells(3).Value
                Dim BackColor As Color
                BackColor = InventoryDataGridView.Rows(Myrow).DefaultCellStyle.BackColor
                If BackColor = Color.LightGreen Then
                    ScannedInventoryTableAdapter.InsertScan(GlobalCustomerID, CInt(InventoryItem), EquipmentID, CurrentUser, SaveScanDateTime, Comments, validated, CurrentSelectedLocation)
                End If
            Next
            ' Reached only if every insert succeeded. An exception jumps past this refill, so the
            ' rows stay green and SaveButton_Click treats the save as failed; inserts made before
            ' the exception are not undone here.
            PopulateInventoryDataGrid()
            Me.Refresh()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Scanned Inventory and Comments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub InventoryTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles InventoryTabControl.SelectedIndexChanged
        Try
            ' Tab 1 shows the scan history for the item in the current grid row, keyed by column
            ' 6. If no row is current, the exception is caught and only the cursor is reset.
            If InventoryTabControl.SelectedIndex = 1 Then
                Me.Cursor = Cursors.WaitCursor
                Dim InvItem As String = InventoryDataGridView.Rows(InventoryDataGridView.CurrentRow.Index).Cells(6).Value

                ScannedInventoryTableAdapter.Fill(DataDemonDataSet.ScannedInventory, GlobalCustomerID, InvItem)
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' when user press X it triggers these two events
    Private Sub frm_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        ' Runs before the form closes, so unsaved green rows can still be saved.
        AutoSaveScannedEquipmet()
    End Sub

    Private Sub frm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Releases the form's controls and table adapters once it has closed.
            Me.Dispose()
        Catch
        End Try
    End Sub
End Class
