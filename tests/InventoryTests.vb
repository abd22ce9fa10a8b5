Imports System.Reflection
Imports Data_Demon

'Equipment inventory, stock room and checklists: the forms driven as the program joins them.
Public Class InventoryTests
    Implements IDisposable

    'Each test starts with fresh forms: the open ones are closed and the default instances dropped (the forms
    'copy the login's customer and stock room when they are made).
    Public Sub Dispose() Implements IDisposable.Dispose
        'a form's closing code may show a message of its own
        Using watcher As New DialogWatcher()
            ' The open forms are copied into a list first, because each Close takes its form out
            ' of Application.OpenForms while the loop is still walking it. DialogResult is set to
            ' Cancel before Close, so a form that was shown with ShowDialog ends its modal call as
            ' cancelled.
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                f.DialogResult = DialogResult.Cancel
                f.Close()
            Next
            ' The close messages, and any message box that a closing handler shows, are processed
            ' here while the watcher is still in scope to answer them.
            Application.DoEvents()
        End Using
        ' Every instance field of MyForms whose type is a Form is visited by reflection. The login
        ' and main menu instances are kept, so NewDepartment writes each test's rights and stock
        ' room onto the same login instance.
        Dim forms = Data_Demon.My.MyProject.Forms
        For Each field In GetType(Data_Demon.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            If GetType(Form).IsAssignableFrom(field.FieldType) AndAlso field.Name <> "m_frmLogin" AndAlso field.Name <> "m_frmMainMenu" Then
                Dim f = CType(field.GetValue(forms), Form)
                If f IsNot Nothing Then
                    ' Each instance is disposed and its field set to Nothing, so the next read of
                    ' My.Forms builds a new form from the current login values.
                    f.Dispose()
                    field.SetValue(forms, Nothing)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Calls the protected OnClick through reflection, which runs the Click handlers even on
    ''' controls such as picture boxes that have no PerformClick. If a handler shows a modal dialog,
    ''' this call does not return until the dialog closes, so Answers or the watcher must deal with
    ''' it.
    ''' </summary>
    Private Shared Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Finds the protected DataGridView method named by eventMethod (for example "OnCellClick")
    ''' whose only parameter is a DataGridViewCellEventArgs, and invokes it with the given column
    ''' and row indexes. A name with no such overload makes GetMethod return Nothing, and the Invoke
    ''' then throws.
    ''' </summary>
    Private Shared Sub Raise(grid As DataGridView, eventMethod As String, column As Integer, row As Integer)
        GetType(DataGridView).GetMethod(eventMethod, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(DataGridViewCellEventArgs)}, Nothing).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Keeps the message loop running for about ms milliseconds, in 20 ms sleeps, so timers and
    ''' posted messages get to run. Pump(800), for example, spans about eight ticks of the 100 ms
    ''' Answers timer.
    ''' </summary>
    Private Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Answers the program's InputBoxes (a plain Form with a TextBox and OK) in turn, and runs an action on a
    'modal form of the program once it shows.
    Private Class Answers
        Implements IDisposable
        ''' <summary>
        ''' A Windows Forms timer raises Tick on the UI thread, and it does so even inside a
        ''' ShowDialog loop. That lets Poll reach a dialog while the test's own call is still
        ''' blocked in it.
        ''' </summary>
        Private WithEvents tick As New Timer With {.Interval = 100}
        ''' <summary>
        ''' First in, first out: the first InputBox shown receives the first string that was passed
        ''' to the constructor.
        ''' </summary>
        Public ReadOnly Inputs As New Queue(Of String)
        ''' <summary>
        ''' Keyed by the form's type name, with one action per name. A second WhenShown for the same
        ''' name replaces an action that has not run yet.
        ''' </summary>
        Private ReadOnly actions As New Dictionary(Of String, Action(Of Form))
        'What an action threw (an assertion included); raised again when the answers end.
        Public ReadOnly Errors As New List(Of Exception)

        Public Sub New(ParamArray inputs() As String)
            For Each s In inputs
                Me.Inputs.Enqueue(s)
            Next
            ' The timer starts at construction, so a dialog shown at any point inside the Using
            ' block is handled.
            tick.Start()
        End Sub

        ''' <summary>
        ''' The action must be registered before the click that opens the dialog, because that click
        ''' blocks until the dialog closes. The action runs on the first tick that finds a visible
        ''' form of that type name.
        ''' </summary>
        Public Sub WhenShown(formName As String, action As Action(Of Form))
            actions(formName) = action
        End Sub

        ''' <summary>
        ''' Runs on each tick. The open forms are copied into a list because an action may open or
        ''' close forms while the loop runs.
        ''' </summary>
        Private Sub Poll(sender As Object, e As EventArgs) Handles tick.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                ' Only visible forms are handled, so a form that is loaded but hidden is left
                ' alone.
                If Not f.Visible Then Continue For
                ' Only a form whose type is exactly Form, and not a subclass, is treated as an
                ' InputBox. The program's own forms are subclasses, so they fall through to the
                ' action lookup. Once Inputs is empty, a plain Form goes to the lookup as well.
                If f.GetType() Is GetType(Form) AndAlso Inputs.Count > 0 Then
                    Dim box = f.Controls.OfType(Of TextBox).FirstOrDefault()
                    If box IsNot Nothing Then
                        ' The next queued answer is put into the first TextBox, and the button
                        ' captioned "OK" is pressed, which closes the box.
                        box.Text = Inputs.Dequeue()
                        f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                    End If
                ElseIf actions.ContainsKey(f.GetType().Name) Then
                    ' The action is removed before it runs. A failing action is then not retried
                    ' on the next tick, and ticks that run during the action's own ClickOn or Pump
                    ' calls cannot start it a second time.
                    Dim a = actions(f.GetType().Name)
                    actions.Remove(f.GetType().Name)
                    ' Modal is read before the action runs, because the action may close the form,
                    ' and the form may be disposed by then.
                    Dim wasModal = f.Modal
                    Try
                        ' The action runs inside the dialog's modal loop. It can click, pump and
                        ' open further dialogs, and later ticks handle those.
                        a(f)
                    Catch ex As Exception
                        ' An exception, a failed assertion included, is kept here rather than
                        ' thrown out of the tick handler, and Dispose raises it later.
                        Errors.Add(ex)
                    Finally
                        'A dialog the action left open is closed, so that a failing job ends the test instead of hanging it.
                        If f.Visible Then f.Close()
                        'A dialog that disposes itself as it closes (as the program's dialogs do) leaves Mono's modal loop
                        'waiting for a quit message that .NET doesn't need; it gets one, so that ShowDialog returns.
                        If wasModal AndAlso f.IsDisposed Then
                            ' The message is posted through the handle of another live form,
                            ' because the handle of the dialog that just closed is gone. If no
                            ' such form exists, nothing is posted.
                            Dim other = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.IsHandleCreated AndAlso Not o.IsDisposed)
                            If other IsNot Nothing Then
                                ' Here "forms" is the Windows Forms assembly, not the program's
                                ' My.Forms. XplatUI and Msg are found in it by name, and the
                                ' number is converted with Enum.ToObject because the Msg type can
                                ' only be reached through reflection.
                                Dim forms = GetType(Form).Assembly
                                Dim msg = forms.GetType("System.Windows.Forms.Msg")
                                forms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {other.Handle, [Enum].ToObject(msg, &H12), IntPtr.Zero, IntPtr.Zero})
                            End If
                        End If
                    End Try
                End If
            Next
        End Sub

        ''' <summary>
        ''' The timer is stopped and disposed before anything is raised, so no further tick can run.
        ''' Only the first collected error is wrapped as the inner exception. An exception thrown
        ''' here replaces any exception already leaving the Using block.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            tick.Stop()
            tick.Dispose()
            If Errors.Count > 0 Then Throw New Exception("A dialog's action failed", Errors(0))
        End Sub
    End Class

    'Behind the licence check with inventory and maintenance edit rights; a department with its stock room,
    'two locations and a member.
    Private Shared Function NewDepartment() As Integer
        ' Each test gets a customer of its own. All later SQL filters on that customer, so rows
        ' left by other tests do not affect the counts.
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' This is the kept default login instance. The edit flags and the stock room ID are set
        ' again in every test, before any other form is made.
        Dim login = Data_Demon.My.MyProject.Forms.frmLogin
        login.InventoryButtonEdit = True
        login.EquipmentMaintButtonEdit = True
        login.MembersButtonEdit = True
        ' @p0 is used three times in one VALUES list, giving the customer three locations.
        ' SelectLocation depends on "Stock Room" and "Engine 1" both being present.
        Db.Exec("INSERT INTO EquipmentLocations (Customers_CustomerID, EquipmentLocation) VALUES (@p0, 'Stock Room'), (@p0, 'Engine 1'), (@p0, 'Engine 2')", customer)
        ' The stock room's ID is stored as text. Throughout the tests, location IDs are compared
        ' as the strings read back from the Inventory table.
        login.GlobalStockRoomID = Location(customer, "Stock Room").ToString
        ' The one member, ID number 101, is found by Member and typed into NewMemberComboBox, and
        ' the checklist test expects "Member ID: 101" in a message.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'Smith', 'Ann', 'Active')", customer)
        Return customer
    End Function

    Private Shared Function Location(customer As Integer, name As String) As Integer
        ' The location is looked up by name within the customer, so the tests can refer to
        ' locations by name and compare their IDs.
        Return CInt(Db.Scalar("SELECT EquipmentLocationsID FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = @p1", customer, name))
    End Function

    Private Shared Function Member(customer As Integer) As Integer
        ' Finds NewDepartment's only member through its ID number '101'.
        Return CInt(Db.Scalar("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '101'", customer))
    End Function

    Private Shared Sub AddItem(customer As Integer, location As String, barcode As String, item As String, Optional quantity As Integer = 1, Optional serial As String = "", Optional compartment As String = "")
        ' The location is written as its ID in text form. The member field is '' and
        ' PersonalInventory is 0, so the item sits at a location and is not issued; the three
        ' dates are all today. Tests that need a member's gear change these fields afterwards with
        ' an UPDATE.
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, EquipmentLocation_LocationID, InventoryNumber, InventoryItem, SerialNumber, Quantity, Compartment, PersonalInventory, DisableAlarm, MemberInformation_MemberID, InserviceDate, DateManufactured, ExpirationDate) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 0, 0, '', CURDATE(), CURDATE(), CURDATE())",
                customer, InventoryTests.Location(customer, location).ToString, barcode, item, serial, quantity, compartment)
    End Sub

    Private Shared Function ItemField(customer As Integer, barcode As String, column As String) As Object
        ' The column name is joined into the SQL text, so it must be a literal column name. The
        ' result keeps whatever type the query returns, which is why callers apply ToString, CLng
        ' or CULng.
        Return Db.Scalar("SELECT " & column & " FROM Inventory WHERE Customers_CustomerID = @p0 AND InventoryNumber = @p1", customer, barcode)
    End Function

    Private Shared Function OpenInventory() As frmEquipmentInventory
        ' Shows the default instance, then pumps for 800 ms so the messages queued by Show, and a
        ' few Answers ticks, run before the test reads the grids.
        Dim f = Data_Demon.My.MyProject.Forms.frmEquipmentInventory
        f.Show()
        Pump(800)
        Return f
    End Function

    'A click on the row that shows the value in the column bound to the given field.
    Private Shared Sub SelectRow(grid As DataGridView, field As String, value As String)
        ' The column is found by DataPropertyName rather than by index or header, and the row by
        ' comparing CStr of that column's value. First throws if no row shows the value, which
        ' stops the test at that point. Setting CurrentCell does not raise CellClick, so that
        ' event is raised by hand on the same cell.
        Dim column = grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = field).Index
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(column).Value) = value).Cells(column)
        Raise(grid, "OnCellClick", column, grid.CurrentCell.RowIndex)
    End Sub

    Private Shared Sub SelectLocation(f As frmEquipmentInventory, name As String)
        'A click on another location first, so that the chosen one raises SelectionChanged and loads its items.
        SelectRow(f.TblEquipmentLocationDataGridView, "EquipmentLocation", If(name = "Stock Room", "Engine 1", "Stock Room"))
        SelectRow(f.TblEquipmentLocationDataGridView, "EquipmentLocation", name)
    End Sub

    Private Shared Sub SelectItem(grid As DataGridView, barcode As String)
        ' Items are picked by their barcode, which is the InventoryNumber column.
        SelectRow(grid, "InventoryNumber", barcode)
    End Sub


    <Fact>
    Public Sub AddRenameAndDeleteLocationsAndAddCompartments()
        Dim customer = NewDepartment()
        ' 'Cab' is a compartment saved beforehand. The last asserts check that it is still there
        ' after a new compartment is added.
        Db.Exec("INSERT INTO CompartmentList (Customers_CustomerID, Compartment) VALUES (@p0, 'Cab')", customer)
        ' "Rescue 5" answers the add-location InputBox and "Rescue 6" answers the rename InputBox,
        ' in that order.
        Using watcher As New DialogWatcher(), input As New Answers("Rescue 5", "Rescue 6")
            Dim f = OpenInventory()
            ClickOn(f.PicAddLocation)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = 'Rescue 5'", customer)))
            ' A count of four over all four names shows that the add did not change the three
            ' existing locations.
            Assert.Equal(4L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation IN ('Stock Room', 'Engine 1', 'Engine 2', 'Rescue 5')", customer)))

            'rename: a double-click on the location
            SelectLocation(f, "Rescue 5")
            ' The double-click is raised on column 0 of the current row, which SelectLocation has
            ' just made Rescue 5.
            Raise(f.TblEquipmentLocationDataGridView, "OnCellDoubleClick", 0, f.TblEquipmentLocationDataGridView.CurrentRow.Index)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = 'Rescue 6'", customer)))
            Assert.Equal(4L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation IN ('Stock Room', 'Engine 1', 'Engine 2', 'Rescue 6')", customer)))

            SelectLocation(f, "Rescue 6")
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteLocation)
            ' Three names left, and three locations in all, means only Rescue 6 was deleted.
            Assert.Equal(3L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation IN ('Stock Room', 'Engine 1', 'Engine 2')", customer)))
            Assert.Equal(3L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0", customer)))
            f.Close()

            ' A new default instance of the compartment list, opened once the inventory form has
            ' closed.
            Dim c = Data_Demon.My.MyProject.Forms.frmCompartmentList
            c.Show()
            Application.DoEvents()
            ClickOn(c.PicAdd)
            Dim grid = c.TblCompartmentListDataGridView
            ' The value is typed through the editing control, as a user would type it, and not set
            ' in the cell's Value. The save click is therefore what carries it into the data.
            grid.CurrentCell = grid.CurrentRow.Cells(c.CompartmentDataGridViewTextBoxColumn.Index)
            grid.BeginEdit(True)
            grid.EditingControl.Text = "Driver Side 1"
            ClickOn(c.PicSave)
            c.Close()
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM CompartmentList WHERE Customers_CustomerID = @p0 AND Compartment = 'Driver Side 1'", customer)))
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM CompartmentList WHERE Customers_CustomerID = @p0 AND Compartment = 'Cab'", customer)))
            ' No text recorded in watcher.Seen may contain "Error".
            Assert.Empty(watcher.Seen.Where(Function(x) x.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditMoveAndDeleteAnItem()
        Dim customer = NewDepartment()
        ' BC099 is a bystander in the same location. The asserts after the add and the edit check
        ' that its fields are unchanged.
        AddItem(customer, "Engine 1", "BC099", "Hose", serial:="SN099", compartment:="Rear")
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            ClickOn(f.PicAddInventory)
            ' The test fills the editor after ClickOn has returned, so on this path the add editor
            ' is open but does not block.
            Dim edit = Data_Demon.My.MyProject.Forms.frmEditInventory
            Application.DoEvents()
            edit.Inventory_ItemComboBox.Text = "Axe"
            edit.Inventory_NumberTextBox.Text = "BC100"
            edit.SerialNumberTextBox.Text = "SN100"
            edit.CompartmentComboBox.Text = "Cab"
            ClickOn(edit.PicSaveInventory)
            ' The new item takes the location selected in the inventory form, Engine 1.
            Assert.Equal(Location(customer, "Engine 1").ToString, ItemField(customer, "BC100", "EquipmentLocation_LocationID"))
            Assert.Equal("Cab", ItemField(customer, "BC100", "Compartment"))
            ' CONCAT_WS joins with single spaces, so "Hose SN099 Rear" checks the bystander's
            ' item, serial and compartment in one assert.
            Assert.Equal("Hose SN099 Rear", Db.Scalar("SELECT CONCAT_WS(' ', InventoryItem, SerialNumber, Compartment) FROM Inventory WHERE Customers_CustomerID = @p0 AND InventoryNumber = 'BC099'", customer))

            ' A double-click opens the editor as a modal dialog, so its action is registered
            ' before the Raise that blocks until the editor closes.
            input.WhenShown("frmEditInventory", Sub(d)
                                                    CType(d, frmEditInventory).ManufactureComboBox.Text = "Fiskars"
                                                    ClickOn(CType(d, frmEditInventory).PicSaveInventory)
                                                End Sub)
            SelectItem(f.TblInventoryDataGridView, "BC100")
            Raise(f.TblInventoryDataGridView, "OnCellDoubleClick", 1, f.TblInventoryDataGridView.CurrentRow.Index)
            Assert.Equal("Fiskars", ItemField(customer, "BC100", "Manufacturer"))
            ' ToString turns the unset manufacturer of BC099 into text, so it can be compared with
            ' "".
            Assert.Equal("", ItemField(customer, "BC099", "Manufacturer").ToString)

            SelectItem(f.TblInventoryDataGridView, "BC100")
            ' Moving uses the same form: the target goes into NewLocationComboBox and MoveButton
            ' confirms it.
            ClickOn(f.PicMoveInventory)
            f.NewLocationComboBox.Text = "Engine 2"
            ClickOn(f.MoveButton)
            Assert.Equal(Location(customer, "Engine 2").ToString, ItemField(customer, "BC100", "EquipmentLocation_LocationID"))

            SelectLocation(f, "Engine 2")
            SelectItem(f.TblInventoryDataGridView, "BC100")
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteInventory)
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Inventory WHERE Customers_CustomerID = @p0 AND InventoryNumber = 'BC100'", customer)))
            ' The Engine 2 grid is empty after the delete, and BC099 is the one item left for the
            ' customer.
            Assert.Empty(f.TblInventoryDataGridView.Rows)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM Inventory WHERE Customers_CustomerID = @p0", customer)))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(x) x.Contains("Error")))
        End Using
    End Sub

    'A new item given the barcode another item has: the warning shows, nothing is saved and the editor stays open for
    'another barcode. An item whose barcode is typed over with another item's keeps its own.
    <Fact>
    Public Sub ABarcodeThatAnotherItemHasIsNotSaved()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC099", "Hose")
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            ClickOn(f.PicAddInventory)
            Dim edit = Data_Demon.My.MyProject.Forms.frmEditInventory
            Application.DoEvents()
            edit.Inventory_ItemComboBox.Text = "Axe"
            edit.Inventory_NumberTextBox.Text = "BC099"
            ClickOn(edit.PicSaveInventory)
            ' The warning starts with the duplicated barcode, and the editor stays visible with
            ' nothing saved under 'Axe'.
            Assert.Contains(watcher.Seen, Function(x) x.StartsWith("Item scanned already exists: Barcode: BC099"))
            Assert.True(edit.Visible)
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Inventory WHERE Customers_CustomerID = @p0 AND InventoryItem = 'Axe'", customer)))
            edit.Inventory_NumberTextBox.Text = "BC100"
            ClickOn(edit.PicSaveInventory)
            Assert.False(edit.Visible)
            Assert.Equal("Axe", ItemField(customer, "BC100", "InventoryItem"))

            ' Visibility is read inside the action, right after the save. Once the action returns,
            ' Poll closes any dialog the action left open.
            Dim stayedOpen As Boolean
            input.WhenShown("frmEditInventory", Sub(d)
                                                    Dim e = CType(d, frmEditInventory)
                                                    e.Inventory_NumberTextBox.Text = "BC099"
                                                    ClickOn(e.PicSaveInventory)
                                                    stayedOpen = e.Visible
                                                End Sub)
            SelectItem(f.TblInventoryDataGridView, "BC100")
            Raise(f.TblInventoryDataGridView, "OnCellDoubleClick", 1, f.TblInventoryDataGridView.CurrentRow.Index)
            Assert.True(stayedOpen)
            ' BC100 keeps its item and BC099 is untouched, and the count of two shows that no
            ' third row was made.
            Assert.Equal("Axe", ItemField(customer, "BC100", "InventoryItem"))
            Assert.Equal("Hose", ItemField(customer, "BC099", "InventoryItem"))
            Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Inventory WHERE Customers_CustomerID = @p0", customer)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GiveAnItemToAMemberAndTakeItBack()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC200", "Helmet")
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            SelectItem(f.TblInventoryDataGridView, "BC200")
            ClickOn(f.PicMoveInventory)
            ' Checking the members radio button makes the member combo the move target, and the
            ' member is chosen by ID number text.
            f.MembersRadioButton.Checked = True
            f.NewMemberComboBox.Text = "101"
            ClickOn(f.MoveButton)
            Assert.Equal(Member(customer).ToString, ItemField(customer, "BC200", "MemberInformation_MemberID"))
            ' CULng makes whatever numeric type the query returns comparable with 1UL.
            Assert.Equal(1UL, CULng(ItemField(customer, "BC200", "PersonalInventory")))

            'The member's personal inventory, opened from the inventory form, moves it back to a location.
            input.WhenShown("frmMemberInventory", Sub(d)
                                                      Dim m = CType(d, frmMemberInventory)
                                                      ' This pump runs inside the member inventory's modal
                                                      ' loop, so the form can fill its grid before an item
                                                      ' is picked.
                                                      Pump(600)
                                                      SelectItem(m.TblInventoryDataGridView, "BC200")
                                                      ClickOn(m.PicMoveInventory)
                                                      m.NewLocationComboBox.Text = "Engine 2"
                                                      ClickOn(m.MoveButton)
                                                      ClickOn(m.CloseMemberInventoryButton)
                                                      m.Close()
                                                  End Sub)
            ' This click blocks while the member inventory is shown. The action registered above
            ' does the work from the timer.
            ClickOn(f.OpenMemberInventoryButton)
            Assert.Equal(Location(customer, "Engine 2").ToString, ItemField(customer, "BC200", "EquipmentLocation_LocationID"))
            ' Moving the item back to a location clears PersonalInventory.
            Assert.Equal(0UL, CULng(ItemField(customer, "BC200", "PersonalInventory")))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub KeepTheStockRoomFromTheMembersForm()
        Dim customer = NewDepartment()
        AddItem(customer, "Stock Room", "BC299", "Boots")
        AddItem(customer, "Stock Room", "BC298", "Socks")
        AddItem(customer, "Stock Room", "BC297", "Hood", quantity:=5)
        ' "2" answers the quantity InputBox of the BC297 move: two of its five are issued.
        Using watcher As New DialogWatcher(), input As New Answers("2")
            Dim members = Data_Demon.My.MyProject.Forms.frmMembers
            members.Show()
            ' The members form gets a longer pump before its stock room button is used.
            Pump(2600)
            ClickOn(members.PicViewStockRoom)
            Dim stock = Data_Demon.My.MyProject.Forms.frmStockRoom
            Pump(800)
            ' The stock room opens without blocking, so it is visible as soon as the test reads
            ' it.
            Assert.True(stock.Visible)

            ClickOn(stock.PicAddInventory)
            Dim edit = Data_Demon.My.MyProject.Forms.frmEditInventory
            Application.DoEvents()
            edit.Inventory_ItemComboBox.Text = "Gloves"
            edit.Inventory_NumberTextBox.Text = "BC300"
            ClickOn(edit.PicSaveInventory)
            Assert.Equal(Location(customer, "Stock Room").ToString, ItemField(customer, "BC300", "EquipmentLocation_LocationID"))
            ' Adding in the stock room leaves the item already there unchanged.
            Assert.Equal("Boots", ItemField(customer, "BC299", "InventoryItem"))

            'Issued from the stock room to the member shown on the members form, then returned by the members form.
            SelectItem(stock.TblInventoryDataGridView, "BC300")
            ' The answer set here also holds for the BC298 delete below.
            watcher.Answer = DialogResult.Yes
            ClickOn(stock.PicMoveInventory)
            ' The issued item now carries the member's ID, and the only member is the one shown on
            ' the members form.
            Assert.Equal(Member(customer).ToString, ItemField(customer, "BC300", "MemberInformation_MemberID"))
            SelectItem(stock.TblInventoryDataGridView, "BC298")
            ClickOn(stock.PicDeleteInventory)
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Inventory WHERE Customers_CustomerID = @p0 AND InventoryNumber = 'BC298'", customer)))
            'Two of five issued: the other three stay in the stock room.
            SelectItem(stock.TblInventoryDataGridView, "BC297")
            ClickOn(stock.PicMoveInventory)
            ' Location and quantity are joined with "|" into one string. Five minus the two issued
            ' leaves "<stock room ID>|3" on BC297.
            Assert.Equal(Location(customer, "Stock Room").ToString & "|3", ItemField(customer, "BC297", "EquipmentLocation_LocationID") & "|" & ItemField(customer, "BC297", "Quantity"))
            stock.Close()
            ' Pumps after the stock room closes, so the members form is current before its grid is
            ' used.
            Pump(300)

            SelectItem(members.TblInventoryDataGridView, "BC300")
            ClickOn(members.PicMoveInventory)
            ' A move from the members form returns BC300 to the stock room and clears its personal
            ' flag, and BC299 never leaves the stock room.
            Assert.Equal(Location(customer, "Stock Room").ToString, ItemField(customer, "BC300", "EquipmentLocation_LocationID"))
            Assert.Equal(0UL, CULng(ItemField(customer, "BC300", "PersonalInventory")))
            Assert.Equal(Location(customer, "Stock Room").ToString, ItemField(customer, "BC299", "EquipmentLocation_LocationID"))
            members.Close()
        End Using
    End Sub

    'After an item was edited from the Inventory tile, the member's grid lists only the member's items while
    'the stock room opened from it adds an item, and after it closes.
    <Fact>
    Public Sub TheMembersGridKeepsToTheMemberAroundTheStockRoom()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC310", "Hose")
        AddItem(customer, "Stock Room", "BC311", "Boots")
        ' BC311 becomes the member's gear: its location is '' and PersonalInventory is 1, with the
        ' member's ID written as text.
        Db.Exec("UPDATE Inventory SET MemberInformation_MemberID = @p0, PersonalInventory = 1, EquipmentLocation_LocationID = '' WHERE InventoryNumber = 'BC311' AND Customers_CustomerID = @p1", Member(customer).ToString, customer)
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            input.WhenShown("frmEditInventory", Sub(d)
                                                    CType(d, frmEditInventory).ManufactureComboBox.Text = "Akron"
                                                    ClickOn(CType(d, frmEditInventory).PicSaveInventory)
                                                End Sub)
            SelectItem(f.TblInventoryDataGridView, "BC310")
            Raise(f.TblInventoryDataGridView, "OnCellDoubleClick", 1, f.TblInventoryDataGridView.CurrentRow.Index)
            Assert.Equal("Akron", ItemField(customer, "BC310", "Manufacturer"))
            f.Close()

            Dim members = Data_Demon.My.MyProject.Forms.frmMembers
            members.Show()
            Pump(2600)
            members.MemberTabControl.SelectedTab = members.TabInventory
            Pump(300)
            ' Each call reads the grid afresh and joins the formatted InventoryItem cells with
            ' "|". "Boots" therefore means exactly one row, the member's BC311.
            Dim listed = Function() String.Join("|", members.TblInventoryDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(members.TblInventoryDataGridView.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "InventoryItem").Index).FormattedValue))
            Assert.Equal("Boots", listed())
            ClickOn(members.PicViewStockRoom)
            Dim stock = Data_Demon.My.MyProject.Forms.frmStockRoom
            Pump(800)
            ClickOn(stock.PicAddInventory)
            Dim edit = Data_Demon.My.MyProject.Forms.frmEditInventory
            Application.DoEvents()
            edit.Inventory_ItemComboBox.Text = "Gloves"
            edit.Inventory_NumberTextBox.Text = "BC312"
            ClickOn(edit.PicSaveInventory)
            Assert.Equal(Location(customer, "Stock Room").ToString, ItemField(customer, "BC312", "EquipmentLocation_LocationID"))
            ' The same single row is expected before the stock room opens, after it saves Gloves,
            ' and after it closes.
            Assert.Equal("Boots", listed())
            stock.Close()
            Pump(300)
            Assert.Equal("Boots", listed())
            members.Close()
            Assert.Empty(watcher.Seen.Where(Function(x) x.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub PrintALocationsChecklistAndInventory()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC400", "Hose")
        AddItem(customer, "Engine 1", "BC401", "Nozzle")
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            ' -1 tells "the viewer never showed" apart from a viewer with zero rows.
            Dim checklistRows As Integer = -1, inventoryRows As Integer = -1
            input.WhenShown("frmPrintChecklistReportViewer", Sub(d)
                                                                 ' Counts the rows in the viewer's own data set, then
                                                                 ' closes the viewer, which ends the ShowDialog
                                                                 ' behind the print click.
                                                                 checklistRows = CType(d, frmPrintChecklistReportViewer).DataDemonDataSet.InventoryByLocation.Rows.Count
                                                                 d.Close()
                                                             End Sub)
            ClickOn(f.PicPrintChecklist)
            ' The second viewer's action is registered only after the first print has returned,
            ' because each action runs once.
            input.WhenShown("frmEquipmentInventoryReportViewer", Sub(d)
                                                                     inventoryRows = CType(d, frmEquipmentInventoryReportViewer).DataDemonDataSet.InventoryByLocation.Rows.Count
                                                                     d.Close()
                                                                 End Sub)
            ClickOn(f.PicPrintReport)
            ' Both Engine 1 items, and no item from Engine 2, reach each report.
            Assert.Equal(2, checklistRows)
            Assert.Equal(2, inventoryRows)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CheckALocationByScanningBarcodes()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC500", "Halligan")
        AddItem(customer, "Engine 1", "BC501", "Flashlight")
        AddItem(customer, "Engine 2", "BC600", "Pike Pole")
        ' No Answers here: this checklist flow needs no InputBox and no modal action.
        Using watcher As New DialogWatcher()
            Dim f = Data_Demon.My.MyProject.Forms.frmInventoryChecklist
            f.Show()
            Application.DoEvents()
            ' SelectedItem strings must match the combos' items exactly, or the selection does not
            ' change.
            f.TypeComboBox.SelectedItem = "Equipment Inventory"
            f.NewChecklistComboBox.SelectedItem = "Start new checklist"
            f.LocationComboBox.SelectedItem = "Engine 1"
            Application.DoEvents()
            ' Two rows, BC500 and BC501; Engine 2's BC600 is left out.
            Assert.Equal(2, f.InventoryDataGridView.Rows.Count)

            ' A scan is the barcode followed by vbCr, put in through Text, so the form reacts to
            ' the text change and not to key events.
            f.ScanResultTextBox.Text = "BC500" & vbCr
            ' Cell 6 holds the barcode and cell 1 the check state, at fixed column indexes.
            Dim found = f.InventoryDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(6).Value) = "BC500")
            Assert.Equal("Checked", found.Cells(1).Value)

            ' An unknown barcode brings up a not-found message, and the pump gives it time to
            ' show.
            f.ScanResultTextBox.Text = "NOPE-1" & vbCr
            Pump(300)
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Item Scanned was not found in inventory"))
            ' An item from another location is reported together with the location it belongs to.
            f.ScanResultTextBox.Text = "BC600" & vbCr
            Pump(300)
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Location: Engine 2"))

            ClickOn(f.SaveButton)
            Assert.Equal("YES", Db.Scalar("SELECT Checked FROM ScannedInventory WHERE Customers_CustomerID = @p0 AND Inventory_InventoryNumber = 'BC500'", customer))
            Assert.Equal("NO", Db.Scalar("SELECT Checked FROM ScannedInventory WHERE Customers_CustomerID = @p0 AND Inventory_InventoryNumber = 'BC501'", customer))
            Assert.Equal("Engine 1", Db.Scalar("SELECT Location FROM ScannedInventory WHERE Customers_CustomerID = @p0 AND Inventory_InventoryNumber = 'BC501'", customer))
            ' Only the two Engine 1 items are saved, BC500 as YES and BC501 as NO; the scanned
            ' BC600 is not saved.
            Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM ScannedInventory WHERE Customers_CustomerID = @p0", customer)))
            f.Close()
        End Using
    End Sub

    'A member's gear scanned during a location's checklist is only reported; the checklist is saved for the location.
    <Fact>
    Public Sub AMembersGearScannedInALocationsChecklistKeepsTheLocation()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC510", "Halligan")
        AddItem(customer, "Engine 2", "BC610", "Helmet")
        ' BC610 becomes the member's gear, with no location.
        Db.Exec("UPDATE Inventory SET MemberInformation_MemberID = @p0, PersonalInventory = 1, EquipmentLocation_LocationID = '' WHERE InventoryNumber = 'BC610' AND Customers_CustomerID = @p1", Member(customer).ToString, customer)
        Using watcher As New DialogWatcher()
            Dim f = Data_Demon.My.MyProject.Forms.frmInventoryChecklist
            f.Show()
            Application.DoEvents()
            f.TypeComboBox.SelectedItem = "Equipment Inventory"
            f.NewChecklistComboBox.SelectedItem = "Start new checklist"
            f.LocationComboBox.SelectedItem = "Engine 1"
            Application.DoEvents()
            f.ScanResultTextBox.Text = "BC610" & vbCr
            Pump(300)
            ' The scan names the member who holds the item. The save at 501 still records Engine 1
            ' for the location's items.
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Member ID: 101"))
            ClickOn(f.SaveButton)
            Assert.Equal("Engine 1", Db.Scalar("SELECT Location FROM ScannedInventory WHERE Customers_CustomerID = @p0 AND Inventory_InventoryNumber = 'BC510'", customer))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SetUpATemplateAndRecordAnInspection()
        Dim customer = NewDepartment()
        ' An existing Apparatus template, "Engine Weekly" on Engine 2 with the item Horn. The test
        ' edits it and then deletes it, while the new template must stay untouched.
        Db.Exec("INSERT INTO EquipmentInspectionList (Customers_CustomerID, EquipmentDescription, EquipmentType, Template) VALUES (@p0, 'Engine 2', 'Apparatus', 'Engine Weekly')", customer)
        Db.Exec("INSERT INTO EquipmentInspectionTemplateList (Customers_CustomerID, Template, InspectionItem) VALUES (@p0, 'Engine Weekly', 'Horn')", customer)
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim setup = Data_Demon.My.MyProject.Forms.frmEquipmentTemplateSetup
            setup.Show()
            Application.DoEvents()
            setup.SelectGroupComboBox.SelectedItem = "Apparatus"
            ' The add button opens the equipment editor modally, so its action is registered
            ' first.
            input.WhenShown("frmEditEquipmentInspections", Sub(d)
                                                               Dim i = CType(d, frmEditEquipmentInspections)
                                                               i.EquipmentDescriptionTextBox.Text = "Engine 1"
                                                               i.TemplateTextBox.Text = "Engine Daily"
                                                               ClickOn(i.PicSave)
                                                           End Sub)
            ClickOn(setup.PicAddLocation)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentInspectionList WHERE Customers_CustomerID = @p0 AND EquipmentType = 'Apparatus' AND Template = 'Engine Daily' AND EquipmentDescription = 'Engine 1'", customer)))
            ' Adding Engine Daily does not change Engine Weekly's equipment.
            Assert.Equal("Engine 2", Db.Scalar("SELECT EquipmentDescription FROM EquipmentInspectionList WHERE Customers_CustomerID = @p0 AND Template = 'Engine Weekly'", customer))

            ' The selected template is the one the list-item dialog adds to.
            SelectRow(setup.EquipmentInspectionListDataGridView, "Template", "Engine Daily")
            input.WhenShown("frmEditInspectionList", Sub(d)
                                                         Dim l = CType(d, frmEditInspectionList)
                                                         l.InspectionItemTextBox.Text = "Lights"
                                                         ' One item is added with PicAdd and a second is
                                                         ' saved with PicSave. The count of two shows that
                                                         ' both were kept.
                                                         ClickOn(l.PicAdd)
                                                         l.InspectionItemTextBox.Text = "Tires"
                                                         ClickOn(l.PicSave)
                                                     End Sub)
            ClickOn(setup.PicAddListItem)
            Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentInspectionTemplateList WHERE Customers_CustomerID = @p0 AND Template = 'Engine Daily'", customer)))

            'the other template: edited, then its item and itself deleted
            SelectRow(setup.EquipmentInspectionListDataGridView, "Template", "Engine Weekly")
            input.WhenShown("frmEditEquipmentInspections", Sub(d)
                                                               CType(d, frmEditEquipmentInspections).EquipmentDescriptionTextBox.Text = "Engine 3"
                                                               ClickOn(CType(d, frmEditEquipmentInspections).PicSave)
                                                           End Sub)
            ' The double-click is raised on the current cell that SelectRow set on Engine Weekly.
            Raise(setup.EquipmentInspectionListDataGridView, "OnCellDoubleClick", setup.EquipmentInspectionListDataGridView.CurrentCell.ColumnIndex, setup.EquipmentInspectionListDataGridView.CurrentRow.Index)
            Assert.Equal("Engine 3", Db.Scalar("SELECT EquipmentDescription FROM EquipmentInspectionList WHERE Customers_CustomerID = @p0 AND Template = 'Engine Weekly'", customer))
            Assert.Equal("Engine 1", Db.Scalar("SELECT EquipmentDescription FROM EquipmentInspectionList WHERE Customers_CustomerID = @p0 AND Template = 'Engine Daily'", customer))
            SelectRow(setup.EquipmentInspectionListDataGridView, "Template", "Engine Weekly")
            ' Engine Weekly is selected again first, so the item grid shows its Horn before Horn
            ' is picked.
            SelectRow(setup.EquipmentInspectionTemplateListDataGridView, "InspectionItem", "Horn")
            watcher.Answer = DialogResult.Yes
            ClickOn(setup.PicDeleteListItem)
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentInspectionTemplateList WHERE Customers_CustomerID = @p0 AND InspectionItem = 'Horn'", customer)))
            ' Engine Weekly is selected again before its deletion, because the item delete may
            ' have moved the selection.
            SelectRow(setup.EquipmentInspectionListDataGridView, "Template", "Engine Weekly")
            ClickOn(setup.PicDeleteLocation)
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentInspectionList WHERE Customers_CustomerID = @p0 AND Template = 'Engine Weekly'", customer)))
            ' Lights and Tires, the two Engine Daily items, are all that remain.
            Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentInspectionTemplateList WHERE Customers_CustomerID = @p0", customer)))
            setup.Close()

            Dim f = Data_Demon.My.MyProject.Forms.frmEquipmentChecklist
            f.Show()
            Application.DoEvents()
            f.EquipmentTypeComboBox.SelectedItem = "Apparatus"
            f.ChecklistComboBox.SelectedItem = "Engine 1"
            Application.DoEvents()
            ' Engine 1 uses Engine Daily, so the checklist shows its two items.
            Assert.Equal(2, f.InspectionDataGridView.Rows.Count)
            ' Cell 4 holds the inspection item and cell 5 the comment.
            Dim lights = f.InspectionDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(4).Value) = "Lights")
            Dim tires = f.InspectionDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(4).Value) = "Tires")
            ' A content click on column 0 of the Lights row checks it, while Tires stays unchecked
            ' and gets a comment.
            Raise(f.InspectionDataGridView, "OnCellContentClick", 0, lights.Index)
            tires.Cells(5).Value = "Left front flat"
            ClickOn(f.SaveButton)
            Assert.Equal("YES", Db.Scalar("SELECT Checked FROM EquipmentInspections WHERE Customers_CustomerID = @p0 AND InspectionItem = 'Lights'", customer))
            Assert.Equal("NO", Db.Scalar("SELECT Checked FROM EquipmentInspections WHERE Customers_CustomerID = @p0 AND InspectionItem = 'Tires'", customer))
            Assert.Equal("Left front flat", Db.Scalar("SELECT Comments FROM EquipmentInspections WHERE Customers_CustomerID = @p0 AND InspectionItem = 'Tires'", customer))
            ' Each saved inspection row records the equipment it was made for.
            Assert.Equal("Engine 1", Db.Scalar("SELECT EquipmentDescription FROM EquipmentInspections WHERE Customers_CustomerID = @p0 AND InspectionItem = 'Tires'", customer))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FindAnItemBySerialNumberOrBarcode()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 2", "BC700", "Thermal Camera", serial:="TIC-42", compartment:="Cab")
        Using watcher As New DialogWatcher()
            Dim f = Data_Demon.My.MyProject.Forms.frmFindInventoryItem
            f.Show()
            Application.DoEvents()
            ' A value ending in vbCr searches at once. Here it is matched by serial number and
            ' returns the barcode, location and compartment.
            f.SearchTextBox.Text = "TIC-42" & vbCr
            Assert.Equal("BC700", f.InventoryNumberTextBox.Text)
            Assert.Equal("Engine 2", f.LocationTextBox.Text)
            Assert.Equal("Cab", f.CompartmentTextBox.Text)

            ' Without vbCr nothing happens until the search button is clicked. This search is by
            ' barcode.
            f.SearchTextBox.Text = "BC700"
            ClickOn(f.SearchButton)
            Assert.Equal("Thermal Camera", f.ItemTextBox.Text)

            f.SearchTextBox.Text = "NOPE-2" & vbCr
            ' A miss is shown as the text "ITEM NOT FOUND" in the barcode box.
            Assert.Equal("ITEM NOT FOUND", f.InventoryNumberTextBox.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheStockRoomCanBeNeitherDeletedNorRenamed()
        Dim customer = NewDepartment()
        ' "Garage" is queued in case a rename prompt appears, and the count at the end shows that
        ' the stock room kept its name.
        Using watcher As New DialogWatcher(), input As New Answers("Garage")
            Dim f = OpenInventory()
            SelectLocation(f, "Stock Room")
            ClickOn(f.PicDeleteLocation)
            Raise(f.TblEquipmentLocationDataGridView, "OnCellDoubleClick", 0, f.TblEquipmentLocationDataGridView.CurrentRow.Index)
            ' Both refusals are shown as messages, and the stock room row stays.
            Assert.Contains(watcher.Seen, Function(s) s.Contains("You can Not delete the stock room."))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("You can Not edit the stock room's name."))
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = 'Stock Room'", customer)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MovingPartOfAQuantitySplitsTheItem()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC800", "Road Flare", quantity:=5)
        ' "2" is the quantity to move out of the five.
        Using watcher As New DialogWatcher(), input As New Answers("2")
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            SelectItem(f.TblInventoryDataGridView, "BC800")
            ClickOn(f.PicMoveInventory)
            f.NewLocationComboBox.Text = "Engine 2"
            ClickOn(f.MoveButton)
            ' The rows are found by location and not by barcode, because after the split both
            ' parts may share BC800. 5 split by moving 2 leaves 3 in Engine 1 and 2 in Engine 2.
            Assert.Equal(3L, CLng(Db.Scalar("SELECT Quantity FROM Inventory WHERE Customers_CustomerID = @p0 AND EquipmentLocation_LocationID = @p1", customer, Location(customer, "Engine 1").ToString)))
            Assert.Equal(2L, CLng(Db.Scalar("SELECT Quantity FROM Inventory WHERE Customers_CustomerID = @p0 AND EquipmentLocation_LocationID = @p1", customer, Location(customer, "Engine 2").ToString)))
            f.Close()
        End Using
    End Sub

    'A quantity to move below one is refused: nothing is split off and the item keeps its quantity.
    <Fact>
    Public Sub MovingANegativeQuantityChangesNothing()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC810", "Road Flare", quantity:=5)
        ' "-2" answers the quantity prompt, so the amount to move is below one.
        Using watcher As New DialogWatcher(), input As New Answers("-2")
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            SelectItem(f.TblInventoryDataGridView, "BC810")
            ClickOn(f.PicMoveInventory)
            f.NewLocationComboBox.Text = "Engine 2"
            ClickOn(f.MoveButton)
            Assert.Equal(5L, CLng(ItemField(customer, "BC810", "Quantity")))
            ' The quantity is still 5 and there is still one row, so no part was split off.
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM Inventory WHERE Customers_CustomerID = @p0", customer)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AGroupMoveLeavesItemsWithAQuantityAboveOne()
        Dim customer = NewDepartment()
        AddItem(customer, "Engine 1", "BC900", "Spanner")
        AddItem(customer, "Engine 1", "BC901", "Wedge", quantity:=4)
        ' No queued answers: a group move asks for no quantity.
        Using watcher As New DialogWatcher(), input As New Answers()
            Dim f = OpenInventory()
            SelectLocation(f, "Engine 1")
            ' Selecting every row makes this a group move of BC900 and BC901.
            For Each r As DataGridViewRow In f.TblInventoryDataGridView.Rows
                r.Selected = True
            Next
            ClickOn(f.PicMoveInventory)
            f.NewLocationComboBox.Text = "Engine 2"
            ClickOn(f.MoveButton)
            Assert.Equal(Location(customer, "Engine 2").ToString, ItemField(customer, "BC900", "EquipmentLocation_LocationID"))
            Assert.Equal(Location(customer, "Engine 1").ToString, ItemField(customer, "BC901", "EquipmentLocation_LocationID"))
            ' BC900, quantity 1, moves to Engine 2. BC901, quantity 4, stays in Engine 1, and a
            ' message says it cannot be moved with a group select.
            Assert.Contains(watcher.Seen, Function(s) s.Contains("can not be moved with a group select"))
            f.Close()
        End Using
    End Sub

End Class
