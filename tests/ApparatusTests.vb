Imports System.Reflection
Imports Data_Demon

'Apparatus, fuel and water logs, equipment maintenance (issue 14): the forms driven as the program joins them.
Public Class ApparatusTests
    Implements IDisposable

    'Each test starts with fresh forms: the open ones are closed and the default instances dropped.
    Public Sub Dispose() Implements IDisposable.Dispose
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
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'What a user's focus change does: the typed value goes into the bound row.
    Private Shared Sub Type(c As Control, value As String)
        c.Text = value
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    'What .NET's EndEdit does and Mono's doesn't: every control bound to the source writes its value into the row.
    Private Shared Sub PullInto(bs As BindingSource, root As Control)
        For Each c As Control In root.Controls
            For Each b As Binding In c.DataBindings
                If b.DataSource Is bs Then
                    Try
                        b.WriteValue()
                    Catch ex As ArgumentException
                        'a value the column can't take (an empty key box) is left out, as .NET's pull does
                    End Try
                End If
            Next
            PullInto(bs, c)
        Next
    End Sub

    'Runs a job that opens a modal form, and hands back that form's report lines when it shows.
    Private Shared Function ReportOf(formName As String, job As Action) As String()
        Dim lines As String() = Nothing
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = formName AndAlso f.Visible AndAlso lines Is Nothing Then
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
        Forms.frmLogin.UserNameComboBox.Text = "tester"
        Return customer
    End Function

    Private Shared Function Count(sql As String, ParamArray args() As Object) As Long
        Return CLng(Db.Scalar(sql, args))
    End Function

    <Fact>
    Public Sub AddEditSaveAndDeleteAnApparatus()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, Description, InserviceDate) VALUES (@p0, 'Engine 1', 'Pumper', '2020-01-01')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ClickOn(f.PicAdd)
            Type(f.ApparatusNameTextBox, "Rescue 7")
            Type(f.DescriptionTextBox, "Heavy rescue")
            ClickOn(f.PicSave)
            Assert.Equal("Heavy rescue", Db.Scalar("SELECT Description FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Rescue 7'", customer))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusList WHERE Customers_CustomerID = @p0 AND Apparatus = 'Rescue 7'", customer))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM QualifiedToOperateList WHERE Customers_CustomerID = @p0 AND QualifiedToOperate = 'Rescue 7'", customer))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentLocations WHERE Customers_CustomerID = @p0 AND EquipmentLocation = 'Rescue 7'", customer))

            Type(f.DescriptionTextBox, "Rescue truck")
            ClickOn(f.PicSave)
            Assert.Equal("Rescue truck", Db.Scalar("SELECT Description FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Rescue 7'", customer))
            'saving again adds nothing to the lists
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusList WHERE Customers_CustomerID = @p0 AND Apparatus = 'Rescue 7'", customer))

            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM Apparatus WHERE Customers_CustomerID = @p0 AND ApparatusName = 'Rescue 7'", customer))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM DeletedRecords WHERE Customers_CustomerID = @p0 AND DeletedRecord = 'Deleted Apparatus Rescue 7' AND DeletedBy = 'tester'", customer))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub RecordApparatusMaintenance()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        Dim apparatusId = CInt(Db.Scalar("SELECT ApparatusID FROM Apparatus WHERE Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO MaintenanceList (Customers_CustomerID, MaintenanceItem) VALUES (@p0, 'Oil change')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmApparatus
            f.Show()
            Pump(800)
            ClickOn(f.PicAddMaintenance)
            Dim m = Forms.frmEditApparatusMaintenance
            Pump(300)
            Assert.Contains("Oil change", m.MaintItemComboBox.Items.Cast(Of String))
            m.MaintItemComboBox.Text = "Oil change"
            m.Work_Completed_ByComboBox.Text = "County shop"
            m.OdometerTextBox.Text = "12345"
            m.CostNumericUpDown.Value = 89.5D
            PullInto(m.ApparatusMaintBindingSource, m)
            ClickOn(m.PicSaveInventory)
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Customers_CustomerID = @p0 AND Apparatus_ApparatusID = @p1 AND MaintItem = 'Oil change' AND Cost = 89.5 AND Odometer = '12345'", customer, apparatusId))
            Assert.Equal(1, f.TblApparatusMaintDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            'edit the entry: double-click its row
            f.TblApparatusMaintDataGridView.CurrentCell = f.TblApparatusMaintDataGridView.Rows(0).Cells(1)
            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TblApparatusMaintDataGridView, {New DataGridViewCellEventArgs(1, 0)})
            Pump(300)
            m = Forms.frmEditApparatusMaintenance
            Assert.Equal("Oil change", m.MaintItemComboBox.Text)
            Type(m.CommentsComboBox, "Filter replaced too")
            ClickOn(m.PicSaveInventory)
            Assert.Equal("Filter replaced too", Db.Scalar("SELECT Comments FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0", apparatusId))

            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteMaintenance)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM ApparatusMaint WHERE Apparatus_ApparatusID = @p0", apparatusId))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteFuelLogEntries()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ApparatusList (Customers_CustomerID, Apparatus) VALUES (@p0, 'Engine 1')", customer)
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'Smith', 'Ann', 'Active')", customer)
        Using watcher As New DialogWatcher()
            Dim f = Forms.frmFuelLogs
            f.Show()
            Pump(300)
            Assert.Contains("Engine 1", f.txtVehicle.Items.Cast(Of String))
            Assert.Contains("101  Smith, Ann    ", f.txtMember.Items.Cast(Of String))
            ClickOn(f.PicAdd)
            f.txtVehicle.Text = "Engine 1"
            f.txtFuelType.Text = "Diesel"
            f.txtMember.Text = "101  Smith, Ann    "
            f.GallonsUsed.Value = 40
            f.Odometer.Value = 12000
            PullInto(f.FuelUsageBindingSource, f)
            ClickOn(f.PicSave)
            Assert.Equal(40D, CDec(Db.Scalar("SELECT Gallons FROM FuelUsage WHERE Customers_CustomerID = @p0 AND Vehicle = 'Engine 1' AND FuelType = 'Diesel' AND FuelDate = CURDATE()", customer)))

            Type(f.txtNotes, "Topped off")
            ClickOn(f.PicSave)
            Assert.Equal("Topped off", Db.Scalar("SELECT Notes FROM FuelUsage WHERE Customers_CustomerID = @p0", customer))

            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM FuelUsage WHERE Customers_CustomerID = @p0", customer))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteWaterLogEntriesFromTheFuelLog()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO ApparatusList (Customers_CustomerID, Apparatus) VALUES (@p0, 'Tanker 3')", customer)
        Using watcher As New DialogWatcher()
            Dim fuel = Forms.frmFuelLogs
            fuel.Show()
            Pump(300)
            Dim f As frmWaterLogs = Nothing
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   f = Forms.frmWaterLogs
                                   Assert.Contains("Tanker 3", f.txtVehicle.Items.Cast(Of String))
                                   ClickOn(f.PicAdd)
                                   f.txtVehicle.Text = "Tanker 3"
                                   f.GallonsUsed.Value = 2500
                                   PullInto(f.WaterUsageBindingSource, f)
                                   ClickOn(f.PicSave)
                                   Type(f.txtNotes, "Brush fire")
                                   ClickOn(f.PicSave)
                                   f.DialogResult = DialogResult.OK
                               End Sub
            t.Start()
            ClickOn(fuel.PicWater)
            t.Dispose()
            Assert.Equal("Brush fire", Db.Scalar("SELECT Notes FROM WaterUsage WHERE Customers_CustomerID = @p0 AND Vehicle = 'Tanker 3' AND Gallons = 2500", customer))

            f = Forms.frmWaterLogs
            f.Show()
            Pump(300)
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM WaterUsage WHERE Customers_CustomerID = @p0", customer))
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
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, InventoryItem, InventoryNumber, PersonalInventory, EquipmentLocation_LocationID, EquipmentLocation) VALUES (@p0, 'Hydraulic spreader', 'E-1', 0, @p1, 'Engine 1')", customer, locationId)
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'Smith', 'Ann', 'Active')", customer)
        Dim memberId = CStr(Db.Scalar("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, InventoryItem, InventoryNumber, PersonalInventory, MemberInformation_MemberID) VALUES (@p0, 'Turnout coat', 'P-9', 1, @p1)", customer, memberId)
        Dim spreader = CInt(Db.Scalar("SELECT EquipmentID FROM Inventory WHERE InventoryItem = 'Hydraulic spreader' AND Customers_CustomerID = @p0", customer))
        Dim coat = CInt(Db.Scalar("SELECT EquipmentID FROM Inventory WHERE InventoryItem = 'Turnout coat' AND Customers_CustomerID = @p0", customer))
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
            PullInto(m.EquipmentMaintBindingSource, m)
            ClickOn(m.PicSave)
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentMaint WHERE Customers_CustomerID = @p0 AND Inventory_EquipmentID = @p1 AND MaintItem = 'Annual service' AND Cost = 150 AND CompletedDate = CURDATE()", customer, spreader))

            'a member's inventory item
            f.MemberInventoryCheckBox.Checked = True
            Pump(200)
            Assert.Equal(coat, CInt(f.CurrentSelectedEquipmentID))
            ClickOn(f.PicAddMaintenance)
            Pump(300)
            m = Forms.frmEditEquipmentMaintenance
            m.Maint_ItemComboBox.Text = "Cleaned"
            PullInto(m.EquipmentMaintBindingSource, m)
            ClickOn(m.PicSave)
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM EquipmentMaint WHERE Inventory_EquipmentID = @p0 AND MaintItem = 'Cleaned'", coat))

            'edit the coat's entry from the log grid
            f.TblEquipmentMaintLogDataGridView.CurrentCell = f.TblEquipmentMaintLogDataGridView.Rows(0).Cells(1)
            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TblEquipmentMaintLogDataGridView, {New DataGridViewCellEventArgs(1, 0)})
            Pump(300)
            m = Forms.frmEditEquipmentMaintenance
            Assert.Equal("Cleaned", m.Maint_ItemComboBox.Text)
            Type(m.CommentsComboBox, "Washed per NFPA 1851")
            ClickOn(m.PicSave)
            Assert.Equal("Washed per NFPA 1851", Db.Scalar("SELECT Comments FROM EquipmentMaint WHERE Inventory_EquipmentID = @p0", coat))

            'print the log of the selected item
            Dim lines = ReportOf("frmEquipmentMaintenanceReportViewer", Sub() ClickOn(f.PicPrint))
            Assert.Contains("Report: Data_Demon.rptEquipmentMaintenance.rdlc", lines)
            Assert.Contains("InventoryItemParameter = Turnout coat", lines)
            Assert.Contains("Data source DataSet1 (1 rows)", lines)
            Assert.Contains(lines, Function(l) l.Contains("Cleaned") AndAlso l.Contains("Washed per NFPA 1851"))
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

    <Fact>
    Public Sub EditTheMaintenanceLookupLists()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Apparatus (Customers_CustomerID, ApparatusName, InserviceDate) VALUES (@p0, 'Engine 1', '2020-01-01')", customer)
        Db.Exec("INSERT INTO CommentsList (Customers_CustomerID, Comments) VALUES (@p0, 'Old comment')", customer)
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
                Dim t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       Dim list = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = c.Form AndAlso x.Visible)
                                       If list Is Nothing Then Return
                                       t.Stop()
                                       ClickOn(CType(list.Controls.Find("PicAdd", True)(0), Control))
                                       Dim grid = list.Controls.OfType(Of DataGridView).First()
                                       Dim bs = CType(grid.DataSource, BindingSource)
                                       CType(bs.Current, DataRowView)(c.Column) = "New " & c.Column
                                       PullInto(bs, list)
                                       CType(bs.Current, DataRowView).Row(c.Column) = "New " & c.Column
                                       list.DialogResult = DialogResult.OK
                                   End Sub
                t.Start()
                ClickOn(c.Pencil)
                t.Dispose()
                Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & c.Table & " WHERE Customers_CustomerID = @p0 AND " & c.Column & " = @p1", customer, "New " & c.Column))
                Assert.Contains("New " & c.Column, c.Box.Items.Cast(Of String))
            Next

            'delete an entry from a list
            Dim d As New Timer With {.Interval = 200}
            AddHandler d.Tick, Sub()
                                   Dim list = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = "frmCommentsList" AndAlso x.Visible)
                                   If list Is Nothing Then Return
                                   d.Stop()
                                   Dim grid = list.Controls.OfType(Of DataGridView).First()
                                   Dim bs = CType(grid.DataSource, BindingSource)
                                   bs.Position = bs.Find("Comments", "Old comment")
                                   watcher.Answer = DialogResult.Yes
                                   ClickOn(CType(list.Controls.Find("PicDelete", True)(0), Control))
                                   ClickOn(CType(list.Controls.Find("PicSave", True)(0), Control))
                                   list.DialogResult = DialogResult.OK
                               End Sub
            d.Start()
            ClickOn(m.PicEditCommentsList)
            d.Dispose()
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM CommentsList WHERE Customers_CustomerID = @p0 AND Comments = 'Old comment'", customer))
            m.Close()
            f.Close()
            Assert.Empty(watcher.Seen.Where(Function(s) s.Contains("Error")))
        End Using
    End Sub

End Class
