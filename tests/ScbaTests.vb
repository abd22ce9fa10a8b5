Imports System.Reflection
Imports Data_Demon

'SCBA packs, cylinders, masks and batteries, reached from the main menu's SCBA tile: the pack form, and
'from it the cylinder, mask and battery forms.
Public Class ScbaTests
    Inherits UsersScbaScreens

    'Behind the licence check with SCBA edit rights.
    Private Shared Function NewDepartment() As Integer
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' Both flags are set so the tile opens the forms with their edit controls showing. The
        ' read-only test turns the edit flag off again after this call.
        Forms.frmLogin.ScbaButtonEdit = True
        Forms.frmLogin.ScbaButtonEnabled = True
        Forms.frmLogin.UserNameComboBox.Text = "tester"
        Return customer
    End Function

    'The SCBA tile, and the pack form once its load timer has filled it.
    Private Shared Sub FromTile(job As Action(Of frmScbaPack))
        Dim menu = ShowMenu()
        Opens(Of frmScbaPack)(menu.PicSCBA,
            Sub(f)
                ' The wait ends as soon as the manufacturer list or the pack table has items,
                ' giving up after 3. Either one shows that the load timer has run, even for a
                ' department with no packs. The result is not asserted, so the job runs either
                ' way.
                DialogWatcher.PumpUntil(Function() f.ManufacturerComboBox.Items.Count > 0 OrElse f.DataDemonDataSet.ScbaPackInventory.Count > 0, 3)
                job(f)
            End Sub)
    End Sub

    'A form opened by a button of the pack form, once its load timer has run.
    Private Shared Sub FromPack(Of T As Form)(button As Func(Of frmScbaPack, Control), job As Action(Of T))
        ' The pack form is opened from the tile, and the button picked from it opens the child
        ' form.
        FromTile(Sub(p) Opens(Of T)(button(p),
                     Sub(f)
                         ' The child form has a fixed 400 pause for its own load timer, instead of
                         ' a condition to wait for.
                         Pump(400)
                         job(f)
                     End Sub))
    End Sub

    'A new row as Add starts it, with the values typed in.
    Private Shared Sub AddItem(add As Control, values As Dictionary(Of Control, Object))
        ' Add is clicked first so that the values go into the new row. Each control then gets its
        ' value in dictionary order.
        ClickOn(add)
        For Each v In values
            Type(v.Key, v.Value)
        Next
    End Sub

    'The maintenance editor opened by Add or a double-click: an entry typed in and saved.
    Private Shared Sub Maintenance(opener As Action, item As String, by As String, cost As Decimal)
        Dim editor As Form = Nothing
        ' The editor is found by a 100 ms poll rather than after the opener returns. The timer
        ' starts before the opener runs, so the editor is caught even if the opener does not
        ' return while it is open.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Any visible form whose type name starts with frmEditScba counts,
                               ' so the same helper serves the pack, cylinder, mask and battery
                               ' editors.
                               editor = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name.StartsWith("frmEditScba") AndAlso f.Visible)
                               If editor IsNot Nothing Then t.Stop()
                           End Sub
        t.Start()
        opener()
        ' Pumping stops once the editor is found or after 10. The NotNull assertion then fails
        ' clearly if none appeared.
        DialogWatcher.PumpUntil(Function() editor IsNot Nothing, 10)
        t.Dispose()
        Assert.NotNull(editor)
        Type(editor.Controls.Find("Maint_ItemComboBox", True)(0), item)
        Type(editor.Controls.Find("Work_Completed_ByComboBox", True)(0), by)
        ' The cost is typed with two decimals, so 45.5 becomes "45.50" and 60 becomes "60.00".
        Type(editor.Controls.Find("CostNumericUpDown", True)(0), cost.ToString("0.00"))
        ClickOn(editor.Controls.Find("PicSave", True)(0))
        ' Saving is expected to close or hide the editor, which ends this wait.
        DialogWatcher.PumpUntil(Function() editor.IsDisposed OrElse Not editor.Visible, 5)
    End Sub

    'Add, edit (double-click) and delete a maintenance entry of the item shown, beside the entry it already has.
    Private Shared Sub MaintenanceJob(f As Form, grid As DataGridView, table As String, itemColumn As String, itemId As Object, watcher As DialogWatcher)
        ' The before query counts the entry WithAnEntry seeded. It must stay at 1 through the add,
        ' the edit and the delete, which shows that each step touched only its own row.
        Dim before = "SELECT COUNT(*) FROM " & table & " WHERE " & itemColumn & " = @p0 AND MaintItem = 'Visual check' AND Cost = 10 AND LogDate = '2023-01-01'"
        Dim add = f.Controls.Find("PicAddMaintenance", True)(0)
        Maintenance(Sub() ClickOn(add), "Flow test", "Shop", 45.5D)
        ' The added entry must carry the typed item, worker and cost, and today's date as its log
        ' date.
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & table & " WHERE " & itemColumn & " = @p0 AND MaintItem = 'Flow test' AND WorkCompletedBy = 'Shop' AND Cost = 45.5 AND LogDate = CURDATE()", itemId))
        Assert.Equal(1L, Count(before, itemId))
        ' The grid is read sorted, so the check does not depend on its row order.
        Assert.Equal({"Flow test", "Visual check"}, Listed(grid, "MaintItem"))

        ' The double-click opens the editor on the added entry. After it is saved as Hydro test,
        ' the item still has two entries, so the entry was changed in place rather than added
        ' again.
        Maintenance(Sub() DoubleClickRow(grid, RowOf(grid, "Flow test")), "Hydro test", "Shop", 60D)
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & table & " WHERE " & itemColumn & " = @p0 AND MaintItem = 'Hydro test' AND Cost = 60", itemId))
        Assert.Equal(1L, Count(before, itemId))
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM " & table & " WHERE " & itemColumn & " = @p0", itemId))

        ' The watcher answers Yes to the delete confirmation that the next click raises.
        watcher.Answer = DialogResult.Yes
        ClickRow(grid, "Hydro test")
        ClickOn(f.Controls.Find("PicDeleteMaintenance", True)(0))
        Assert.Equal(1L, Count(before, itemId))
        ' Only the seeded entry remains after the delete.
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & table & " WHERE " & itemColumn & " = @p0", itemId))
    End Sub

    'What the grid shows in a column, sorted.
    Private Shared Function Listed(grid As DataGridView, column As String) As String()
        ' The column is matched by its bound property, not its header. The blank new-row
        ' placeholder is skipped, and FormattedValue gives the text as displayed.
        Dim c = grid.Columns.Cast(Of DataGridViewColumn).First(Function(x) x.DataPropertyName = column)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(c.Index).FormattedValue)).OrderBy(Function(x) x).ToArray()
    End Function

    Private Shared Function RowOf(grid As DataGridView, text As String) As Integer
        ' This returns the first row with any cell displaying exactly the text, and throws when
        ' none does.
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.FormattedValue) = text)).Index
    End Function

    'A row picked in the list: a click on it.
    Private Shared Sub Pick(grid As DataGridView, index As Integer)
        ' The current cell must be a visible one, because DataGridView refuses to make a hidden
        ' cell current. DoEvents lets the form react to the row change before the next step.
        grid.CurrentCell = grid.Rows(index).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        Application.DoEvents()
    End Sub

    Private Shared Function IdOf(sql As String, customer As Integer) As Integer
        Return CInt(Db.Scalar(sql, customer))
    End Function

    'The item's id, once it holds one maintenance entry.
    Private Shared Function WithAnEntry(sql As String, customer As Integer, table As String, itemColumn As String) As Integer
        ' The id comes from the first row the query returns. The tests insert a single item first.
        ' That item then gets one dated 'Visual check' entry with cost 10, which MaintenanceJob's
        ' before query looks for.
        Dim id = IdOf(sql, customer)
        Db.Exec("INSERT INTO " & table & " (Customers_CustomerID, " & itemColumn & ", LogDate, MaintItem, WorkCompletedBy, Cost) VALUES (@p0, @p1, '2023-01-01', 'Visual check', 'Crew', 10)", customer, id)
        Return id
    End Function

    <Fact>
    Public Sub AddEditAndDeleteAPack()
        Dim customer = NewDepartment()
        ' The existing pack has no serial number. The assertion after the save checks that it
        ' stays NULL, so adding a pack must leave the other pack unchanged.
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, Manufacturer, InserviceDate, ScheduledRetireDate) VALUES (@p0, '1', 'MSA', '2020-01-01', '2035-01-01')", customer)
        Using watcher As New DialogWatcher()
            FromTile(
                Sub(f)
                    AddItem(f.PicAdd, New Dictionary(Of Control, Object) From {
                        {f.ID_NumberTextBox, "7"}, {f.ManufacturerComboBox, "Scott"}, {f.ModelComboBox, "X3"}, {f.Serial_NumberTextBox, "SN-7"},
                        {f.LoacationComboBox, "ENGINE 1"}, {f.Inservice_DateDateTimePicker, New Date(2021, 5, 1)}, {f.Scheduled_Retire_DateDateTimePicker, New Date(2036, 5, 1)}})
                    ClickOn(f.PicSave)
                    ' Each typed value must reach its column, including both dates.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaPackInventory WHERE Customers_CustomerID = @p0 AND PackNumber = '7' AND Manufacturer = 'Scott' AND Model = 'X3' AND SerialNumber = 'SN-7' AND Loacation = 'ENGINE 1' AND InserviceDate = '2021-05-01' AND ScheduledRetireDate = '2036-05-01'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaPackInventory WHERE Customers_CustomerID = @p0 AND PackNumber = '1' AND Manufacturer = 'MSA' AND SerialNumber IS NULL AND InserviceDate = '2020-01-01' AND ScheduledRetireDate = '2035-01-01'", customer))

                    'edit and delete the pack that was there
                    Pick(f.TblScbaPackInventoryDataGridView, 0)
                    Type(f.Serial_NumberTextBox, "SN-1")
                    ClickOn(f.PicSave)
                    ' The serial typed after the pick is saved to pack '1', which confirms that
                    ' pack was the one picked.
                    Assert.Equal("SN-1", Db.Scalar("SELECT SerialNumber FROM ScbaPackInventory WHERE Customers_CustomerID = @p0 AND PackNumber = '1'", customer))
                    watcher.Answer = DialogResult.Yes
                    ClickOn(f.PicDelete)
                    ' Pack '1' is gone and pack '7' remains.
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM ScbaPackInventory WHERE Customers_CustomerID = @p0 AND PackNumber = '1'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaPackInventory WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            ' Messages without "Error" pass, but any message containing it fails.
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordAPacksMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, '1', '2020-01-01', '2035-01-01')", customer)
        Dim id = WithAnEntry("SELECT ScbaPackID FROM ScbaPackInventory WHERE Customers_CustomerID = @p0", customer, "ScbaPackMaint", "ScbaPackInventory_ScbaPackID")
        Using watcher As New DialogWatcher()
            ' The pack's maintenance grid is on the pack form itself, so no child form is opened.
            FromTile(Sub(f) MaintenanceJob(f, f.TblScbaPackMaintDataGridView, "ScbaPackMaint", "ScbaPackInventory_ScbaPackID", id, watcher))
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteACylinderWithItsHydroTestDate()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaCylinderInventory (Customers_CustomerID, CylinderNumber, InserviceDate, ScheduledRetireDate, HydroDueDate) VALUES (@p0, 'C1', '2020-01-01', '2035-01-01', '2024-06-01')", customer)
        Using watcher As New DialogWatcher()
            FromPack(Of frmScbaCylinder)(Function(p) p.OpenCylindersButton,
                Sub(f)
                    AddItem(f.PicAdd, New Dictionary(Of Control, Object) From {
                        {f.ID_NumberTextBox, "C12"}, {f.ManufacturerComboBox, "Luxfer"}, {f.Cylinder_TypeComboBox, "Carbon"}, {f.Rated_PressureComboBox, "4500"},
                        {f.Inservice_DateDateTimePicker, New Date(2019, 3, 1)}, {f.Scheduled_Retire_DateDateTimePicker, New Date(2034, 3, 1)},
                        {f.Hydro_Due_DateDateTimePicker, New Date(2024, 3, 1)}})
                    ClickOn(f.PicSave)
                    ' Besides the usual fields, the hydro due date of the new cylinder must be
                    ' saved.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0 AND CylinderNumber = 'C12' AND Manufacturer = 'Luxfer' AND CylinderType = 'Carbon' AND RatedPressure = '4500' AND InserviceDate = '2019-03-01' AND ScheduledRetireDate = '2034-03-01' AND HydroDueDate = '2024-03-01'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0 AND CylinderNumber = 'C1' AND Manufacturer IS NULL AND InserviceDate = '2020-01-01' AND HydroDueDate = '2024-06-01'", customer))

                    'the cylinder that was there passed its hydro test: the next one is due in five years
                    Pick(f.TblScbaCylinderInventoryDataGridView, 0)
                    Type(f.Hydro_Due_DateDateTimePicker, New Date(2029, 6, 1))
                    ClickOn(f.PicSave)
                    ' Only the hydro due date was changed, and the saved value must match it.
                    Assert.Equal(New Date(2029, 6, 1), CDate(Db.Scalar("SELECT HydroDueDate FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0 AND CylinderNumber = 'C1'", customer)))

                    watcher.Answer = DialogResult.Yes
                    ClickOn(f.PicDelete)
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0 AND CylinderNumber = 'C1'", customer))
                    ' Only the added cylinder is left.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordACylindersMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaCylinderInventory (Customers_CustomerID, CylinderNumber, InserviceDate, ScheduledRetireDate, HydroDueDate) VALUES (@p0, 'C1', '2020-01-01', '2035-01-01', '2025-01-01')", customer)
        Dim id = WithAnEntry("SELECT ScbaCylinderID FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0", customer, "ScbaCylinderMaint", "ScbaCylinderInventory_ScbaCylinderID")
        Using watcher As New DialogWatcher()
            FromPack(Of frmScbaCylinder)(Function(p) p.OpenCylindersButton,
                Sub(f)
                    ' This is the same add, edit and delete sequence as for a pack, run against
                    ' the cylinder's maintenance table and key.
                    MaintenanceJob(f, f.TblScbaCylinderMaintDataGridView, "ScbaCylinderMaint", "ScbaCylinderInventory_ScbaCylinderID", id, watcher)
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteAMask()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaMaskInventory (Customers_CustomerID, MaskNumber, Size, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'M1', 'Small', '2020-01-01', '2035-01-01')", customer)
        Using watcher As New DialogWatcher()
            FromPack(Of frmScbaMask)(Function(p) p.OpenFaceMaskButton,
                Sub(f)
                    AddItem(f.PicAdd, New Dictionary(Of Control, Object) From {
                        {f.ID_NumberTextBox, "M3"}, {f.ManufacturerComboBox, "MSA"}, {f.SizeComboBox, "Large"},
                        {f.Inservice_DateDateTimePicker, New Date(2022, 1, 1)}, {f.Scheduled_Retire_DateDateTimePicker, New Date(2032, 1, 1)}})
                    ClickOn(f.PicSave)
                    ' The mask's size, a choice of its own, must be saved along with the shared
                    ' fields.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0 AND MaskNumber = 'M3' AND Manufacturer = 'MSA' AND Size = 'Large' AND InserviceDate = '2022-01-01'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0 AND MaskNumber = 'M1' AND Size = 'Small' AND Manufacturer IS NULL AND InserviceDate = '2020-01-01'", customer))
                    Pick(f.TblScbaMaskInventoryDataGridView, 0)
                    Type(f.SizeComboBox, "Medium")
                    ClickOn(f.PicSave)
                    ' Changing only the size of the existing mask and saving must update that row.
                    Assert.Equal("Medium", Db.Scalar("SELECT Size FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0 AND MaskNumber = 'M1'", customer))
                    watcher.Answer = DialogResult.Yes
                    ClickOn(f.PicDelete)
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0 AND MaskNumber = 'M1'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordAMasksMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaMaskInventory (Customers_CustomerID, MaskNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'M1', '2020-01-01', '2035-01-01')", customer)
        Dim id = WithAnEntry("SELECT ScbaMaskID FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0", customer, "ScbaMaskMaint", "ScbaMaskInventory_ScbaMaskID")
        Using watcher As New DialogWatcher()
            FromPack(Of frmScbaMask)(Function(p) p.OpenFaceMaskButton,
                Sub(f)
                    ' The mask maintenance is checked through its own grid, table and key column.
                    MaintenanceJob(f, f.TblScbaMaskMaintDataGridView, "ScbaMaskMaint", "ScbaMaskInventory_ScbaMaskID", id, watcher)
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteABattery()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaBatteryInventory (Customers_CustomerID, BatteryNumber, SerialNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'B1', 'BSN1', '2020-01-01', '2035-01-01')", customer)
        Using watcher As New DialogWatcher()
            FromPack(Of frmScbaBattery)(Function(p) p.OpenBatteryButton,
                Sub(f)
                    AddItem(f.PicAdd, New Dictionary(Of Control, Object) From {
                        {f.ID_NumberTextBox, "B9"}, {f.ManufacturerComboBox, "MSA"}, {f.Serial_NumberTextBox, "BSN9"},
                        {f.Inservice_DateDateTimePicker, New Date(2023, 2, 1)}, {f.Scheduled_Retire_DateDateTimePicker, New Date(2027, 2, 1)}})
                    ClickOn(f.PicSave)
                    ' This checks the new battery's number, manufacturer, serial and retire date.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0 AND BatteryNumber = 'B9' AND Manufacturer = 'MSA' AND SerialNumber = 'BSN9' AND ScheduledRetireDate = '2027-02-01'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0 AND BatteryNumber = 'B1' AND SerialNumber = 'BSN1' AND Manufacturer IS NULL AND ScheduledRetireDate = '2035-01-01'", customer))
                    Pick(f.ScbaBatteryInventoryDataGridView, 0)
                    Type(f.Serial_NumberTextBox, "BSN10")
                    ClickOn(f.PicSave)
                    ' The serial change is saved to the battery that was already there, B1.
                    Assert.Equal("BSN10", Db.Scalar("SELECT SerialNumber FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0 AND BatteryNumber = 'B1'", customer))
                    watcher.Answer = DialogResult.Yes
                    ClickOn(f.PicDelete)
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0 AND BatteryNumber = 'B1'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordABatterysMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaBatteryInventory (Customers_CustomerID, BatteryNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'B1', '2020-01-01', '2035-01-01')", customer)
        Dim id = WithAnEntry("SELECT ScbaBatteryID FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0", customer, "ScbaBatteryMaint", "ScbaBatteryInventory_ScbaBatteryID")
        Using watcher As New DialogWatcher()
            ' The battery grid's name has no Tbl prefix, unlike the other maintenance grids.
            FromPack(Of frmScbaBattery)(Function(p) p.OpenBatteryButton, Sub(f) MaintenanceJob(f, f.ScbaBatteryMaintDataGridView, "ScbaBatteryMaint", "ScbaBatteryInventory_ScbaBatteryID", id, watcher))
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    'The battery screen waits while its maintenance editor is open, and takes input again once the editor closes.
    <Fact>
    Public Sub TheBatteryScreenWaitsForItsMaintenanceEditor()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaBatteryInventory (Customers_CustomerID, BatteryNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'B1', '2020-01-01', '2035-01-01')", customer)
        Using watcher As New DialogWatcher()
            FromPack(Of frmScbaBattery)(Function(p) p.OpenBatteryButton,
                Sub(f)
                    ClickOn(f.PicAddMaintenance)
                    Dim editor = Application.OpenForms.OfType(Of frmEditScbaBatteryMaintenance)().First(Function(x) x.Visible)
                    ' The battery form must be disabled while its maintenance editor is open.
                    Assert.False(f.Enabled)
                    editor.Close()
                    ' Closing the editor by itself, without saving, must enable the form again
                    ' once messages have been pumped.
                    Pump(200)
                    Assert.True(f.Enabled)
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub

    'The viewer's rendered lines once it shows from the print icon.
    Private Shared Function Printed(Of T As Form)(icon As Control) As String()
        Dim lines As String() = Nothing
        Opens(Of T)(icon, Sub(v)
                              ' The fixed pause gives the viewer's load time to fill its lists.
                              Pump(300)
                              'the maintenance reports are made for the item shown when Refresh is clicked
                              Dim pick = v.Controls.Find("IdNumberComboBox", True)
                              ' An item is picked only when the number box exists, is empty and
                              ' has items. A viewer without the box, such as an inventory viewer,
                              ' is left as it is.
                              If pick.Length > 0 AndAlso pick(0).Text = "" AndAlso CType(pick(0), ComboBox).Items.Count > 0 Then CType(pick(0), ComboBox).SelectedIndex = 0
                              Dim refresh = v.Controls.Find("RefreshButton", True)
                              ' Where there is no RefreshButton, whatever the viewer rendered on
                              ' loading is what gets read.
                              If refresh.Length > 0 Then ClickOn(refresh(0))
                              lines = FindViewer(v).RenderedLines
                          End Sub)
        ' If Opens never ran the callback, Nothing is returned, and the caller reports that report
        ' as not shown.
        Return lines
    End Function

    'The maintenance report of the item listed, then of a number typed that matches no item: that report does not
    'list the item's entries under the new number.
    Private Shared Sub UnknownNumber(Of T As Form)(icon As Control)
        Opens(Of T)(icon, Sub(v)
                              Pump(300)
                              Dim pick = CType(v.Controls.Find("IdNumberComboBox", True)(0), ComboBox)
                              ' The first listed item is chosen, and its report must show the
                              ' seeded 'Checked' entry.
                              pick.SelectedIndex = 0
                              ClickOn(v.Controls.Find("RefreshButton", True)(0))
                              Assert.Contains(FindViewer(v).RenderedLines, Function(l) l.Contains("Checked"))
                              ' Every seeded item is numbered '1', so "9" matches none of them.
                              Type(pick, "9")
                              ClickOn(v.Controls.Find("RefreshButton", True)(0))
                              Dim lines = FindViewer(v).RenderedLines
                              ' The check fails only when the report states the new number and
                              ' also still lists the 'Checked' entry. Keeping the old number, or
                              ' showing no entries, both pass.
                              Assert.False(lines.Contains("IDNumberParameter = 9") AndAlso lines.Any(Function(l) l.Contains("Checked")), GetType(T).Name & ": " & String.Join(" / ", lines))
                          End Sub)
    End Sub

    ''' <summary>
    ''' This is a depth-first search that returns the first ReportViewer in control order, or
    ''' Nothing.
    ''' </summary>
    Private Shared Function FindViewer(root As Control) As Microsoft.Reporting.WinForms.ReportViewer
        For Each c As Control In root.Controls
            If TypeOf c Is Microsoft.Reporting.WinForms.ReportViewer Then Return CType(c, Microsoft.Reporting.WinForms.ReportViewer)
            Dim inner = FindViewer(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub PrintEachInventoryAndMaintenanceReport()
        Dim customer = NewDepartment()
        ' Each item gets a distinct serial number, which is the text its inventory report must
        ' show.
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, SerialNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'P1', 'PSN-1', '2020-01-01', '2035-01-01')", customer)
        Db.Exec("INSERT INTO ScbaCylinderInventory (Customers_CustomerID, CylinderNumber, SerialNumber, InserviceDate, ScheduledRetireDate, HydroDueDate) VALUES (@p0, 'C1', 'CSN-1', '2020-01-01', '2035-01-01', '2025-01-01')", customer)
        Db.Exec("INSERT INTO ScbaMaskInventory (Customers_CustomerID, MaskNumber, SerialNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'M1', 'MSN-1', '2020-01-01', '2035-01-01')", customer)
        Db.Exec("INSERT INTO ScbaBatteryInventory (Customers_CustomerID, BatteryNumber, SerialNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, 'B1', 'BSN-1', '2020-01-01', '2035-01-01')", customer)
        ' INSERT ... SELECT attaches one dated entry to each item of this customer, using that
        ' item's generated id.
        Db.Exec("INSERT INTO ScbaPackMaint (Customers_CustomerID, ScbaPackInventory_ScbaPackID, LogDate, MaintItem, Cost) SELECT @p0, ScbaPackID, CURDATE(), 'Pack flow test', 1 FROM ScbaPackInventory WHERE Customers_CustomerID = @p0", customer)
        Db.Exec("INSERT INTO ScbaCylinderMaint (Customers_CustomerID, ScbaCylinderInventory_ScbaCylinderID, LogDate, MaintItem, Cost) SELECT @p0, ScbaCylinderID, CURDATE(), 'Cylinder hydro', 1 FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0", customer)
        Db.Exec("INSERT INTO ScbaMaskMaint (Customers_CustomerID, ScbaMaskInventory_ScbaMaskID, LogDate, MaintItem, Cost) SELECT @p0, ScbaMaskID, CURDATE(), 'Mask fit check', 1 FROM ScbaMaskInventory WHERE Customers_CustomerID = @p0", customer)
        Db.Exec("INSERT INTO ScbaBatteryMaint (Customers_CustomerID, ScbaBatteryInventory_ScbaBatteryID, LogDate, MaintItem, Cost) SELECT @p0, ScbaBatteryID, CURDATE(), 'Battery charge', 1 FROM ScbaBatteryInventory WHERE Customers_CustomerID = @p0", customer)
        Dim reports As New Dictionary(Of String, String())
        Using watcher As New DialogWatcher()
            FromTile(
                Sub(p)
                    ' The pack reports print from the pack form. The other reports print from each
                    ' child form opened from it, in turn.
                    reports("pack") = Printed(Of frmScbaPackInventoryReportViewer)(p.PicPrint)
                    reports("pack maintenance") = Printed(Of frmScbaPackMaintenanceReportViewer)(p.PicPrintMaintenance)
                    Opens(Of frmScbaCylinder)(p.OpenCylindersButton,
                        Sub(f)
                            Pump(400)
                            reports("cylinder") = Printed(Of frmScbaCylinderInventoryReportViewer)(f.PicPrint)
                            reports("cylinder maintenance") = Printed(Of frmScbaCylinderMaintenanceReportViewer)(f.PicPrintMaintenance)
                        End Sub)
                    Opens(Of frmScbaMask)(p.OpenFaceMaskButton,
                        Sub(f)
                            Pump(400)
                            reports("mask") = Printed(Of frmScbaMaskInventoryReportViewer)(f.PicPrint)
                            reports("mask maintenance") = Printed(Of frmScbaMaskMaintenanceReportViewer)(f.PicPrintMaintenance)
                        End Sub)
                    Opens(Of frmScbaBattery)(p.OpenBatteryButton,
                        Sub(f)
                            Pump(400)
                            reports("battery") = Printed(Of frmScbaBatteryInventoryReportViewer)(f.PicPrint)
                            reports("battery maintenance") = Printed(Of frmScbaBatteryMaintenanceReportViewer)(f.PicPrintMaintenance)
                        End Sub)
                End Sub)
            Assert.False(watcher.Seen.Any(Function(s) s.Contains("Error")), String.Join(" / ", watcher.Seen))
        End Using
        Dim expected As New Dictionary(Of String, String) From {
            {"pack", "PSN-1"}, {"cylinder", "CSN-1"}, {"mask", "MSN-1"}, {"battery", "BSN-1"},
            {"pack maintenance", "Pack flow test"}, {"cylinder maintenance", "Cylinder hydro"}, {"mask maintenance", "Mask fit check"}, {"battery maintenance", "Battery charge"}}
        For Each e In expected
            ' A report missing from the dictionary, or one that came back Nothing, is reported as
            ' not shown. Its lines must then contain the expected serial or maintenance item.
            Assert.True(reports.ContainsKey(e.Key) AndAlso reports(e.Key) IsNot Nothing, e.Key & " report not shown")
            Assert.True(reports(e.Key).Any(Function(l) l.Contains(e.Value)), e.Key & ": " & String.Join(" / ", reports(e.Key)))
        Next
    End Sub

    <Fact>
    Public Sub AMaintenanceReportOfAnUnknownNumberShowsNoOtherItemsEntries()
        Dim customer = NewDepartment()
        For Each k In {"Pack", "Cylinder", "Mask", "Battery"}
            ' The table and column names are built from k. For "Mask" they are ScbaMaskInventory,
            ' MaskNumber, ScbaMaskMaint, ScbaMaskInventory_ScbaMaskID and ScbaMaskID. Each item is
            ' numbered '1'.
            Db.Exec("INSERT INTO Scba" & k & "Inventory (Customers_CustomerID, " & k & "Number, InserviceDate, ScheduledRetireDate) VALUES (@p0, '1', '2020-01-01', '2035-01-01')", customer)
            ' Each item gets one entry named 'Checked', the text UnknownNumber looks for.
            Db.Exec("INSERT INTO Scba" & k & "Maint (Customers_CustomerID, Scba" & k & "Inventory_Scba" & k & "ID, LogDate, MaintItem, Cost) SELECT @p0, Scba" & k & "ID, CURDATE(), 'Checked', 1 FROM Scba" & k & "Inventory WHERE Customers_CustomerID = @p0", customer)
        Next
        Using watcher As New DialogWatcher()
            FromTile(
                Sub(p)
                    UnknownNumber(Of frmScbaPackMaintenanceReportViewer)(p.PicPrintMaintenance)
                    Opens(Of frmScbaCylinder)(p.OpenCylindersButton, Sub(f) UnknownNumber(Of frmScbaCylinderMaintenanceReportViewer)(f.PicPrintMaintenance))
                    Opens(Of frmScbaMask)(p.OpenFaceMaskButton, Sub(f) UnknownNumber(Of frmScbaMaskMaintenanceReportViewer)(f.PicPrintMaintenance))
                    Opens(Of frmScbaBattery)(p.OpenBatteryButton, Sub(f) UnknownNumber(Of frmScbaBatteryMaintenanceReportViewer)(f.PicPrintMaintenance))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub UploadOpenAndDeleteAPackAttachmentOverFtps()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, InserviceDate, ScheduledRetireDate) VALUES (@p0, '5', '2020-01-01', '2035-01-01')", customer)
        Dim packId = IdOf("SELECT ScbaPackID FROM ScbaPackInventory WHERE Customers_CustomerID = @p0", customer)
        Using server As New FtpsServer("scba_attachments"), watcher As New DialogWatcher()
            'what the main menu reads from Global_Messages (its load reads the newest row), and the folder the login makes
            Db.Exec("INSERT INTO Global_Messages (ftpUrl, ftpPort, ftpUser, ftpPW) VALUES ('127.0.0.1', @p0, 'anonymous', 'datademon')", server.Port)
            server.ServeTheMainMenu()
            ' The local Attachments folder must exist before an attachment is downloaded into it.
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Attachments"))
            Dim sheet = IO.Path.Combine(server.Folder, "flow test.txt")
            IO.File.WriteAllText(sheet, "Passed 2024")
            ' The stored name joins "doc", the customer id, "_PackID", the pack id, "! " and the
            ' file name. Customer 12 with pack 34 gives "doc12_PackID34! flow test.txt".
            Dim stored = "doc" & customer & "_PackID" & packId & "! flow test.txt"
            FromTile(
                Sub(f)
                    ' Tab index 1 is selected before the drop. The pause lets the form react to
                    ' the change.
                    f.ScbaTabControl.SelectedIndex = 1
                    Pump(200)
                    Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {sheet}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                    ' OnDragDrop is protected, so reflection delivers a file drop of the sheet to
                    ' the list box as a real drop would.
                    GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {drop})
                    ' The uploaded copy must keep the sheet's contents under the stored name.
                    Assert.Equal("Passed 2024", IO.File.ReadAllText(server.PathOf(stored)))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaPackAttachments WHERE Customers_CustomerID = @p0 AND ScbaPackInventory_ScbaPackID = @p1 AND PackNumber = '5' AND AttachmentFileName = @p2", customer, packId, stored))
                    Assert.Equal({stored}, f.AttachmentsListBox.Items.Cast(Of String).ToArray())

                    'open: downloaded into the Attachments folder, then handed to the default program
                    Dim local = IO.Path.Combine(Application.StartupPath, "Attachments", stored)
                    ' Deleting the local copy first means its later existence proves that the
                    ' double-click downloaded it.
                    IO.File.Delete(local)
                    f.AttachmentsListBox.SelectedIndex = 0
                    DoubleClickOn(f.AttachmentsListBox)
                    DialogWatcher.PumpUntil(Function() IO.File.Exists(local), 10)
                    ' The extra pause gives the download time to finish writing before the file is
                    ' read.
                    Pump(500)
                    Assert.Equal("Passed 2024", IO.File.ReadAllText(local))
                    IO.File.Delete(local)

                    f.AttachmentsListBox.SelectedIndex = 0
                    watcher.Answer = DialogResult.Yes
                    ClickOn(f.PicDeleteAttachment)
                    ' The server copy must disappear within 10, and the database row must go with
                    ' it.
                    DialogWatcher.PumpUntil(Function() Not IO.File.Exists(server.PathOf(stored)), 10)
                    Assert.False(IO.File.Exists(server.PathOf(stored)))
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM ScbaPackAttachments WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            'Under Mono, Process.Start of a data file finds no desktop handler; on Windows the default program opens it.
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error") AndAlso Not s.StartsWith("Error Opening Attachemts"))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutEditRightsTheScbaFormsAreReadOnly()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ScbaCylinderInventory (Customers_CustomerID, CylinderNumber, SerialNumber, InserviceDate, ScheduledRetireDate, HydroDueDate) VALUES (@p0, 'C1', 'CSN-1', '2020-01-01', '2035-01-01', '2025-01-01')", customer)
        ' NewDepartment turned edit rights on, and they are turned off here before any form opens.
        Forms.frmLogin.ScbaButtonEdit = False
        Using watcher As New DialogWatcher()
            FromTile(
                Sub(p)
                    Assert.Equal("SCBA Pack Inventory and Maintenance (Read Only)", p.PackLabel.Text)
                    ' None of the pack form's save, add or delete icons may show, for the items or
                    ' for their maintenance.
                    Assert.False(p.PicSave.Visible OrElse p.PicAdd.Visible OrElse p.PicDelete.Visible OrElse p.PicAddMaintenance.Visible OrElse p.PicDeleteMaintenance.Visible)
                    Opens(Of frmScbaCylinder)(p.OpenCylindersButton,
                        Sub(f)
                            Assert.False(f.PicSave.Visible OrElse f.PicAdd.Visible OrElse f.PicDelete.Visible)
                            'what is typed into a field that takes it is not saved by printing
                            Pump(400)
                            ' The serial field still accepts typing without edit rights, so
                            ' printing must not save what was typed.
                            Assert.True(f.Serial_NumberTextBox.Enabled)
                            Type(f.Serial_NumberTextBox, "CSN-2")
                            Printed(Of frmScbaCylinderInventoryReportViewer)(f.PicPrint)
                            ' The database keeps the original serial after printing.
                            Assert.Equal("CSN-1", Db.Scalar("SELECT SerialNumber FROM ScbaCylinderInventory WHERE Customers_CustomerID = @p0", customer))
                        End Sub)
                    Opens(Of frmScbaMask)(p.OpenFaceMaskButton, Sub(f) Assert.False(f.PicSave.Visible OrElse f.PicAdd.Visible OrElse f.PicDelete.Visible))
                    Opens(Of frmScbaBattery)(p.OpenBatteryButton, Sub(f) Assert.False(f.PicSave.Visible OrElse f.PicAdd.Visible OrElse f.PicDelete.Visible))
                End Sub)
        End Using
    End Sub

    'Save refills only the maintenance list, by the id the new pack row holds: the id the database gave it must come
    'back into the row, or the maintenance recorded before the form is reopened is stored under the temporary id (-1).
    <Fact>
    Public Sub MaintenanceOfAJustAddedPackIsKeptWithThatPack()
        Dim customer = NewDepartment()
        Using watcher As New DialogWatcher()
            FromTile(
                Sub(f)
                    ' Only the pack number is typed for the new pack.
                    AddItem(f.PicAdd, New Dictionary(Of Control, Object) From {{f.ID_NumberTextBox, "9"}})
                    ClickOn(f.PicSave)
                    ' The id is read from the database, because that id is the one the new row
                    ' must now hold.
                    Dim packId = IdOf("SELECT ScbaPackID FROM ScbaPackInventory WHERE Customers_CustomerID = @p0 AND PackNumber = '9'", customer)
                    ' Maintenance is added straight after the save, without reopening the form.
                    Maintenance(Sub() ClickOn(f.PicAddMaintenance), "Flow test", "Shop", 1D)
                    ' The entry must be stored under the pack's real id.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM ScbaPackMaint WHERE ScbaPackInventory_ScbaPackID = @p0", packId))
                End Sub)
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
    End Sub
End Class
