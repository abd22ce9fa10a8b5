<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockRoom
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
        Dim EquipmentIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim QuantityLabel As System.Windows.Forms.Label
        Dim InserviceDateLabel As System.Windows.Forms.Label
        Dim DateManufacturedLabel As System.Windows.Forms.Label
        Dim ExpirationDateLabel As System.Windows.Forms.Label
        Dim EquipmentLocationLabel As System.Windows.Forms.Label
        Dim InventoryNumberLabel As System.Windows.Forms.Label
        Dim InventoryItemLabel As System.Windows.Forms.Label
        Dim CompartmentLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim ModelNumberLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockRoom))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PicMoveInventory = New System.Windows.Forms.PictureBox()
        Me.PicAddInventory = New System.Windows.Forms.PictureBox()
        Me.PicDeleteInventory = New System.Windows.Forms.PictureBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicFind = New System.Windows.Forms.PictureBox()
        Me.lblMoveInventory = New System.Windows.Forms.Label()
        Me.lblDeleteInventory = New System.Windows.Forms.Label()
        Me.lblAddInventory = New System.Windows.Forms.Label()
        Me.lblFind = New System.Windows.Forms.Label()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.Quantity = New System.Windows.Forms.NumericUpDown()
        Me.InserviceDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateManufacturedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ExpirationDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EquipmentLocationTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryNumberTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryItemTextBox = New System.Windows.Forms.TextBox()
        Me.CompartmentTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.ModelNumberTextBox = New System.Windows.Forms.TextBox()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.SizeTextBox = New System.Windows.Forms.TextBox()
        Me.PersonalInventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TblInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Compartment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisableAlarm = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInformation_MemberID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        EquipmentIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        QuantityLabel = New System.Windows.Forms.Label()
        InserviceDateLabel = New System.Windows.Forms.Label()
        DateManufacturedLabel = New System.Windows.Forms.Label()
        ExpirationDateLabel = New System.Windows.Forms.Label()
        EquipmentLocationLabel = New System.Windows.Forms.Label()
        InventoryNumberLabel = New System.Windows.Forms.Label()
        InventoryItemLabel = New System.Windows.Forms.Label()
        CompartmentLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        ModelNumberLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EquipmentIDLabel
        '
        EquipmentIDLabel.AutoSize = True
        EquipmentIDLabel.Location = New System.Drawing.Point(104, 484)
        EquipmentIDLabel.Name = "EquipmentIDLabel"
        EquipmentIDLabel.Size = New System.Drawing.Size(74, 13)
        EquipmentIDLabel.TabIndex = 449
        EquipmentIDLabel.Text = "Equipment ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(58, 510)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 450
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(20, 538)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(158, 13)
        MemberInformation_MemberIDLabel.TabIndex = 451
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'QuantityLabel
        '
        QuantityLabel.AutoSize = True
        QuantityLabel.Location = New System.Drawing.Point(439, 562)
        QuantityLabel.Name = "QuantityLabel"
        QuantityLabel.Size = New System.Drawing.Size(49, 13)
        QuantityLabel.TabIndex = 455
        QuantityLabel.Text = "Quantity:"
        '
        'InserviceDateLabel
        '
        InserviceDateLabel.AutoSize = True
        InserviceDateLabel.Location = New System.Drawing.Point(371, 488)
        InserviceDateLabel.Name = "InserviceDateLabel"
        InserviceDateLabel.Size = New System.Drawing.Size(79, 13)
        InserviceDateLabel.TabIndex = 456
        InserviceDateLabel.Text = "Inservice Date:"
        '
        'DateManufacturedLabel
        '
        DateManufacturedLabel.AutoSize = True
        DateManufacturedLabel.Location = New System.Drawing.Point(348, 514)
        DateManufacturedLabel.Name = "DateManufacturedLabel"
        DateManufacturedLabel.Size = New System.Drawing.Size(102, 13)
        DateManufacturedLabel.TabIndex = 457
        DateManufacturedLabel.Text = "Date Manufactured:"
        '
        'ExpirationDateLabel
        '
        ExpirationDateLabel.AutoSize = True
        ExpirationDateLabel.Location = New System.Drawing.Point(368, 539)
        ExpirationDateLabel.Name = "ExpirationDateLabel"
        ExpirationDateLabel.Size = New System.Drawing.Size(82, 13)
        ExpirationDateLabel.TabIndex = 458
        ExpirationDateLabel.Text = "Expiration Date:"
        '
        'EquipmentLocationLabel
        '
        EquipmentLocationLabel.AutoSize = True
        EquipmentLocationLabel.Location = New System.Drawing.Point(774, 482)
        EquipmentLocationLabel.Name = "EquipmentLocationLabel"
        EquipmentLocationLabel.Size = New System.Drawing.Size(104, 13)
        EquipmentLocationLabel.TabIndex = 459
        EquipmentLocationLabel.Text = "Equipment Location:"
        '
        'InventoryNumberLabel
        '
        InventoryNumberLabel.AutoSize = True
        InventoryNumberLabel.Location = New System.Drawing.Point(784, 508)
        InventoryNumberLabel.Name = "InventoryNumberLabel"
        InventoryNumberLabel.Size = New System.Drawing.Size(94, 13)
        InventoryNumberLabel.TabIndex = 460
        InventoryNumberLabel.Text = "Inventory Number:"
        '
        'InventoryItemLabel
        '
        InventoryItemLabel.AutoSize = True
        InventoryItemLabel.Location = New System.Drawing.Point(801, 534)
        InventoryItemLabel.Name = "InventoryItemLabel"
        InventoryItemLabel.Size = New System.Drawing.Size(77, 13)
        InventoryItemLabel.TabIndex = 461
        InventoryItemLabel.Text = "Inventory Item:"
        '
        'CompartmentLabel
        '
        CompartmentLabel.AutoSize = True
        CompartmentLabel.Location = New System.Drawing.Point(806, 560)
        CompartmentLabel.Name = "CompartmentLabel"
        CompartmentLabel.Size = New System.Drawing.Size(72, 13)
        CompartmentLabel.TabIndex = 462
        CompartmentLabel.Text = "Compartment:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(805, 586)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(73, 13)
        ManufacturerLabel.TabIndex = 463
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ModelNumberLabel
        '
        ModelNumberLabel.AutoSize = True
        ModelNumberLabel.Location = New System.Drawing.Point(799, 612)
        ModelNumberLabel.Name = "ModelNumberLabel"
        ModelNumberLabel.Size = New System.Drawing.Size(79, 13)
        ModelNumberLabel.TabIndex = 464
        ModelNumberLabel.Text = "Model Number:"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(802, 638)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(76, 13)
        SerialNumberLabel.TabIndex = 465
        SerialNumberLabel.Text = "Serial Number:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Location = New System.Drawing.Point(458, 591)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(30, 13)
        SizeLabel.TabIndex = 466
        SizeLabel.Text = "Size:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(457, 617)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(31, 13)
        CostLabel.TabIndex = 467
        CostLabel.Text = "Cost:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(1031, 565)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 471
        NotesLabel.Text = "Notes:"
        '
        'PicMoveInventory
        '
        Me.PicMoveInventory.Image = My.Resources.Resources.Move
        Me.PicMoveInventory.Location = New System.Drawing.Point(127, 1)
        Me.PicMoveInventory.Name = "PicMoveInventory"
        Me.PicMoveInventory.Size = New System.Drawing.Size(34, 34)
        Me.PicMoveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMoveInventory.TabIndex = 313
        Me.PicMoveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMoveInventory, "Move Selected Inventory")
        '
        'PicAddInventory
        '
        Me.PicAddInventory.Image = CType(resources.GetObject("PicAddInventory.Image"), System.Drawing.Image)
        Me.PicAddInventory.Location = New System.Drawing.Point(12, 1)
        Me.PicAddInventory.Name = "PicAddInventory"
        Me.PicAddInventory.Size = New System.Drawing.Size(32, 32)
        Me.PicAddInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddInventory.TabIndex = 312
        Me.PicAddInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddInventory, "Add New Inventory Item")
        '
        'PicDeleteInventory
        '
        Me.PicDeleteInventory.Image = My.Resources.Resources.delete
        Me.PicDeleteInventory.Location = New System.Drawing.Point(50, 1)
        Me.PicDeleteInventory.Name = "PicDeleteInventory"
        Me.PicDeleteInventory.Size = New System.Drawing.Size(26, 32)
        Me.PicDeleteInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteInventory.TabIndex = 310
        Me.PicDeleteInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteInventory, "Delete Selected Inventory")
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicFind
        '
        Me.PicFind.Image = My.Resources.Resources.search
        Me.PicFind.Location = New System.Drawing.Point(82, 1)
        Me.PicFind.Name = "PicFind"
        Me.PicFind.Size = New System.Drawing.Size(39, 35)
        Me.PicFind.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFind.TabIndex = 446
        Me.PicFind.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFind, "Find Item")
        '
        'lblMoveInventory
        '
        Me.lblMoveInventory.AutoSize = True
        Me.lblMoveInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblMoveInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoveInventory.ForeColor = System.Drawing.Color.Black
        Me.lblMoveInventory.Location = New System.Drawing.Point(128, 36)
        Me.lblMoveInventory.Name = "lblMoveInventory"
        Me.lblMoveInventory.Size = New System.Drawing.Size(33, 13)
        Me.lblMoveInventory.TabIndex = 417
        Me.lblMoveInventory.Text = "Move"
        Me.lblMoveInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteInventory
        '
        Me.lblDeleteInventory.AutoSize = True
        Me.lblDeleteInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteInventory.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteInventory.Location = New System.Drawing.Point(46, 34)
        Me.lblDeleteInventory.Name = "lblDeleteInventory"
        Me.lblDeleteInventory.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteInventory.TabIndex = 416
        Me.lblDeleteInventory.Text = "Delete"
        Me.lblDeleteInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddInventory
        '
        Me.lblAddInventory.AutoSize = True
        Me.lblAddInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblAddInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddInventory.ForeColor = System.Drawing.Color.Black
        Me.lblAddInventory.Location = New System.Drawing.Point(16, 35)
        Me.lblAddInventory.Name = "lblAddInventory"
        Me.lblAddInventory.Size = New System.Drawing.Size(26, 13)
        Me.lblAddInventory.TabIndex = 415
        Me.lblAddInventory.Text = "Add"
        Me.lblAddInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFind
        '
        Me.lblFind.AutoSize = True
        Me.lblFind.BackColor = System.Drawing.Color.Transparent
        Me.lblFind.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFind.ForeColor = System.Drawing.Color.Black
        Me.lblFind.Location = New System.Drawing.Point(89, 35)
        Me.lblFind.Name = "lblFind"
        Me.lblFind.Size = New System.Drawing.Size(27, 13)
        Me.lblFind.TabIndex = 447
        Me.lblFind.Text = "Find"
        Me.lblFind.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.InventoryTableAdapter = Me.InventoryTableAdapter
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
        Me.TableAdapterManager.ScbaBatteryMaintTableAdapter = Nothing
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
        'EquipmentIDTextBox
        '
        Me.EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentID", True))
        Me.EquipmentIDTextBox.Location = New System.Drawing.Point(184, 481)
        Me.EquipmentIDTextBox.Name = "EquipmentIDTextBox"
        Me.EquipmentIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EquipmentIDTextBox.TabIndex = 450
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(184, 507)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 451
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(184, 535)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 452
        '
        'Quantity
        '
        Me.Quantity.DataBindings.Add("Value", Me.InventoryBindingSource, "Quantity", True)
        Me.Quantity.Location = New System.Drawing.Point(494, 562)
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Size = New System.Drawing.Size(100, 20)
        Me.Quantity.TabIndex = 456
        '
        'InserviceDateDateTimePicker
        '
        Me.InserviceDateDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "InserviceDate", True)
        Me.InserviceDateDateTimePicker.Location = New System.Drawing.Point(456, 484)
        Me.InserviceDateDateTimePicker.Name = "InserviceDateDateTimePicker"
        Me.InserviceDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.InserviceDateDateTimePicker.TabIndex = 457
        '
        'DateManufacturedDateTimePicker
        '
        Me.DateManufacturedDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "DateManufactured", True)
        Me.DateManufacturedDateTimePicker.Location = New System.Drawing.Point(456, 510)
        Me.DateManufacturedDateTimePicker.Name = "DateManufacturedDateTimePicker"
        Me.DateManufacturedDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateManufacturedDateTimePicker.TabIndex = 458
        '
        'ExpirationDateDateTimePicker
        '
        Me.ExpirationDateDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "ExpirationDate", True)
        Me.ExpirationDateDateTimePicker.Location = New System.Drawing.Point(456, 535)
        Me.ExpirationDateDateTimePicker.Name = "ExpirationDateDateTimePicker"
        Me.ExpirationDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.ExpirationDateDateTimePicker.TabIndex = 459
        '
        'EquipmentLocationTextBox
        '
        Me.EquipmentLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentLocation_LocationID", True))
        Me.EquipmentLocationTextBox.Location = New System.Drawing.Point(884, 479)
        Me.EquipmentLocationTextBox.Name = "EquipmentLocationTextBox"
        Me.EquipmentLocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EquipmentLocationTextBox.TabIndex = 460
        '
        'InventoryNumberTextBox
        '
        Me.InventoryNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryNumber", True))
        Me.InventoryNumberTextBox.Location = New System.Drawing.Point(884, 505)
        Me.InventoryNumberTextBox.Name = "InventoryNumberTextBox"
        Me.InventoryNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InventoryNumberTextBox.TabIndex = 461
        '
        'InventoryItemTextBox
        '
        Me.InventoryItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryItem", True))
        Me.InventoryItemTextBox.Location = New System.Drawing.Point(884, 531)
        Me.InventoryItemTextBox.Name = "InventoryItemTextBox"
        Me.InventoryItemTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InventoryItemTextBox.TabIndex = 462
        '
        'CompartmentTextBox
        '
        Me.CompartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Compartment", True))
        Me.CompartmentTextBox.Location = New System.Drawing.Point(884, 557)
        Me.CompartmentTextBox.Name = "CompartmentTextBox"
        Me.CompartmentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CompartmentTextBox.TabIndex = 463
        '
        'ManufacturerTextBox
        '
        Me.ManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerTextBox.Location = New System.Drawing.Point(884, 583)
        Me.ManufacturerTextBox.Name = "ManufacturerTextBox"
        Me.ManufacturerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ManufacturerTextBox.TabIndex = 464
        '
        'ModelNumberTextBox
        '
        Me.ModelNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ModelNumber", True))
        Me.ModelNumberTextBox.Location = New System.Drawing.Point(884, 609)
        Me.ModelNumberTextBox.Name = "ModelNumberTextBox"
        Me.ModelNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ModelNumberTextBox.TabIndex = 465
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(884, 635)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SerialNumberTextBox.TabIndex = 466
        '
        'SizeTextBox
        '
        Me.SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Size", True))
        Me.SizeTextBox.Location = New System.Drawing.Point(494, 588)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SizeTextBox.TabIndex = 467
        '
        'PersonalInventoryCheckBox
        '
        Me.PersonalInventoryCheckBox.AutoSize = True
        Me.PersonalInventoryCheckBox.DataBindings.Add("Checked", Me.InventoryBindingSource, "PersonalInventory", True)
        Me.PersonalInventoryCheckBox.Location = New System.Drawing.Point(494, 641)
        Me.PersonalInventoryCheckBox.Name = "PersonalInventoryCheckBox"
        Me.PersonalInventoryCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.PersonalInventoryCheckBox.TabIndex = 469
        Me.PersonalInventoryCheckBox.Text = "Personal Inventory"
        Me.PersonalInventoryCheckBox.UseVisualStyleBackColor = True
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.InventoryBindingSource, "Cost", True)
        Me.CostNumericUpDown.Location = New System.Drawing.Point(494, 615)
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.CostNumericUpDown.TabIndex = 470
        '
        'TblInventoryDataGridView
        '
        Me.TblInventoryDataGridView.AllowUserToAddRows = False
        Me.TblInventoryDataGridView.AllowUserToDeleteRows = False
        Me.TblInventoryDataGridView.AllowUserToResizeColumns = False
        Me.TblInventoryDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TblInventoryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TblInventoryDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblInventoryDataGridView.AutoGenerateColumns = False
        Me.TblInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblInventoryDataGridView.ColumnHeadersHeight = 25
        Me.TblInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Compartment, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn7, Me.DisableAlarm, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.EquipmentLocation, Me.MemberInformation_MemberID, Me.DataGridViewTextBoxColumn12, Me.EquipmentID, Me.Notes})
        Me.TblInventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.TblInventoryDataGridView.Location = New System.Drawing.Point(11, 62)
        Me.TblInventoryDataGridView.Name = "TblInventoryDataGridView"
        Me.TblInventoryDataGridView.RowHeadersVisible = False
        Me.TblInventoryDataGridView.RowHeadersWidth = 25
        Me.TblInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInventoryDataGridView.Size = New System.Drawing.Size(1352, 608)
        Me.TblInventoryDataGridView.TabIndex = 471
        Me.TblInventoryDataGridView.TabStop = False
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(1075, 562)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NotesTextBox.TabIndex = 472
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "InventoryItem"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Inventory Item"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 320
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "InventoryNumber"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Inventory Number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'Compartment
        '
        Me.Compartment.DataPropertyName = "Compartment"
        Me.Compartment.HeaderText = "Compartment"
        Me.Compartment.Name = "Compartment"
        Me.Compartment.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Manufacturer"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ModelNumber"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Model Number"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SerialNumber"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Serial Number"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Size"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Size"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Cost"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DisableAlarm
        '
        Me.DisableAlarm.DataPropertyName = "DisableAlarm"
        Me.DisableAlarm.HeaderText = "Disable Alerts"
        Me.DisableAlarm.Name = "DisableAlarm"
        Me.DisableAlarm.ReadOnly = True
        Me.DisableAlarm.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DisableAlarm.Width = 130
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "InserviceDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Inservice Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.Width = 130
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DateManufactured"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Date Manufactured"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.Width = 130
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ExpirationDate"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Expiration Date"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.Width = 130
        '
        'EquipmentLocation
        '
        Me.EquipmentLocation.DataPropertyName = "EquipmentLocation"
        Me.EquipmentLocation.HeaderText = "EquipmentLocation"
        Me.EquipmentLocation.Name = "EquipmentLocation"
        Me.EquipmentLocation.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EquipmentLocation.Visible = False
        '
        'MemberInformation_MemberID
        '
        Me.MemberInformation_MemberID.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.HeaderText = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.Name = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PersonalInventory"
        Me.DataGridViewTextBoxColumn12.HeaderText = "PersonalInventory"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'EquipmentID
        '
        Me.EquipmentID.DataPropertyName = "EquipmentID"
        Me.EquipmentID.HeaderText = "EquipmentID"
        Me.EquipmentID.Name = "EquipmentID"
        Me.EquipmentID.Visible = False
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Comments"
        Me.Notes.Name = "Notes"
        Me.Notes.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Notes.Width = 300
        '
        'frmStockRoom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1375, 682)
        Me.Controls.Add(Me.TblInventoryDataGridView)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(Me.PersonalInventoryCheckBox)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(SizeLabel)
        Me.Controls.Add(Me.SizeTextBox)
        Me.Controls.Add(SerialNumberLabel)
        Me.Controls.Add(Me.SerialNumberTextBox)
        Me.Controls.Add(ModelNumberLabel)
        Me.Controls.Add(Me.ModelNumberTextBox)
        Me.Controls.Add(ManufacturerLabel)
        Me.Controls.Add(Me.ManufacturerTextBox)
        Me.Controls.Add(CompartmentLabel)
        Me.Controls.Add(Me.CompartmentTextBox)
        Me.Controls.Add(InventoryItemLabel)
        Me.Controls.Add(Me.InventoryItemTextBox)
        Me.Controls.Add(InventoryNumberLabel)
        Me.Controls.Add(Me.InventoryNumberTextBox)
        Me.Controls.Add(EquipmentLocationLabel)
        Me.Controls.Add(Me.EquipmentLocationTextBox)
        Me.Controls.Add(ExpirationDateLabel)
        Me.Controls.Add(Me.ExpirationDateDateTimePicker)
        Me.Controls.Add(DateManufacturedLabel)
        Me.Controls.Add(Me.DateManufacturedDateTimePicker)
        Me.Controls.Add(InserviceDateLabel)
        Me.Controls.Add(Me.InserviceDateDateTimePicker)
        Me.Controls.Add(QuantityLabel)
        Me.Controls.Add(Me.Quantity)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(EquipmentIDLabel)
        Me.Controls.Add(Me.EquipmentIDTextBox)
        Me.Controls.Add(Me.PicFind)
        Me.Controls.Add(Me.lblFind)
        Me.Controls.Add(Me.PicMoveInventory)
        Me.Controls.Add(Me.PicAddInventory)
        Me.Controls.Add(Me.PicDeleteInventory)
        Me.Controls.Add(Me.lblMoveInventory)
        Me.Controls.Add(Me.lblDeleteInventory)
        Me.Controls.Add(Me.lblAddInventory)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmStockRoom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Room Inventory"
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicMoveInventory As System.Windows.Forms.PictureBox
    Friend WithEvents PicAddInventory As System.Windows.Forms.PictureBox
    Friend WithEvents PicDeleteInventory As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblMoveInventory As System.Windows.Forms.Label
    Friend WithEvents lblDeleteInventory As System.Windows.Forms.Label
    Friend WithEvents lblAddInventory As System.Windows.Forms.Label
    Friend WithEvents PicFind As System.Windows.Forms.PictureBox
    Friend WithEvents lblFind As System.Windows.Forms.Label
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EquipmentIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Quantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents InserviceDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateManufacturedDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ExpirationDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EquipmentLocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompartmentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModelNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PersonalInventoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CostNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TblInventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Compartment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisableAlarm As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EquipmentLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberInformation_MemberID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EquipmentID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
