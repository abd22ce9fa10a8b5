Imports System.Reflection
Imports Data_Demon

'Apparatus, fuel and water logs, equipment maintenance: the forms driven as the program joins them.
Public Class ApparatusTests
    Implements IDisposable

    'Each test starts with fresh forms: the open ones are closed and the default instances dropped.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes every open form, setting DialogResult to Cancel first so a form shown with
        ' ShowDialog ends its modal loop as well. DoEvents then lets the close messages run. After
        ' that, each form field of My.Forms is disposed and cleared, so the next Forms.frmX read
        ' builds a new default instance. frmLogin and frmMainMenu are kept, so what a test sets on
        ' them (edit rights, user name, FTP settings) is still there in later tests until it is
        ' set again.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.DialogResult = DialogResult.Cancel
            f.Close()
        Next
        Application.DoEvents()
        For Each field In GetType(Data_Demon.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            If GetType(Form).IsAssignableFrom(field.FieldType) AndAlso field.Name <> "m_frmLogin" AndAlso field.Name <> "m_frmMainMenu" Then
                Dim f = CType(field.GetValue(Forms), Form)
                If f IsNot Nothing Then
                    f.Dispose()
                    field.SetValue(Forms, Nothing)
                End If
            End If
        Next
    End Sub

    Private Shared Sub ClickOn(c As Control)
        ' Calls the protected OnClick through reflection, which raises Click as a user's click
        ' would. This also works for PictureBox buttons, which have no PerformClick. DoEvents then
        ' runs what the handler posted. When the handler opens a modal form, this call does not
        ' return until that form closes.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Pump(ms As Integer)
        ' Keeps the message loop running for about ms milliseconds in 20 ms naps, so Load
        ' handlers, timers and posted work can run. Pump(800), for example, gives about 40 rounds
        ' of DoEvents. Without it, grids filled on load or by a timer would still be empty when
        ' the test reads them.
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Runs a job that opens a modal form, and hands back that form's report lines when it shows.
    Private Shared Function ReportOf(formName As String, job As Action) As String()
        Dim lines As String() = Nothing
        ' The timer runs on the UI thread, so its Tick only fires while job's modal form pumps
        ' messages. On the first tick that finds a visible form of that type name, it copies the
        ' viewer's RenderedLines and closes the form with Cancel, which lets job return. The lines
        ' Is Nothing test keeps it from reading a second time. If no such form ever shows, job
        ' returns normally and Nothing is handed back.
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = formName AndAlso f.Visible AndAlso lines Is Nothing Then
                                           ' The viewer is looked up as a direct child of the form
                                           ' named ReportViewer1; nested controls are not
                                           ' searched.
                                           Dim viewer = CType(f.Controls("ReportViewer1"), Microsoft.Reporting.WinForms.ReportViewer)
                                           lines = viewer.RenderedLines
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   Next
                               End Sub
            t.Start()
            job()
        End Using
        Return lines
    End Function

    Private Shared ReadOnly Property Forms As Data_Demon.My.MyProject.MyForms
        Get
            ' These are the program's My.Forms default instances; reading a disposed or cleared
            ' one makes a new form.
            Return Data_Demon.My.MyProject.Forms
        End Get
    End Property

    'Behind the licence check with edit rights for apparatus, logs and maintenance.
    Private Shared Function NewDepartment() As Integer
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        Forms.frmLogin.ApparatusButtonEdit = True
        Forms.frmLogin.FuelUsageButtonEdit = True
        Forms.frmLogin.EquipmentMaintButtonEdit = True
        ' The user name is what the program records as the user of a delete, as in the DeletedBy =
        ' 'tester' check below.
        Forms.frmLogin.UserNameComboBox.Text = "tester"
        Return customer
    End Function

    Private Shared Function Count(sql As String, ParamArray args() As Object) As Long
        ' COUNT(*) comes back as a 64-bit integer, so the tests compare against Long literals such
        ' as 1L.
        Return CLng(Db.Scalar(sql, args))
    End Function

    <Fact>
    Public Sub AddEditSaveAndDeleteAnApparatus()
        Dim customer = NewDepartment()
        ' Engine 1 is seeded only so the checks can show that saving and deleting Rescue 7 leaves
        ' other rows alone.
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, Description, InserviceDate) VALUES (@p0, 'Engine 1', 'Pumper', '2020-01-01')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmApparatus
            f.Show()
            ' Gives the form time to load its grids before the buttons are pressed.
            Pump(800)
            ClickOn(f.PicAdd)
            f.ApparatusNameTextBox.Text = "Rescue 7"
            f.DescriptionTextBox.Text = "Heavy rescue"
            ClickOn(f.PicSave)
            Assert.Equal("Heavy rescue", Db.Scalar("SELECT Description FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Rescue 7'", customer))
            Assert.Equal("Pumper", Db.Scalar("SELECT Description FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Engine 1'", customer))
            ' Saving a new apparatus also puts its name into three lookup lists: apparatus,
            ' qualified to operate, and equipment locations.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusList WHERE Customers_CustomerID = @p0 AND Apparatus = 'Rescue 7'", customer))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM QualifiedToOperateList WHERE Customers_CustomerID = @p0 AND QualifiedToOperate = 'Rescue 7'", customer))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = 'Rescue 7'", customer))

            ClickRow(f.TblApparatusDataGridView, "Rescue 7")
            f.DescriptionTextBox.Text = "Rescue truck"
            ClickOn(f.PicSave)
            Assert.Equal("Rescue truck", Db.Scalar("SELECT Description FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Rescue 7'", customer))
            Assert.Equal("Pumper", Db.Scalar("SELECT Description FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Engine 1'", customer))
            'saving again adds nothing to the lists
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusList WHERE Customers_CustomerID = @p0 AND Apparatus = 'Rescue 7'", customer))

            ClickRow(f.TblApparatusDataGridView, "Rescue 7")
            ' The watcher answers Yes to the delete question that PicDelete asks.
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            ' The grid reloads after the delete and now holds only the seeded apparatus.
            Assert.Equal({"Engine 1"}, f.TblApparatusDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Engine 1'", customer))
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Rescue 7'", customer))
            ' Each delete is logged in DeletedRecords with the apparatus name and the login's user
            ' name.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM DeletedRecords WHERE Customers_CustomerID = @p0 AND DeletedRecord = 'Deleted Apparatus Rescue 7' AND DeletedBy = 'tester'", customer))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub AddTheFirstApparatusOfADepartment()
        Dim customer = NewDepartment()
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ClickOn(f.PicAdd)
            f.ApparatusNameTextBox.Text = "Engine 1"
            ClickOn(f.PicSave)
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Engine 1'", customer))
            ' Adding to an empty department must not put a blank entry into the apparatus list.
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusList WHERE Customers_CustomerID = @p0 AND Apparatus = ''", customer))
            f.Close()
            ' No message box of any kind is expected, not only no errors.
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'The second question says so: deleting an apparatus deletes its maintenance records.
    <Fact>
    Public Sub DeletingAnApparatusDeletesItsMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Rescue 7', '2020-01-01')", customer)
        Dim apparatusId = CInt(Db.Scalar("SELECT ApparatusID FROM Apparatus WHERE Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO ApparatusMaint (Customers_CustomerID, Apparatus_ApparatusID, MaintItem, ScheduledDate) VALUES (@p0, @p1, 'Pump test', '2024-01-01')", customer, apparatusId)
        ' Answer is set before the form opens, so both delete questions get Yes.
        Using watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}
            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ClickRow(f.TblApparatusDataGridView, "Rescue 7")
            ' The maintenance row is selected too, yet the delete still removes the apparatus, and
            ' the checks below show its maintenance is removed with it.
            ClickRow(f.TblApparatusMaintDataGridView, "Pump test")
            ClickOn(f.PicDelete)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM Apparatus WHERE Customers_CustomerID = @p0", customer))
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Customers_CustomerID = @p0", customer))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub RecordApparatusMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        Dim apparatusId = CInt(Db.Scalar("SELECT ApparatusID FROM Apparatus WHERE Customers_CustomerID = @p0", customer))
        ' The existing Tire rotation entry lets the checks confirm that adding and editing another
        ' entry leave it unchanged.
        Db.Exec("INSERT INTO ApparatusMaint (Customers_CustomerID, Apparatus_ApparatusID, MaintItem, Comments, ScheduledDate) VALUES (@p0, @p1, 'Tire rotation', 'Done', '2024-01-01')", customer, apparatusId)
        Db.Exec("INSERT INTO MaintenanceList (Customers_CustomerID, MaintenanceItem) VALUES (@p0, 'Oil change')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ' ClickOn returns while the editor is still open, so the editor is shown modeless and
            ' can be filled in directly.
            ClickOn(f.PicAddMaintenance)
            Dim m = Forms.frmEditApparatusMaintenance
            Pump(300)
            ' The item dropdown is filled from the department's MaintenanceList.
            Assert.Contains("Oil change", m.MaintItemComboBox.Items.Cast(Of String))
            m.MaintItemComboBox.Text = "Oil change"
            m.Work_Completed_ByComboBox.Text = "County shop"
            m.OdometerTextBox.Text = "12345"
            m.CostNumericUpDown.Value = 89.5D
            ClickOn(m.PicSaveInventory)
            ' Cost is stored as 89.5 and the odometer as the text '12345'.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Customers_CustomerID = @p0 AND Apparatus_ApparatusID = @p1 AND MaintItem = 'Oil change' AND Cost = 89.5 AND Odometer = '12345'", customer, apparatusId))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0 AND MaintItem = 'Tire rotation' AND Comments = 'Done'", apparatusId))
            ' The maintenance grid is refreshed after the save: the seeded entry plus the new one,
            ' without the grid's blank new row.
            Assert.Equal(2, f.TblApparatusMaintDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            'edit the entry: double-click its row
            ClickRow(f.TblApparatusMaintDataGridView, "Oil change")
            ' OnCellDoubleClick is raised through reflection on column 1 of the selected row,
            ' which opens the editor on that entry.
            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TblApparatusMaintDataGridView, {New DataGridViewCellEventArgs(1, f.TblApparatusMaintDataGridView.CurrentRow.Index)})
            Pump(300)
            ' The default instance is read again, because the editor closed by the save was
            ' disposed and My.Forms hands back a new form.
            m = Forms.frmEditApparatusMaintenance
            Assert.Equal("Oil change", m.MaintItemComboBox.Text)
            m.CommentsComboBox.Text = "Filter replaced too"
            ClickOn(m.PicSaveInventory)
            Assert.Equal("Filter replaced too", Db.Scalar("SELECT Comments FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0 AND MaintItem = 'Oil change'", apparatusId))
            Assert.Equal("Done", Db.Scalar("SELECT Comments FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0 AND MaintItem = 'Tire rotation'", apparatusId))

            ClickRow(f.TblApparatusMaintDataGridView, "Oil change")
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteMaintenance)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0 AND MaintItem = 'Oil change'", apparatusId))
            ' Only the Tire rotation entry is left for this apparatus.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0", apparatusId))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteFuelLogEntries()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ApparatusList (Customers_CustomerID, Apparatus) VALUES (@p0, 'Engine 1')", customer)
        ' One active and one inactive member, to check that the member dropdown lists both.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'Smith', 'Ann', 'Active'), (@p0, '102', 'Jones', 'Bo', 'Inactive')", customer)
        Db.Exec("INSERT INTO FuelUsage (Customers_CustomerID, Vehicle, Gallons, FuelType, Odometer, Cost, Notes, FuelDate) VALUES (@p0, 'Engine 1', 10, 'Gas', '9000', 0, 'Earlier', '2024-01-01')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmFuelLogs
            f.Show()
            Pump(300)
            Assert.Contains("Engine 1", f.txtVehicle.Items.Cast(Of String))
            ' Member entries are the ID, two spaces, "Last, First" and four trailing spaces, so
            ' the test types them exactly that way.
            Assert.Contains("101  Smith, Ann    ", f.txtMember.Items.Cast(Of String))
            Assert.Contains("102  Jones, Bo    ", f.txtMember.Items.Cast(Of String))
            ClickOn(f.PicAdd)
            f.txtVehicle.Text = "Engine 1"
            f.txtFuelType.Text = "Diesel"
            f.txtMember.Text = "101  Smith, Ann    "
            f.GallonsUsed.Value = 40
            f.Odometer.Value = 12000
            ClickOn(f.PicSave)
            ' A new fuel entry is dated today, so it is found with FuelDate = CURDATE().
            Assert.Equal(40D, CDec(Db.Scalar("SELECT Gallons FROM FuelUsage WHERE Customers_CustomerID = @p0 AND Vehicle = 'Engine 1' AND FuelType = 'Diesel' AND FuelDate = CURDATE()", customer)))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM FuelUsage WHERE Customers_CustomerID = @p0 AND FuelType = 'Gas' AND Gallons = 10 AND Notes = 'Earlier'", customer))

            ' ClickRow finds the row by the cell text Diesel.
            ClickRow(f.FuelDataGridView, "Diesel")
            f.txtNotes.Text = "Topped off"
            ClickOn(f.PicSave)
            Assert.Equal("Topped off", Db.Scalar("SELECT Notes FROM FuelUsage WHERE Customers_CustomerID = @p0 AND FuelType = 'Diesel'", customer))
            Assert.Equal("Earlier", Db.Scalar("SELECT Notes FROM FuelUsage WHERE Customers_CustomerID = @p0 AND FuelType = 'Gas'", customer))

            ClickRow(f.FuelDataGridView, "Diesel")
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM FuelUsage WHERE Customers_CustomerID = @p0 AND FuelType = 'Diesel'", customer))
            ' Only the seeded Gas entry is left.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM FuelUsage WHERE Customers_CustomerID = @p0", customer))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteWaterLogEntriesFromTheFuelLog()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ApparatusList (Customers_CustomerID, Apparatus) VALUES (@p0, 'Tanker 3')", customer)
        Db.Exec("INSERT INTO WaterUsage (Customers_CustomerID, Vehicle, Gallons, Notes, DateUsed) VALUES (@p0, 'Tanker 3', 1000, 'Drill', '2024-01-01')", customer)
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '102', 'Jones', 'Bo', 'Inactive')", customer)
        Using watcher As New DialogWatcher()
            Dim fuel = Forms.frmFuelLogs
            fuel.Show()
            Pump(300)
            Dim f As frmWaterLogs = Nothing
            ' PicWater opens the water log with ShowDialog, so ClickOn blocks. This timer's Tick
            ' runs inside that modal loop. It stops itself first so it runs only once, then adds,
            ' saves and edits an entry, and closes the dialog with OK so ClickOn returns.
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   f = Forms.frmWaterLogs
                                   Assert.Contains("Tanker 3", f.txtVehicle.Items.Cast(Of String))
                                   ClickOn(f.PicAdd)
                                   f.txtVehicle.Text = "Tanker 3"
                                   f.GallonsUsed.Value = 2500
                                   ClickOn(f.PicSave)
                                   ' The water grid shows gallons with two decimals, so the 2500
                                   ' entry is found as "2500.00".
                                   ClickRow(f.WaterDataGridView, "2500.00")
                                   f.txtNotes.Text = "Brush fire"
                                   ClickOn(f.PicSave)
                                   f.DialogResult = DialogResult.OK
                               End Sub
            t.Start()
            ClickOn(fuel.PicWater)
            ' The timer is disposed only after the modal form has closed and ClickOn has returned.
            t.Dispose()
            Assert.Equal("Brush fire", Db.Scalar("SELECT Notes FROM WaterUsage WHERE Customers_CustomerID = @p0 AND Vehicle = 'Tanker 3' AND Gallons = 2500", customer))
            Assert.Equal("Drill", Db.Scalar("SELECT Notes FROM WaterUsage WHERE Customers_CustomerID = @p0 AND Gallons = 1000", customer))

            f = Forms.frmWaterLogs
            ' This time the water log is shown modeless, so it can be driven without a timer.
            f.Show()
            Pump(300)
            ' Inactive members are also offered in the water log.
            Assert.Contains("102  Jones, Bo    ", f.txtMember.Items.Cast(Of String))
            ClickRow(f.WaterDataGridView, "Brush fire")
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM WaterUsage WHERE Customers_CustomerID = @p0 AND Gallons = 2500", customer))
            ' Only the seeded 1000-gallon Drill entry is left.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM WaterUsage WHERE Customers_CustomerID = @p0", customer))
            f.Close()
            fuel.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub LogEquipmentMaintenanceEditItAndPrintTheLog()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO EquipmentLocations (Customers_CustomerID, EquipmentLocation) VALUES (@p0, 'Engine 1')", customer)
        Dim locationId = CInt(Db.Scalar("SELECT EquipmentLocationsID FROM EquipmentLocations WHERE Customers_CustomerID = @p0", customer))
        ' The spreader sits on the Engine 1 location (PersonalInventory 0), while the coat below
        ' belongs to a member (PersonalInventory 1). The two check boxes switch between these two
        ' kinds.
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, InventoryItem, InventoryNumber, PersonalInventory, EquipmentLocation_LocationID, EquipmentLocation) VALUES (@p0, 'Hydraulic spreader', 'E-1', 0, @p1, 'Engine 1')", customer, locationId)
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'Smith', 'Ann', 'Active')", customer)
        Dim memberId = CStr(Db.Scalar("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, InventoryItem, InventoryNumber, PersonalInventory, MemberInformation_MemberID) VALUES (@p0, 'Turnout coat', 'P-9', 1, @p1)", customer, memberId)
        Dim spreader = CInt(Db.Scalar("SELECT EquipmentID FROM Inventory WHERE InventoryItem = 'Hydraulic spreader' AND Customers_CustomerID = @p0", customer))
        Dim coat = CInt(Db.Scalar("SELECT EquipmentID FROM Inventory WHERE InventoryItem = 'Turnout coat' AND Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO EquipmentMaint (Customers_CustomerID, Inventory_EquipmentID, MaintItem, Comments, CompletedDate) VALUES (@p0, @p1, 'Pressure test', 'Passed', '2024-01-01')", customer, spreader)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmMaintenance
            f.Show()
            Pump(300)

            'equipment on an apparatus
            f.EquipmentInventoryCheckBox.Checked = True
            Pump(200)
            Assert.Equal(spreader, CInt(f.CurrentSelectedEquipmentID))
            ClickOn(f.PicAddMaintenance)
            Pump(300)
            Dim m = Forms.frmEditEquipmentMaintenance
            m.Maint_ItemComboBox.Text = "Annual service"
            m.Work_Completed_ByComboBox.Text = "Vendor"
            m.CostNumericUpDown.Value = 150
            ClickOn(m.PicSave)
            ' A new equipment entry is dated today, and the seeded Pressure test entry keeps its
            ' own date and comment.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentMaint WHERE Customers_CustomerID = @p0 AND Inventory_EquipmentID = @p1 AND MaintItem = 'Annual service' AND Cost = 150 AND CompletedDate = CURDATE()", customer, spreader))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentMaint WHERE Inventory_EquipmentID = @p0 AND MaintItem = 'Pressure test' AND Comments = 'Passed' AND CompletedDate = '2024-01-01'", spreader))

            'a member's inventory item
            f.MemberInventoryCheckBox.Checked = True
            Pump(200)
            Assert.Equal(coat, CInt(f.CurrentSelectedEquipmentID))
            ClickOn(f.PicAddMaintenance)
            Pump(300)
            m = Forms.frmEditEquipmentMaintenance
            m.Maint_ItemComboBox.Text = "Cleaned"
            ClickOn(m.PicSave)
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentMaint WHERE Inventory_EquipmentID = @p0 AND MaintItem = 'Cleaned'", coat))

            'edit the coat's entry from the log grid
            ClickRow(f.TblEquipmentMaintLogDataGridView, "Cleaned")
            ' As with apparatus maintenance, a double-click on the row reopens the editor on that
            ' entry.
            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TblEquipmentMaintLogDataGridView, {New DataGridViewCellEventArgs(1, f.TblEquipmentMaintLogDataGridView.CurrentRow.Index)})
            Pump(300)
            m = Forms.frmEditEquipmentMaintenance
            Assert.Equal("Cleaned", m.Maint_ItemComboBox.Text)
            m.CommentsComboBox.Text = "Washed per NFPA 1851"
            ClickOn(m.PicSave)
            Assert.Equal("Washed per NFPA 1851", Db.Scalar("SELECT Comments FROM EquipmentMaint WHERE Inventory_EquipmentID = @p0", coat))

            'print the log of the selected item
            Dim lines = ReportOf("frmEquipmentMaintenanceReportViewer", Sub() ClickOn(f.PicPrint))
            Assert.Contains("Report: Data_Demon.rptEquipmentMaintenance.rdlc", lines)
            Assert.Contains("InventoryItemParameter = Turnout coat", lines)
            ' The report holds only the selected coat's log: one row, even though the spreader has
            ' two entries.
            Assert.Contains("Data source DataSet1 (1 rows)", lines)
            Assert.Contains(lines, Function(l) l.Contains("Cleaned") AndAlso l.Contains("Washed per NFPA 1851"))
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))

            'a delete the database refuses is reported, and so is the save that closing the form tries again
            watcher.Answer = DialogResult.Yes
            ImporterTests.Refusing("EquipmentMaint", Sub()
                                                         ClickOn(f.PicDeleteMaintenance)
                                                         f.Close()
                                                     End Sub, "DELETE")
            ' Exactly two error messages, in this order: the refused delete, and the save tried
            ' when the form closes.
            Assert.Equal({"Delete Error: Database unavailable", "Save Error: Database unavailable"}, watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub EditTheMaintenanceLookupLists()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        Db.Exec("INSERT INTO MaintenanceList (Customers_CustomerID, MaintenanceItem) VALUES (@p0, 'Old MaintenanceItem')", customer)
        Db.Exec("INSERT INTO WorkCompletedByList (Customers_CustomerID, WorkCompletedBy) VALUES (@p0, 'Old WorkCompletedBy')", customer)
        Db.Exec("INSERT INTO CommentsList (Customers_CustomerID, Comments) VALUES (@p0, 'Old Comments')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ClickOn(f.PicAddMaintenance)
            Pump(300)
            Dim m = Forms.frmEditApparatusMaintenance

            'each pencil opens its list as a dialog; a new entry shows in the editor's dropdown once the list closes
            Dim cases = {
                New With {.Pencil = CType(m.PicEditMaintItemList, Control), .Form = "frmMaintenanceItemList", .Box = CType(m.MaintItemComboBox, ComboBox), .Table = "MaintenanceList", .Column = "MaintenanceItem"},
                New With {.Pencil = CType(m.PicEditWorkCompletedByList, Control), .Form = "frmWorkCompletedByList", .Box = m.Work_Completed_ByComboBox, .Table = "WorkCompletedByList", .Column = "WorkCompletedBy"},
                New With {.Pencil = CType(m.PicEditCommentsList, Control), .Form = "frmCommentsList", .Box = m.CommentsComboBox, .Table = "CommentsList", .Column = "Comments"}}
            For Each c In cases
                ' Each list editor opens as a modal dialog, so a fresh timer per case drives it
                ' from inside that dialog's loop. Until the dialog is visible, a tick just
                ' returns. After that, it stops the timer, adds a row, types the new value, saves,
                ' and closes the dialog with OK.
                Dim t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       Dim list = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = c.Form AndAlso x.Visible)
                                       If list Is Nothing Then Return
                                       t.Stop()
                                       ClickOn(CType(list.Controls.Find("PicAdd", True)(0), Control))
                                       TypeInCell(list.Controls.OfType(Of DataGridView).First(), "New " & c.Column)
                                       ClickOn(CType(list.Controls.Find("PicSave", True)(0), Control))
                                       list.DialogResult = DialogResult.OK
                                   End Sub
                t.Start()
                ' This call blocks until the timer has closed the list dialog.
                ClickOn(c.Pencil)
                t.Dispose()
                Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & c.Table & " WHERE Customers_CustomerID = @p0 AND " & c.Column & " = @p1", customer, "New " & c.Column))
                Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & c.Table & " WHERE Customers_CustomerID = @p0 AND " & c.Column & " = @p1", customer, "Old " & c.Column))
                ' The editor's dropdown is reloaded once the list closes, so the new entry can be
                ' picked at once.
                Assert.Contains("New " & c.Column, c.Box.Items.Cast(Of String))
            Next

            'delete an entry from a list
            Dim d As New Timer With {.Interval = 200}
            AddHandler d.Tick, Sub()
                                   Dim list = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = "frmCommentsList" AndAlso x.Visible)
                                   If list Is Nothing Then Return
                                   d.Stop()
                                   ClickRow(list.Controls.OfType(Of DataGridView).First(), "Old Comments")
                                   watcher.Answer = DialogResult.Yes
                                   ClickOn(CType(list.Controls.Find("PicDelete", True)(0), Control))
                                   ClickOn(CType(list.Controls.Find("PicSave", True)(0), Control))
                                   list.DialogResult = DialogResult.OK
                               End Sub
            d.Start()
            ClickOn(m.PicEditCommentsList)
            d.Dispose()
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM CommentsList WHERE Customers_CustomerID = @p0 AND Comments = 'Old Comments'", customer))
            ' Only the New Comments entry added above is left.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM CommentsList WHERE Customers_CustomerID = @p0", customer))
            m.Close()
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub UploadOpenAndDeleteApparatusAttachmentsOverFtps()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        Dim apparatusId = CInt(Db.Scalar("SELECT ApparatusID FROM Apparatus WHERE Customers_CustomerID = @p0", customer))
        ' The server serves the apparatus_attachments folder that the form uploads into. Using
        ' disposes the watcher and then the server, which also removes the trust file.
        Using server As New FtpsServer("apparatus_attachments"), watcher As New DialogWatcher()
            'what the main menu reads from Global_Messages, and the folder the login makes
            server.ServeTheMainMenu()
            ' The Attachments folder under the startup path is where a double-click downloads to.
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Attachments"))
            Dim manual = IO.Path.Combine(server.Folder, "pump manual.txt")
            IO.File.WriteAllText(manual, "Pump test every year")

            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ' Tab index 1 holds the attachments list.
            f.ApparatusTabControl.SelectedIndex = 1
            Pump(200)

            'upload: a file dropped on the list
            Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {manual}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
            GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {drop})
            ' The stored name is "doc", the customer ID, "_VID", the apparatus ID, "! " and the
            ' original file name. For customer 12 and apparatus 5, for example, it is "doc12_VID5!
            ' pump manual.txt".
            Dim stored = "doc" & customer & "_VID" & apparatusId & "! pump manual.txt"
            Assert.Equal("Pump test every year", IO.File.ReadAllText(server.PathOf(stored)))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusAttachments WHERE Customers_CustomerID = @p0 AND Apparatus_ApparatusID = @p1 AND ApparatusName = 'Engine 1' AND AttachmentFileName = @p2", customer, apparatusId, stored))
            Assert.Equal({stored}, f.AttachmentsListBox.Items.Cast(Of String).ToArray())

            'open: a double-click downloads it into the Attachments folder, then hands it to the default program
            Dim local = IO.Path.Combine(Application.StartupPath, "Attachments", stored)
            ' Removing any earlier copy means the wait below can only end on a fresh download.
            IO.File.Delete(local)
            f.AttachmentsListBox.SelectedIndex = 0
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {EventArgs.Empty})
            ' The download finishes on its own time, so the test polls every 100 ms for up to 10 s
            ' for the file to appear. It then pumps 500 ms more so the file has been written in
            ' full before it is read.
            Dim until = Date.Now.AddSeconds(10)
            While Not IO.File.Exists(local) AndAlso Date.Now < until
                Pump(100)
            End While
            Pump(500)
            Assert.Equal("Pump test every year", IO.File.ReadAllText(local))
            IO.File.Delete(local)

            'delete: after the question, gone from the table, the list and the server
            f.AttachmentsListBox.SelectedIndex = 0
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteAttachment)
            ' The server-side delete is polled the same way, for up to 10 s.
            until = Date.Now.AddSeconds(10)
            While IO.File.Exists(server.PathOf(stored)) AndAlso Date.Now < until
                Pump(100)
            End While
            Assert.False(IO.File.Exists(server.PathOf(stored)))
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusAttachments WHERE Customers_CustomerID = @p0", customer))
            ' The row leaves the table and the list box together.
            Assert.Empty(f.AttachmentsListBox.Items)
            f.Close()
            'Under Mono, Process.Start of a data file finds no desktop handler and says "Access denied"; on Windows the default program opens it.
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error") AndAlso s <> "Error Opening Attachemts : Access denied"))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutEditRightsTheFormsAreReadOnly()
        ' The rights are then cleared on the kept login form, so each form opens read-only.
        NewDepartment()
        Forms.frmLogin.ApparatusButtonEdit = False
        Forms.frmLogin.FuelUsageButtonEdit = False
        Forms.frmLogin.EquipmentMaintButtonEdit = False
        Using watcher As New DialogWatcher()
            Dim a = Forms.frmApparatus
            a.Show()
            Pump(300)
            ' Read-only forms add "(Read Only)" to their heading and hide every button that
            ' changes data.
            Assert.Equal("Apparatus and Maintenance (Read Only)", a.ApparatusLabel.Text)
            Assert.False(a.PicSave.Visible OrElse a.PicAdd.Visible OrElse a.PicDelete.Visible OrElse a.PicAddMaintenance.Visible OrElse a.PicDeleteMaintenance.Visible)
            Dim fuel = Forms.frmFuelLogs
            fuel.Show()
            Pump(200)
            Assert.Equal("Fuel Useage Log (Read Only)", fuel.FuelUseageLabel.Text)
            Assert.False(fuel.PicSave.Visible OrElse fuel.PicAdd.Visible OrElse fuel.PicDelete.Visible OrElse fuel.PicEditList.Visible)
            Dim m = Forms.frmMaintenance
            m.Show()
            Pump(200)
            Assert.Equal("Equipment Maintenance (Read Only)", m.EquipmentMaintLabel.Text)
            Assert.False(m.PicSaveMaintenance.Visible OrElse m.PicAddMaintenance.Visible OrElse m.PicDeleteMaintenance.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ABlankApparatusNameOrVehicleIsNotSaved()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        Db.Exec("INSERT INTO FuelUsage (Customers_CustomerID, Vehicle, Gallons, Odometer, Cost, FuelDate) VALUES (@p0, 'Engine 1', 10, '100', 0, CURDATE())", customer)
        Using watcher As New DialogWatcher()
            Dim a = Forms.frmApparatus
            a.Show()
            Pump(800)
            ClickOn(a.PicAdd)
            ' Saving with a blank name stores nothing and adds no blank list entry.
            ClickOn(a.PicSave)
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM Apparatus WHERE Customers_CustomerID = @p0", customer))
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusList WHERE Customers_CustomerID = @p0 AND Apparatus = ''", customer))
            Dim fuel = Forms.frmFuelLogs
            fuel.Show()
            Pump(200)
            ClickOn(fuel.PicAdd)
            ' A fuel entry with no vehicle is not saved either. The form closes without error and
            ' the table keeps its single seeded row.
            ClickOn(fuel.PicSave)
            fuel.Close()
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM FuelUsage WHERE Customers_CustomerID = @p0", customer))
            ' Blank saves are dropped silently: no message box at all.
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub AttachmentsRefuseZipExeAndFilesOverFiveMillionBytes()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        ' A GUID makes the folder name unique, so parallel or repeated runs do not share files.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "dd-attach-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Try
            IO.File.WriteAllText(IO.Path.Combine(folder, "plans.zip"), "zip")
            IO.File.WriteAllText(IO.Path.Combine(folder, "setup.exe"), "exe")
            ' New Byte(5000000) has an upper bound of 5000000, so the file is 5,000,001 bytes, one
            ' byte over the limit. Its .txt extension is allowed, so only its size blocks it.
            IO.File.WriteAllBytes(IO.Path.Combine(folder, "video.txt"), New Byte(5000000) {})
            Using watcher As New DialogWatcher()
                Dim f = Forms.frmApparatus
                f.Show()
                Pump(800)
                Dim files = {"plans.zip", "setup.exe", "video.txt"}.Select(Function(n) IO.Path.Combine(folder, n)).ToArray()
                Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {drop})
                ' One message per file, in drop order: the two by extension, then the one by size.
                Assert.Equal({"FILE BLOCKED: Prohibited file type (.zip)", "FILE BLOCKED: Prohibited file type (.exe)", "FILE BLOCKED: File is too large to upload"}, watcher.Seen.ToArray())
                Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusAttachments WHERE Customers_CustomerID = @p0", customer))
            End Using
        Finally
            ' The temp folder is removed even when an assertion fails.
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class

'A local FTPS server for one test: vsftpd on 127.0.0.1 with a fresh self-signed certificate and anonymous
'upload/delete in one folder. The program's FtpWebRequest checks the server certificate against the machine's
'trusted roots (it sets no validation callback), so the certificate is put in Mono's trust store for the current
'user while the server runs, as a real server's certificate chains to a trusted root.
'Needs the Debian packages vsftpd and openssl, and root (vsftpd drops to its "ftp" user).
Public Class FtpsServer
    Implements IDisposable
    ''' <summary>
    ''' A GUID in the folder name keeps each server's files, and its certificate subject, apart from
    ''' other tests.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "dd-ftps-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Port As Integer
    Private ReadOnly Root As String
    Private ReadOnly SubFolder As String
    Private ReadOnly TrustFile As String
    Private ReadOnly Daemon As Process

    Public Sub New(subFolder As String)
        Me.SubFolder = subFolder
        ' Root is vsftpd's anon_root and stays at 755, since vsftpd refuses a writable anonymous
        ' root. Uploads and deletes go into the subfolder, which is opened to 777 so the ftp user
        ' can write there.
        Root = IO.Path.Combine(Folder, "root")
        IO.Directory.CreateDirectory(IO.Path.Combine(Root, subFolder))
        ' The empty folder serves as vsftpd's secure_chroot_dir.
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "empty"))
        Run("chmod", "755 """ & Folder & """ """ & Root & """")
        Run("chmod", "777 """ & IO.Path.Combine(Root, subFolder) & """")
        Dim cert = IO.Path.Combine(Folder, "cert.pem"), key = IO.Path.Combine(Folder, "key.pem")
        'a subject of its own: Mono finds a trusted certificate by its subject's hash, so servers with one subject (other
        'test processes') would overwrite and delete each other's trust file while they run
        Run("openssl", "req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=127.0.0.1/OU=" & IO.Path.GetFileName(Folder) & " -addext subjectAltName=IP:127.0.0.1 -keyout """ & key & """ -out """ & cert & """")

        ' Binding port 0 lets the system pick a free loopback port. It is read and released so
        ' vsftpd can listen on it.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim conf = IO.Path.Combine(Folder, "vsftpd.conf")
        ' background=NO keeps vsftpd in the foreground as the started process, so Dispose can kill
        ' it. The ssl lines force TLS on anonymous logins and data. The log settings write the FTP
        ' dialogue to vsftpd.log in the folder.
        IO.File.WriteAllText(conf, String.Join(vbLf, {
            "listen=YES", "listen_address=127.0.0.1", "listen_port=" & Port, "background=NO",
            "anonymous_enable=YES", "local_enable=NO", "no_anon_password=YES", "anon_root=" & Root,
            "write_enable=YES", "anon_upload_enable=YES", "anon_other_write_enable=YES", "anon_umask=022",
            "secure_chroot_dir=" & IO.Path.Combine(Folder, "empty"),
            "ssl_enable=YES", "allow_anon_ssl=YES", "force_anon_logins_ssl=YES", "force_anon_data_ssl=YES",
            "require_ssl_reuse=NO", "strict_ssl_read_eof=NO",
            "rsa_cert_file=" & cert, "rsa_private_key_file=" & key,
            "seccomp_sandbox=NO", "isolate=NO", "isolate_network=NO",
            "log_ftp_protocol=YES", "xferlog_enable=YES", "xferlog_std_format=NO", "vsftpd_log_file=" & IO.Path.Combine(Folder, "vsftpd.log")}) & vbLf)
        Daemon = Process.Start(New ProcessStartInfo("vsftpd", """" & conf & """") With {.UseShellExecute = False})
        ' The daemon is polled until it accepts a connection. The When filter stops catching after
        ' 10 s, so a server that never starts throws the SocketException out of the constructor.
        Dim until = Date.Now.AddSeconds(10)
        Do
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException When Date.Now < until
                Threading.Thread.Sleep(100)
            End Try
        Loop

        ' openssl prints the subject hash, and the certificate is copied to "<hash>.0" in the
        ' current user's Mono Trust store, the name Mono looks it up by.
        Dim hash = Run("openssl", "x509 -noout -subject_hash -in """ & cert & """").Trim()
        Dim trust = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ".mono", "new-certs", "Trust")
        IO.Directory.CreateDirectory(trust)
        TrustFile = IO.Path.Combine(trust, hash & ".0")
        IO.File.Copy(cert, TrustFile, True)
    End Sub

    'What the main menu reads from Global_Messages (ftpUrl, ftpPort, ftpUser, ftpPW), pointed at this server; the
    'attachment forms copy them when they are made.
    Public Sub ServeTheMainMenu()
        Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
        menu.ftpUrl = "127.0.0.1"
        menu.ftpPort = Port.ToString
        menu.ftpUser = "anonymous"
        menu.ftpPW = "datademon"
    End Sub

    Public Function PathOf(fileName As String) As String
        Return IO.Path.Combine(Root, SubFolder, fileName)
    End Function

    Private Shared Function Run(program As String, arguments As String) As String
        ' Both outputs are redirected and read to the end before waiting. Standard error is read
        ' and dropped, and standard output is returned, such as the hash line above.
        Using p = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim output = p.StandardOutput.ReadToEnd()
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Each cleanup step has its own Try, so a failing one does not skip the rest. The trust
        ' file goes first, so the certificate stops being trusted as the server stops.
        Try
            IO.File.Delete(TrustFile)
        Catch
        End Try
        Try
            If Not Daemon.HasExited Then Daemon.Kill()
            ' Waits up to 5000 ms for the killed daemon to exit before its folder is deleted.
            Daemon.WaitForExit(5000)
        Catch
        End Try
        Try
            IO.Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class
