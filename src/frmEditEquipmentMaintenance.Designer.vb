<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditEquipmentMaintenance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateLabel As System.Windows.Forms.Label
        Dim Maint_ItemLabel As System.Windows.Forms.Label
        Dim Work_Completed_ByLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim Inventory_EquipmentIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditEquipmentMaintenance))
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditCommetsList = New System.Windows.Forms.PictureBox()
        Me.PicEditWorkCompletedByList = New System.Windows.Forms.PictureBox()
        Me.PicEditMaintenanceList = New System.Windows.Forms.PictureBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EquipmentMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Maint_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.Work_Completed_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsComboBox = New System.Windows.Forms.ComboBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.EquipmentMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentMaintTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Inventory_EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        DateLabel = New System.Windows.Forms.Label()
        Maint_ItemLabel = New System.Windows.Forms.Label()
        Work_Completed_ByLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        Inventory_EquipmentIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(95, 66)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 322
        DateLabel.Text = "Date:"
        '
        'Maint_ItemLabel
        '
        Maint_ItemLabel.AutoSize = True
        Maint_ItemLabel.Location = New System.Drawing.Point(60, 94)
        Maint_ItemLabel.Name = "Maint_ItemLabel"
        Maint_ItemLabel.Size = New System.Drawing.Size(74, 16)
        Maint_ItemLabel.TabIndex = 323
        Maint_ItemLabel.Text = "Maint Item:"
        '
        'Work_Completed_ByLabel
        '
        Work_Completed_ByLabel.AutoSize = True
        Work_Completed_ByLabel.Location = New System.Drawing.Point(9, 124)
        Work_Completed_ByLabel.Name = "Work_Completed_ByLabel"
        Work_Completed_ByLabel.Size = New System.Drawing.Size(125, 16)
        Work_Completed_ByLabel.TabIndex = 324
        Work_Completed_ByLabel.Text = "Work Completed By:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(60, 154)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 325
        CommentsLabel.Text = "Comments:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(96, 181)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 326
        CostLabel.Text = "Cost:"
        '
        'Inventory_EquipmentIDLabel
        '
        Inventory_EquipmentIDLabel.AutoSize = True
        Inventory_EquipmentIDLabel.Location = New System.Drawing.Point(77, 307)
        Inventory_EquipmentIDLabel.Name = "Inventory_EquipmentIDLabel"
        Inventory_EquipmentIDLabel.Size = New System.Drawing.Size(146, 16)
        Inventory_EquipmentIDLabel.TabIndex = 328
        Inventory_EquipmentIDLabel.Text = "Inventory Equipment ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(74, 282)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 329
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(5, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 316
        Me.PicSave.TabStop = False
        '
        'PicEditCommetsList
        '
        Me.PicEditCommetsList.Image = My.Resources.Resources.edit5
        Me.PicEditCommetsList.Location = New System.Drawing.Point(409, 151)
        Me.PicEditCommetsList.Name = "PicEditCommetsList"
        Me.PicEditCommetsList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCommetsList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCommetsList.TabIndex = 319
        Me.PicEditCommetsList.TabStop = False
        '
        'PicEditWorkCompletedByList
        '
        Me.PicEditWorkCompletedByList.Image = My.Resources.Resources.edit5
        Me.PicEditWorkCompletedByList.Location = New System.Drawing.Point(409, 121)
        Me.PicEditWorkCompletedByList.Name = "PicEditWorkCompletedByList"
        Me.PicEditWorkCompletedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditWorkCompletedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditWorkCompletedByList.TabIndex = 318
        Me.PicEditWorkCompletedByList.TabStop = False
        '
        'PicEditMaintenanceList
        '
        Me.PicEditMaintenanceList.Image = My.Resources.Resources.edit5
        Me.PicEditMaintenanceList.Location = New System.Drawing.Point(409, 91)
        Me.PicEditMaintenanceList.Name = "PicEditMaintenanceList"
        Me.PicEditMaintenanceList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditMaintenanceList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMaintenanceList.TabIndex = 317
        Me.PicEditMaintenanceList.TabStop = False
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.EquipmentMaintBindingSource, "CompletedDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(140, 62)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(103, 23)
        Me.DateDateTimePicker.TabIndex = 0
        '
        'EquipmentMaintBindingSource
        '
        Me.EquipmentMaintBindingSource.DataMember = "EquipmentMaint"
        Me.EquipmentMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Maint_ItemComboBox
        '
        Me.Maint_ItemComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Maint_ItemComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Maint_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "MaintItem", True))
        Me.Maint_ItemComboBox.FormattingEnabled = True
        Me.Maint_ItemComboBox.Location = New System.Drawing.Point(140, 91)
        Me.Maint_ItemComboBox.Name = "Maint_ItemComboBox"
        Me.Maint_ItemComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Maint_ItemComboBox.TabIndex = 1
        '
        'Work_Completed_ByComboBox
        '
        Me.Work_Completed_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Work_Completed_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Work_Completed_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "WorkCompletedBy", True))
        Me.Work_Completed_ByComboBox.FormattingEnabled = True
        Me.Work_Completed_ByComboBox.Location = New System.Drawing.Point(140, 121)
        Me.Work_Completed_ByComboBox.Name = "Work_Completed_ByComboBox"
        Me.Work_Completed_ByComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Work_Completed_ByComboBox.TabIndex = 2
        '
        'CommentsComboBox
        '
        Me.CommentsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CommentsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommentsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "Comments", True))
        Me.CommentsComboBox.FormattingEnabled = True
        Me.CommentsComboBox.Location = New System.Drawing.Point(140, 151)
        Me.CommentsComboBox.Name = "CommentsComboBox"
        Me.CommentsComboBox.Size = New System.Drawing.Size(263, 24)
        Me.CommentsComboBox.TabIndex = 3
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.EquipmentMaintBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Location = New System.Drawing.Point(140, 181)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(103, 23)
        Me.CostNumericUpDown.TabIndex = 4
        '
        'EquipmentMaintTableAdapter
        '
        Me.EquipmentMaintTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Me.EquipmentMaintTableAdapter
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.JournalListTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager.SizeListTableAdapter = Nothing
        Me.TableAdapterManager.StationListTableAdapter = Nothing
        Me.TableAdapterManager.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'Inventory_EquipmentIDTextBox
        '
        Me.Inventory_EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "Inventory_EquipmentID", True))
        Me.Inventory_EquipmentIDTextBox.Location = New System.Drawing.Point(229, 304)
        Me.Inventory_EquipmentIDTextBox.Name = "Inventory_EquipmentIDTextBox"
        Me.Inventory_EquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Inventory_EquipmentIDTextBox.TabIndex = 329
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(229, 279)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 330
        '
        'frmEditEquipmentMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(461, 232)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Inventory_EquipmentIDLabel)
        Me.Controls.Add(Me.Inventory_EquipmentIDTextBox)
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
        Me.Controls.Add(Me.PicEditCommetsList)
        Me.Controls.Add(Me.PicEditWorkCompletedByList)
        Me.Controls.Add(Me.PicEditMaintenanceList)
        Me.Controls.Add(Me.PicSave)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditEquipmentMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Equipment Maintenance"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicEditCommetsList As PictureBox
    Friend WithEvents PicEditWorkCompletedByList As PictureBox
    Friend WithEvents PicEditMaintenanceList As PictureBox
    Friend WithEvents DateDateTimePicker As DateTimePicker
    Friend WithEvents Maint_ItemComboBox As ComboBox
    Friend WithEvents Work_Completed_ByComboBox As ComboBox
    Friend WithEvents CommentsComboBox As ComboBox
    Friend WithEvents CostNumericUpDown As NumericUpDown
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents EquipmentMaintBindingSource As BindingSource
    Friend WithEvents EquipmentMaintTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.EquipmentMaintTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Inventory_EquipmentIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
End Class
