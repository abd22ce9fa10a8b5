' Looks up a typed or scanned code across six inventory tables for the logged-in customer and
' shows the first match in the form's text boxes. Text arrives in SearchTextBox; once it holds a
' carriage return, or the search button is pressed, the trimmed text goes into ScanResult and the
' six search methods run in a fixed order: equipment, member-assigned equipment, then SCBA packs,
' cylinders, masks and batteries. They share ScanResult and the ItemFound flag. Each method clears
' every display box, queries only while ItemFound is still False, and sets it True when its query
' returns rows, so later methods skip. If nothing matches, the inventory number box reads ITEM NOT
' FOUND.
Imports MySql.Data.MySqlClient

''' <summary>
''' The search methods pass results only through ScanResult, ItemFound and the display text boxes,
''' not through return values, so the call order in the two search handlers is part of the logic.
''' </summary>
Public Class frmFindInventoryItem


    'USER VARIABLES
    '==============

    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Field initialisers run when the form instance is constructed, so this value and the
    ''' connection string above are copies of the login form's values at that moment. Every query in
    ''' this form filters on Customers_CustomerID equal to this value.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend EquipmentMaintButtonEdit As Boolean = frmLogin.EquipmentMaintButtonEdit
    Friend CurrentItemIndex As Integer
    ''' <summary>
    ''' Read as text once, at construction, so later changes to the login combo box are not
    ''' reflected here.
    ''' </summary>
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend AddNewMaintenance As Boolean = False
    ''' <summary>
    ''' These three fields and the one below have an initial value but no As clause, and field
    ''' declarations get no type inference, so they are typed Object holding an empty string.
    ''' </summary>
    Friend CurrentSelectedEquipmentID = String.Empty
    Friend CurrentSelectedLocation = String.Empty
    Friend CurrentSelectedLocationID = String.Empty
    Friend CurrentSelectedCompartment = String.Empty
    ''' <summary>
    ''' The trimmed search text that every search method uses as its query parameter; it is set just
    ''' before the chain runs.
    ''' </summary>
    Friend ScanResult As String = String.Empty
    Friend MemberInventory As Boolean = False
    ''' <summary>
    ''' Set False before each search run. The first search method whose query returns rows sets it
    ''' True, and every later method in the chain then skips both its clearing and its query.
    ''' </summary>
    Friend ItemFound As Boolean = False

    ''' <summary>
    ''' Enabling the focus timer makes the search box keep regaining focus, so scan input lands
    ''' there without the user clicking into it first.
    ''' </summary>
    Private Sub frmFindInventoryItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            FocusTimer.Enabled = True
            SearchTextBox.Focus()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on each FocusTimer tick once the load handler has enabled it. Focus goes back to
    ''' SearchTextBox every time, so focus moved to another control is pulled back on the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles FocusTimer.Tick
        SearchTextBox.Focus()
    End Sub
    Private Sub SearchTextBox_TextChanged(sender As Object, e As EventArgs) Handles SearchTextBox.TextChanged

        ' Each search method catches and reports its own errors, so this outer handler only
        ' discards, without a message, whatever escapes them.
        Try
            ' TextChanged fires for every character, so nothing runs until a carriage return is
            ' present. Text entered without one waits for the search button.
            If SearchTextBox.Text.Contains(vbCr) Then
                ' Trim strips the carriage return and any surrounding spaces, so " A123" followed
                ' by vbCr becomes "A123". That exact value is compared against the code and serial
                ' number columns.
                ScanResult = SearchTextBox.Text.Trim

                ' Reset here so a match from the previous scan does not make every method in this
                ' run skip.
                ItemFound = False
                ' Order matters. Each method only searches while ItemFound is False, so a code
                ' present in two tables shows only the row from the earlier table in this list.
                SearchEquipmentInventory()
                SearchMemberInventory()
                SearchScbaPackInventory()
                SearchScbaCylinderInventory()
                SearchScbaMaskInventory()
                SearchScbaBatteryInventory()
                ' ItemFound is still False here when every query returned no rows, when ScanResult
                ' was empty, or when every query failed. Each method has already cleared all the
                ' boxes, so only this message is left showing.
                If ItemFound = False Then
                    InventoryNumberTextBox.Text = "ITEM NOT FOUND"
                End If


                ' Clearing the box raises TextChanged again, but the empty text holds no carriage
                ' return, so no second search starts. The box is then ready for the next scan.
                SearchTextBox.Text = ""
                SearchTextBox.Focus()

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same chain as the carriage-return path. An empty box leaves ScanResult empty, so no
    ''' queries run and ITEM NOT FOUND is shown.
    ''' </summary>
    Private Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        Try
            ' Unlike the TextChanged path, no carriage return is required; Trim still removes
            ' surrounding whitespace before the value becomes the query parameter.
            ScanResult = SearchTextBox.Text.Trim

            ItemFound = False
            SearchEquipmentInventory()
            SearchMemberInventory()
            SearchScbaPackInventory()
            SearchScbaCylinderInventory()
            SearchScbaMaskInventory()
            SearchScbaBatteryInventory()
            If ItemFound = False Then
                InventoryNumberTextBox.Text = "ITEM NOT FOUND"
            End If


            ' Clearing the box also fires TextChanged, which does nothing because the text is
            ' empty.
            SearchTextBox.Text = ""
            SearchTextBox.Focus()

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Finds non-personal inventory rows whose inventory number or serial number equals ScanResult,
    ''' joined to their equipment location for the location box. Because the join is INNER, an item
    ''' whose location ID has no matching EquipmentLocations row is not found here.
    ''' </summary>
    Private Sub SearchEquipmentInventory()

        Try
            ' Skipped entirely once an earlier step has matched, which keeps the earlier match's
            ' boxes from being cleared.
            If ItemFound = False Then
                Me.Cursor = Cursors.WaitCursor
                ' Every display box is cleared first, so fields that the matching table does not
                ' fill stay blank instead of showing a previous result.
                InventoryNumberTextBox.Text = String.Empty
                ItemTextBox.Text = String.Empty
                LocationTextBox.Text = String.Empty
                CompartmentTextBox.Text = String.Empty
                ManufactureTextBox.Text = String.Empty
                ModelTextBox.Text = String.Empty
                SerialNumberTextBox.Text = String.Empty
                SizeTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty
                CommentsTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty

                ' An empty ScanResult leaves the boxes cleared and ItemFound False without
                ' touching the database.
                If ScanResult <> "" Then
                    Dim MysqlConnection4 As MySql.Data.MySqlClient.MySqlConnection
                    Dim MysqlCommand4 As MySql.Data.MySqlClient.MySqlCommand
                    Dim MyDataReader4 As MySql.Data.MySqlClient.MySqlDataReader
                    Dim SqlQuery4 As String

                    MysqlConnection4 = New MySql.Data.MySqlClient.MySqlConnection
                    MysqlConnection4.ConnectionString = MysqlDatabaseConnectionString
                    ' Each search method opens its own connection, so a code that matches nowhere
                    ' causes six separate connections and queries in turn.
                    MysqlConnection4.Open()

                    ' The parameters keep the customer ID and scanned text out of the SQL text.
                    ' The same @ScanResult value is compared with both InventoryNumber and
                    ' SerialNumber. PersonalInventory = false leaves member-assigned items to the
                    ' next method.
                    SqlQuery4 = "SELECT Inventory.InventoryItem, Inventory.InventoryNumber, Inventory.Compartment, Inventory.Manufacturer, Inventory.ModelNumber, 
                                Inventory.SerialNumber, Inventory.Size, Inventory.Notes, Inventory.InserviceDate, Inventory.DateManufactured, Inventory.ExpirationDate, 
                                EquipmentLocations.EquipmentLocation, EquipmentLocations.EquipmentLocationsID
                                FROM Inventory INNER JOIN EquipmentLocations ON Inventory.EquipmentLocation_LocationID = EquipmentLocations.EquipmentLocationsID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND (Inventory.InventoryNumber = @ScanResult OR Inventory.SerialNumber = @ScanResult) AND PersonalInventory = false"

                    MysqlCommand4 = New MySql.Data.MySqlClient.MySqlCommand(SqlQuery4, MysqlConnection4)
                    MysqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    MysqlCommand4.Parameters.AddWithValue("@ScanResult", ScanResult)
                    ' CloseConnection ties the connection to the reader, so closing the reader
                    ' below also closes the connection, and the explicit Close after it has no
                    ' further effect.
                    MyDataReader4 = MysqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)

                    ' HasRows is checked first so that ItemFound is set only when at least one row
                    ' matched.
                    If MyDataReader4.HasRows Then
                        ' Columns are read by position, so the indexes must follow the SELECT
                        ' list: 0 item, 1 inventory number, 2 compartment, 3 manufacturer, 4
                        ' model, 5 serial, 6 size, 7 notes, 8 to 10 dates, 11 location name. If
                        ' several rows match, each pass overwrites the boxes, so the last row read
                        ' is the one left showing.
                        While (MyDataReader4.Read())
                            InventoryNumberTextBox.Text = MyDataReader4.GetValue(1).ToString
                            ItemTextBox.Text = MyDataReader4.GetValue(0).ToString
                            LocationTextBox.Text = MyDataReader4.GetValue(11).ToString
                            CompartmentTextBox.Text = MyDataReader4.GetValue(2).ToString
                            ManufactureTextBox.Text = MyDataReader4.GetValue(3).ToString
                            ModelTextBox.Text = MyDataReader4.GetValue(4).ToString
                            SerialNumberTextBox.Text = MyDataReader4.GetValue(5).ToString
                            SizeTextBox.Text = MyDataReader4.GetValue(6).ToString
                            CommentsTextBox.Text = MyDataReader4.GetValue(7).ToString
                            ' The MM/dd/yyyy pattern renders a date as a two-digit month, a
                            ' two-digit day and a four-digit year, separated by slashes.
                            InserviceDateTextBox.Text = Format(MyDataReader4.GetValue(8), "MM/dd/yyyy")
                            DateManufacturedTextBox.Text = Format(MyDataReader4.GetValue(9), "MM/dd/yyyy")
                            ExpirationDateTextBox.Text = Format(MyDataReader4.GetValue(10), "MM/dd/yyyy")

                        End While
                        ItemFound = True
                    End If
                    MyDataReader4.Close()
                    MysqlConnection4.Close()
                    MysqlCommand4.Dispose()
                    MysqlConnection4.Dispose()
                End If
            End If

            ' The cursor is reset on every normal path, including when the method was skipped; the
            ' Catch below resets it as well.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' After a failure ItemFound stays False, so the remaining search methods still run
            ' once the message is dismissed.
            MessageBox.Show(ex.Message, "Equipment Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Performs the same lookup for personal inventory (PersonalInventory = true), joined to the
    ''' member record instead of a location, and shows the member in the location box.
    ''' </summary>
    Private Sub SearchMemberInventory()

        Try
            If ItemFound = False Then
                Me.Cursor = Cursors.WaitCursor
                InventoryNumberTextBox.Text = String.Empty
                ItemTextBox.Text = String.Empty
                LocationTextBox.Text = String.Empty
                CompartmentTextBox.Text = String.Empty
                ManufactureTextBox.Text = String.Empty
                ModelTextBox.Text = String.Empty
                SerialNumberTextBox.Text = String.Empty
                SizeTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty
                CommentsTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty

                If ScanResult <> "" Then
                    Dim MysqlConnection4 As MySql.Data.MySqlClient.MySqlConnection
                    Dim MysqlCommand4 As MySql.Data.MySqlClient.MySqlCommand
                    Dim MyDataReader4 As MySql.Data.MySqlClient.MySqlDataReader
                    Dim SqlQuery4 As String

                    MysqlConnection4 = New MySql.Data.MySqlClient.MySqlConnection
                    MysqlConnection4.ConnectionString = MysqlDatabaseConnectionString
                    MysqlConnection4.Open()

                    ' The INNER JOIN excludes rows whose MemberInformation_MemberID has no
                    ' matching MemberInformation row. Position 11, the member ID itself, is
                    ' selected but never displayed.
                    SqlQuery4 = "SELECT Inventory.InventoryItem, Inventory.InventoryNumber, Inventory.Compartment, Inventory.Manufacturer, Inventory.ModelNumber, 
                                Inventory.SerialNumber, Inventory.Size, Inventory.Notes, Inventory.InserviceDate, Inventory.DateManufactured, Inventory.ExpirationDate, 
                                Inventory.MemberInformation_MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI
                                FROM Inventory INNER JOIN MemberInformation ON Inventory.MemberInformation_MemberID = MemberInformation.MemberID
                                WHERE Inventory.Customers_CustomerID = @CustomerID AND (Inventory.InventoryNumber = @ScanResult OR Inventory.SerialNumber = @ScanResult) AND PersonalInventory = true"

                    MysqlCommand4 = New MySql.Data.MySqlClient.MySqlCommand(SqlQuery4, MysqlConnection4)
                    MysqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    MysqlCommand4.Parameters.AddWithValue("@ScanResult", ScanResult)
                    MyDataReader4 = MysqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)

                    If MyDataReader4.HasRows Then
                        While (MyDataReader4.Read())
                            InventoryNumberTextBox.Text = MyDataReader4.GetValue(1).ToString
                            ItemTextBox.Text = MyDataReader4.GetValue(0).ToString
                            ' This query has no location column, so the location box is filled
                            ' from the member fields further down instead.
                            CompartmentTextBox.Text = MyDataReader4.GetValue(2).ToString
                            ManufactureTextBox.Text = MyDataReader4.GetValue(3).ToString
                            ModelTextBox.Text = MyDataReader4.GetValue(4).ToString
                            SerialNumberTextBox.Text = MyDataReader4.GetValue(5).ToString
                            SizeTextBox.Text = MyDataReader4.GetValue(6).ToString
                            CommentsTextBox.Text = MyDataReader4.GetValue(7).ToString
                            InserviceDateTextBox.Text = Format(MyDataReader4.GetValue(8), "MM/dd/yyyy")
                            DateManufacturedTextBox.Text = Format(MyDataReader4.GetValue(9), "MM/dd/yyyy")
                            ExpirationDateTextBox.Text = Format(MyDataReader4.GetValue(10), "MM/dd/yyyy")

                            Dim IdNumber As String = MyDataReader4.GetValue(12).ToString
                            Dim LastName As String = MyDataReader4.GetValue(13).ToString
                            Dim FirstName As String = MyDataReader4.GetValue(14).ToString
                            Dim Mi As String = MyDataReader4.GetValue(15).ToString

                            ' Builds the holder text as ID number, two spaces, then first name,
                            ' last name and middle initial separated by single spaces. For
                            ' example, ID 7, first name A, last name B and initial C give "7  A B
                            ' C". An empty initial leaves a trailing space.
                            LocationTextBox.Text = IdNumber & "  " & FirstName & " " & LastName & " " & Mi
                        End While
                        ItemFound = True
                    End If
                    MyDataReader4.Close()
                    MysqlConnection4.Close()
                    MysqlCommand4.Dispose()
                    MysqlConnection4.Dispose()
                End If
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Member Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Searches SCBA packs by Barcode or SerialNumber, with no personal-inventory filter. Nothing
    ''' fills the compartment, size, notes or manufacture date boxes here, so they stay blank after
    ''' the clearing step.
    ''' </summary>
    Private Sub SearchScbaPackInventory()

        Try
            If ItemFound = False Then
                Me.Cursor = Cursors.WaitCursor
                InventoryNumberTextBox.Text = String.Empty
                ItemTextBox.Text = String.Empty
                LocationTextBox.Text = String.Empty
                CompartmentTextBox.Text = String.Empty
                ManufactureTextBox.Text = String.Empty
                ModelTextBox.Text = String.Empty
                SerialNumberTextBox.Text = String.Empty
                SizeTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty
                CommentsTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty

                ' As in the other search methods, an empty scan skips the query, so ItemFound
                ' stays False and the chain moves on.
                If ScanResult <> "" Then
                    Dim MysqlConnection4 As MySql.Data.MySqlClient.MySqlConnection
                    Dim MysqlCommand4 As MySql.Data.MySqlClient.MySqlCommand
                    Dim MyDataReader4 As MySql.Data.MySqlClient.MySqlDataReader
                    Dim SqlQuery4 As String

                    MysqlConnection4 = New MySql.Data.MySqlClient.MySqlConnection
                    MysqlConnection4.ConnectionString = MysqlDatabaseConnectionString
                    MysqlConnection4.Open()

                    ' Loacation is the column name as it appears in this query. The positions read
                    ' below follow this list: 0 pack number, 1 barcode, 2 manufacturer, 3 model, 4
                    ' serial, 5 location, 6 in-service date, 7 scheduled retire date.
                    SqlQuery4 = "SELECT PackNumber, Barcode, Manufacturer, Model, SerialNumber, Loacation, InserviceDate, ScheduledRetireDate 
                                          FROM ScbaPackInventory
                                         WHERE Customers_CustomerID = @CustomerID AND (Barcode = @ScanResult OR SerialNumber = @ScanResult)"

                    MysqlCommand4 = New MySql.Data.MySqlClient.MySqlCommand(SqlQuery4, MysqlConnection4)
                    MysqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    MysqlCommand4.Parameters.AddWithValue("@ScanResult", ScanResult)
                    MyDataReader4 = MysqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)

                    If MyDataReader4.HasRows Then
                        While (MyDataReader4.Read())
                            ' The barcode goes into the inventory number box, so a hit shows the
                            ' barcode there even when the match was on serial number.
                            InventoryNumberTextBox.Text = MyDataReader4.GetValue(1).ToString
                            ' The pack number gets a label and two spaces in front; pack number 12
                            ' shows as "SCBA Pack Number  12".
                            ItemTextBox.Text = "SCBA Pack Number  " & MyDataReader4.GetValue(0).ToString
                            LocationTextBox.Text = MyDataReader4.GetValue(5).ToString
                            ManufactureTextBox.Text = MyDataReader4.GetValue(2).ToString
                            ModelTextBox.Text = MyDataReader4.GetValue(3).ToString
                            SerialNumberTextBox.Text = MyDataReader4.GetValue(4).ToString
                            InserviceDateTextBox.Text = Format(MyDataReader4.GetValue(6), "MM/dd/yyyy")
                            ' The scheduled retire date is shown in the expiration date box.
                            ExpirationDateTextBox.Text = Format(MyDataReader4.GetValue(7), "MM/dd/yyyy")

                        End While
                        ItemFound = True
                    End If
                    MyDataReader4.Close()
                    MysqlConnection4.Close()
                    MysqlCommand4.Dispose()
                    MysqlConnection4.Dispose()
                End If
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "SCBA Pack Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as the pack search, against ScbaCylinderInventory. It uses the same
    ''' column positions and leaves the compartment, size, notes and manufacture date boxes blank.
    ''' </summary>
    Private Sub SearchScbaCylinderInventory()

        Try
            If ItemFound = False Then
                Me.Cursor = Cursors.WaitCursor
                InventoryNumberTextBox.Text = String.Empty
                ItemTextBox.Text = String.Empty
                LocationTextBox.Text = String.Empty
                CompartmentTextBox.Text = String.Empty
                ManufactureTextBox.Text = String.Empty
                ModelTextBox.Text = String.Empty
                SerialNumberTextBox.Text = String.Empty
                SizeTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty
                CommentsTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty

                If ScanResult <> "" Then
                    Dim MysqlConnection4 As MySql.Data.MySqlClient.MySqlConnection
                    Dim MysqlCommand4 As MySql.Data.MySqlClient.MySqlCommand
                    Dim MyDataReader4 As MySql.Data.MySqlClient.MySqlDataReader
                    Dim SqlQuery4 As String

                    MysqlConnection4 = New MySql.Data.MySqlClient.MySqlConnection
                    MysqlConnection4.ConnectionString = MysqlDatabaseConnectionString
                    MysqlConnection4.Open()

                    ' The column list matches the pack query position for position, so the reads
                    ' below use the same indexes.
                    SqlQuery4 = "SELECT CylinderNumber, Barcode, Manufacturer, Model, SerialNumber, Loacation, InserviceDate, ScheduledRetireDate 
                                          FROM ScbaCylinderInventory
                                         WHERE Customers_CustomerID = @CustomerID AND (Barcode = @ScanResult OR SerialNumber = @ScanResult)"

                    MysqlCommand4 = New MySql.Data.MySqlClient.MySqlCommand(SqlQuery4, MysqlConnection4)
                    MysqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    MysqlCommand4.Parameters.AddWithValue("@ScanResult", ScanResult)
                    MyDataReader4 = MysqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)

                    If MyDataReader4.HasRows Then
                        While (MyDataReader4.Read())
                            InventoryNumberTextBox.Text = MyDataReader4.GetValue(1).ToString
                            ' Labelled the same way as packs; cylinder number 3 shows as "SCBA
                            ' Cylinder Number  3".
                            ItemTextBox.Text = "SCBA Cylinder Number  " & MyDataReader4.GetValue(0).ToString
                            LocationTextBox.Text = MyDataReader4.GetValue(5).ToString
                            ManufactureTextBox.Text = MyDataReader4.GetValue(2).ToString
                            ModelTextBox.Text = MyDataReader4.GetValue(3).ToString
                            SerialNumberTextBox.Text = MyDataReader4.GetValue(4).ToString
                            InserviceDateTextBox.Text = Format(MyDataReader4.GetValue(6), "MM/dd/yyyy")
                            ExpirationDateTextBox.Text = Format(MyDataReader4.GetValue(7), "MM/dd/yyyy")

                        End While
                        ItemFound = True
                    End If
                    MyDataReader4.Close()
                    MysqlConnection4.Close()
                    MysqlCommand4.Dispose()
                    MysqlConnection4.Dispose()
                End If
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "SCBA Cylinder Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern against ScbaMaskInventory, except that Size sits at position 6,
    ''' which moves the two dates to positions 7 and 8.
    ''' </summary>
    Private Sub SearchScbaMaskInventory()

        Try
            If ItemFound = False Then
                Me.Cursor = Cursors.WaitCursor
                InventoryNumberTextBox.Text = String.Empty
                ItemTextBox.Text = String.Empty
                LocationTextBox.Text = String.Empty
                CompartmentTextBox.Text = String.Empty
                ManufactureTextBox.Text = String.Empty
                ModelTextBox.Text = String.Empty
                SerialNumberTextBox.Text = String.Empty
                SizeTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty
                CommentsTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty

                If ScanResult <> "" Then
                    Dim MysqlConnection4 As MySql.Data.MySqlClient.MySqlConnection
                    Dim MysqlCommand4 As MySql.Data.MySqlClient.MySqlCommand
                    Dim MyDataReader4 As MySql.Data.MySqlClient.MySqlDataReader
                    Dim SqlQuery4 As String

                    MysqlConnection4 = New MySql.Data.MySqlClient.MySqlConnection
                    MysqlConnection4.ConnectionString = MysqlDatabaseConnectionString
                    MysqlConnection4.Open()

                    ' Size comes right after Loacation here, so the reads below must use 6 for
                    ' size and 7 and 8 for the dates, not the pack search's 6 and 7.
                    SqlQuery4 = "SELECT MaskNumber, Barcode, Manufacturer, Model, SerialNumber, Loacation, Size, InserviceDate, ScheduledRetireDate 
                                          FROM ScbaMaskInventory
                                         WHERE Customers_CustomerID = @CustomerID AND (Barcode = @ScanResult OR SerialNumber = @ScanResult)"

                    MysqlCommand4 = New MySql.Data.MySqlClient.MySqlCommand(SqlQuery4, MysqlConnection4)
                    MysqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    MysqlCommand4.Parameters.AddWithValue("@ScanResult", ScanResult)
                    MyDataReader4 = MysqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)

                    If MyDataReader4.HasRows Then
                        While (MyDataReader4.Read())
                            InventoryNumberTextBox.Text = MyDataReader4.GetValue(1).ToString
                            ItemTextBox.Text = "SCBA Mask Number  " & MyDataReader4.GetValue(0).ToString
                            LocationTextBox.Text = MyDataReader4.GetValue(5).ToString
                            ManufactureTextBox.Text = MyDataReader4.GetValue(2).ToString
                            ModelTextBox.Text = MyDataReader4.GetValue(3).ToString
                            SerialNumberTextBox.Text = MyDataReader4.GetValue(4).ToString
                            ' Size is the only box filled here that the other SCBA searches leave
                            ' blank; compartment, notes and manufacture date still stay empty.
                            SizeTextBox.Text = MyDataReader4.GetValue(6).ToString
                            InserviceDateTextBox.Text = Format(MyDataReader4.GetValue(7), "MM/dd/yyyy")
                            ExpirationDateTextBox.Text = Format(MyDataReader4.GetValue(8), "MM/dd/yyyy")

                        End While
                        ItemFound = True
                    End If
                    MyDataReader4.Close()
                    MysqlConnection4.Close()
                    MysqlCommand4.Dispose()
                    MysqlConnection4.Dispose()
                End If
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "SCBA Cylinder Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Last step of the chain, using the same pattern as the pack search against
    ''' ScbaBatteryInventory. A code not matched here ends the chain with ItemFound False.
    ''' </summary>
    Private Sub SearchScbaBatteryInventory()

        Try
            If ItemFound = False Then
                Me.Cursor = Cursors.WaitCursor
                InventoryNumberTextBox.Text = String.Empty
                ItemTextBox.Text = String.Empty
                LocationTextBox.Text = String.Empty
                CompartmentTextBox.Text = String.Empty
                ManufactureTextBox.Text = String.Empty
                ModelTextBox.Text = String.Empty
                SerialNumberTextBox.Text = String.Empty
                SizeTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty
                CommentsTextBox.Text = String.Empty
                InserviceDateTextBox.Text = String.Empty
                DateManufacturedTextBox.Text = String.Empty
                ExpirationDateTextBox.Text = String.Empty

                If ScanResult <> "" Then
                    Dim MysqlConnection4 As MySql.Data.MySqlClient.MySqlConnection
                    Dim MysqlCommand4 As MySql.Data.MySqlClient.MySqlCommand
                    Dim MyDataReader4 As MySql.Data.MySqlClient.MySqlDataReader
                    Dim SqlQuery4 As String

                    MysqlConnection4 = New MySql.Data.MySqlClient.MySqlConnection
                    MysqlConnection4.ConnectionString = MysqlDatabaseConnectionString
                    MysqlConnection4.Open()

                    ' The columns are the same as in the pack query, so positions 0 to 7 map to
                    ' the boxes exactly as in the pack search.
                    SqlQuery4 = "SELECT BatteryNumber, Barcode, Manufacturer, Model, SerialNumber, Loacation, InserviceDate, ScheduledRetireDate 
                                          FROM ScbaBatteryInventory
                                         WHERE Customers_CustomerID = @CustomerID AND (Barcode = @ScanResult OR SerialNumber = @ScanResult)"

                    MysqlCommand4 = New MySql.Data.MySqlClient.MySqlCommand(SqlQuery4, MysqlConnection4)
                    MysqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    MysqlCommand4.Parameters.AddWithValue("@ScanResult", ScanResult)
                    MyDataReader4 = MysqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)

                    If MyDataReader4.HasRows Then
                        While (MyDataReader4.Read())
                            InventoryNumberTextBox.Text = MyDataReader4.GetValue(1).ToString
                            ItemTextBox.Text = "SCBA Battery Number  " & MyDataReader4.GetValue(0).ToString
                            LocationTextBox.Text = MyDataReader4.GetValue(5).ToString
                            ManufactureTextBox.Text = MyDataReader4.GetValue(2).ToString
                            ModelTextBox.Text = MyDataReader4.GetValue(3).ToString
                            SerialNumberTextBox.Text = MyDataReader4.GetValue(4).ToString
                            InserviceDateTextBox.Text = Format(MyDataReader4.GetValue(6), "MM/dd/yyyy")
                            ExpirationDateTextBox.Text = Format(MyDataReader4.GetValue(7), "MM/dd/yyyy")

                        End While
                        ' Whether this is set here decides whether the caller writes ITEM NOT
                        ' FOUND.
                        ItemFound = True
                    End If
                    MyDataReader4.Close()
                    MysqlConnection4.Close()
                    MysqlCommand4.Dispose()
                    MysqlConnection4.Dispose()
                End If
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "SCBA Cylinder Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the form closes and disposes it through the base form; any exception from
    ''' disposal is discarded.
    ''' </summary>
    Private Sub frmFindInventoryItem_closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed

        Try
            MyBase.Dispose()
        Catch
        End Try
    End Sub

End Class
