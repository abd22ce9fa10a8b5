<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditScbaBatteryMaintenance
    Inherits System.Windows.Forms.Form

    'Form udefinerer overskrivninger af Dispose for at rydde komponentlisten op.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Påkrævet af Windows Form-designer
    Private components As System.ComponentModel.IContainer

    'Bemærk: Følgende procedure er påkrævet af Windows Form-designeren
    'Den kan ændres ved hjælp af Windows Form-designeren.  
    'Brug ikke Kodeeditor til at foretage ændringer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CostLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim Work_Completed_ByLabel As System.Windows.Forms.Label
        Dim Maint_ItemLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim ScbaBatteryLogIDLabel As System.Windows.Forms.Label
        Dim ScbaBatteryInventory_ScbaBatteryIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditScbaBatteryMaintenance))
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditCommetsList = New System.Windows.Forms.PictureBox()
        Me.PicEditWorkCompletedByList = New System.Windows.Forms.PictureBox()
        Me.PicEditMaintenanceList = New System.Windows.Forms.PictureBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ScbaBatteryMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New DataDemonDataSet()
        Me.CommentsComboBox = New System.Windows.Forms.ComboBox()
        Me.Work_Completed_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.Maint_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ScbaBatteryMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaBatteryMaintTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaBatteryLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        CostLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        Work_Completed_ByLabel = New System.Windows.Forms.Label()
        Maint_ItemLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        ScbaBatteryLogIDLabel = New System.Windows.Forms.Label()
        ScbaBatteryInventory_ScbaBatteryIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaBatteryMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(108, 185)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 325
        CostLabel.Text = "Cost:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(72, 158)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 324
        CommentsLabel.Text = "Comments:"
        '
        'Work_Completed_ByLabel
        '
        Work_Completed_ByLabel.AutoSize = True
        Work_Completed_ByLabel.Location = New System.Drawing.Point(21, 128)
        Work_Completed_ByLabel.Name = "Work_Completed_ByLabel"
        Work_Completed_ByLabel.Size = New System.Drawing.Size(125, 16)
        Work_Completed_ByLabel.TabIndex = 323
        Work_Completed_ByLabel.Text = "Work Completed By:"
        '
        'Maint_ItemLabel
        '
        Maint_ItemLabel.AutoSize = True
        Maint_ItemLabel.Location = New System.Drawing.Point(72, 98)
        Maint_ItemLabel.Name = "Maint_ItemLabel"
        Maint_ItemLabel.Size = New System.Drawing.Size(74, 16)
        Maint_ItemLabel.TabIndex = 322
        Maint_ItemLabel.Text = "Maint Item:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(107, 70)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 321
        DateLabel.Text = "Date:"
        '
        'ScbaBatteryLogIDLabel
        '
        ScbaBatteryLogIDLabel.AutoSize = True
        ScbaBatteryLogIDLabel.Location = New System.Drawing.Point(166, 378)
        ScbaBatteryLogIDLabel.Name = "ScbaBatteryLogIDLabel"
        ScbaBatteryLogIDLabel.Size = New System.Drawing.Size(125, 16)
        ScbaBatteryLogIDLabel.TabIndex = 331
        ScbaBatteryLogIDLabel.Text = "Scba Battery Log ID:"
        '
        'ScbaBatteryInventory_ScbaBatteryIDLabel
        '
        ScbaBatteryInventory_ScbaBatteryIDLabel.AutoSize = True
        ScbaBatteryInventory_ScbaBatteryIDLabel.Location = New System.Drawing.Point(57, 407)
        ScbaBatteryInventory_ScbaBatteryIDLabel.Name = "ScbaBatteryInventory_ScbaBatteryIDLabel"
        ScbaBatteryInventory_ScbaBatteryIDLabel.Size = New System.Drawing.Size(234, 16)
        ScbaBatteryInventory_ScbaBatteryIDLabel.TabIndex = 332
        ScbaBatteryInventory_ScbaBatteryIDLabel.Text = "Scba Battery Inventory Scba Battery ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(142, 436)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 333
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(12, 12)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 329
        Me.PicSave.TabStop = False
        '
        'PicEditCommetsList
        '
        Me.PicEditCommetsList.Image = My.Resources.Resources.edit5
        Me.PicEditCommetsList.Location = New System.Drawing.Point(421, 155)
        Me.PicEditCommetsList.Name = "PicEditCommetsList"
        Me.PicEditCommetsList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCommetsList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCommetsList.TabIndex = 328
        Me.PicEditCommetsList.TabStop = False
        '
        'PicEditWorkCompletedByList
        '
        Me.PicEditWorkCompletedByList.Image = My.Resources.Resources.edit5
        Me.PicEditWorkCompletedByList.Location = New System.Drawing.Point(421, 125)
        Me.PicEditWorkCompletedByList.Name = "PicEditWorkCompletedByList"
        Me.PicEditWorkCompletedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditWorkCompletedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditWorkCompletedByList.TabIndex = 327
        Me.PicEditWorkCompletedByList.TabStop = False
        '
        'PicEditMaintenanceList
        '
        Me.PicEditMaintenanceList.Image = My.Resources.Resources.edit5
        Me.PicEditMaintenanceList.Location = New System.Drawing.Point(421, 95)
        Me.PicEditMaintenanceList.Name = "PicEditMaintenanceList"
        Me.PicEditMaintenanceList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditMaintenanceList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMaintenanceList.TabIndex = 326
        Me.PicEditMaintenanceList.TabStop = False
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.ScbaBatteryMaintBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Location = New System.Drawing.Point(152, 185)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(79, 23)
        Me.CostNumericUpDown.TabIndex = 320
        '
        'ScbaBatteryMaintBindingSource
        '
        Me.ScbaBatteryMaintBindingSource.DataMember = "ScbaBatteryMaint"
        Me.ScbaBatteryMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommentsComboBox
        '
        Me.CommentsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CommentsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommentsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "Comments", True))
        Me.CommentsComboBox.FormattingEnabled = True
        Me.CommentsComboBox.Location = New System.Drawing.Point(152, 155)
        Me.CommentsComboBox.Name = "CommentsComboBox"
        Me.CommentsComboBox.Size = New System.Drawing.Size(263, 24)
        Me.CommentsComboBox.TabIndex = 319
        '
        'Work_Completed_ByComboBox
        '
        Me.Work_Completed_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Work_Completed_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Work_Completed_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "WorkCompletedBy", True))
        Me.Work_Completed_ByComboBox.FormattingEnabled = True
        Me.Work_Completed_ByComboBox.Location = New System.Drawing.Point(152, 125)
        Me.Work_Completed_ByComboBox.Name = "Work_Completed_ByComboBox"
        Me.Work_Completed_ByComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Work_Completed_ByComboBox.TabIndex = 318
        '
        'Maint_ItemComboBox
        '
        Me.Maint_ItemComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Maint_ItemComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Maint_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "MaintItem", True))
        Me.Maint_ItemComboBox.FormattingEnabled = True
        Me.Maint_ItemComboBox.Location = New System.Drawing.Point(152, 95)
        Me.Maint_ItemComboBox.Name = "Maint_ItemComboBox"
        Me.Maint_ItemComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Maint_ItemComboBox.TabIndex = 317
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.ScbaBatteryMaintBindingSource, "LogDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(152, 66)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(105, 23)
        Me.DateDateTimePicker.TabIndex = 316
        '
        'ScbaBatteryMaintTableAdapter
        '
        Me.ScbaBatteryMaintTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.AttendanceTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CivillianFireCasualtyTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireServiceCasualtyTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentsTableAdapter = Nothing
        Me.TableAdapterManager.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.JournalListTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.LosapReportCappedTableAdapter = Nothing
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.MemberPointsReportTableAdapter = Nothing
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.PhysicianListTableAdapter = Nothing
        Me.TableAdapterManager.PossitionListTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager.ScannedInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaBatteryInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaBatteryMaintTableAdapter = Me.ScbaBatteryMaintTableAdapter
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager.SizeListTableAdapter = Nothing
        Me.TableAdapterManager.StationListTableAdapter = Nothing
        Me.TableAdapterManager.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager.SupplementalLocationListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'ScbaBatteryLogIDTextBox
        '
        Me.ScbaBatteryLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "ScbaBatteryLogID", True))
        Me.ScbaBatteryLogIDTextBox.Location = New System.Drawing.Point(297, 375)
        Me.ScbaBatteryLogIDTextBox.Name = "ScbaBatteryLogIDTextBox"
        Me.ScbaBatteryLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaBatteryLogIDTextBox.TabIndex = 332
        '
        'ScbaBatteryInventory_ScbaBatteryIDTextBox
        '
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "ScbaBatteryInventory_ScbaBatteryID", True))
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.Location = New System.Drawing.Point(297, 404)
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.Name = "ScbaBatteryInventory_ScbaBatteryIDTextBox"
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.TabIndex = 333
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(297, 433)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 334
        '
        'frmEditScbaBatteryMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(476, 241)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaBatteryInventory_ScbaBatteryIDLabel)
        Me.Controls.Add(Me.ScbaBatteryInventory_ScbaBatteryIDTextBox)
        Me.Controls.Add(ScbaBatteryLogIDLabel)
        Me.Controls.Add(Me.ScbaBatteryLogIDTextBox)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicEditCommetsList)
        Me.Controls.Add(Me.PicEditWorkCompletedByList)
        Me.Controls.Add(Me.PicEditMaintenanceList)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(Me.CommentsComboBox)
        Me.Controls.Add(Work_Completed_ByLabel)
        Me.Controls.Add(Me.Work_Completed_ByComboBox)
        Me.Controls.Add(Maint_ItemLabel)
        Me.Controls.Add(Me.Maint_ItemComboBox)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditScbaBatteryMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Battery Maintenance"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaBatteryMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicEditCommetsList As PictureBox
    Friend WithEvents PicEditWorkCompletedByList As PictureBox
    Friend WithEvents PicEditMaintenanceList As PictureBox
    Friend WithEvents CostNumericUpDown As NumericUpDown
    Friend WithEvents CommentsComboBox As ComboBox
    Friend WithEvents Work_Completed_ByComboBox As ComboBox
    Friend WithEvents Maint_ItemComboBox As ComboBox
    Friend WithEvents DateDateTimePicker As DateTimePicker
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ScbaBatteryMaintBindingSource As BindingSource
    Friend WithEvents ScbaBatteryMaintTableAdapter As DataDemonDataSetTableAdapters.ScbaBatteryMaintTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaBatteryLogIDTextBox As TextBox
    Friend WithEvents ScbaBatteryInventory_ScbaBatteryIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
End Class
