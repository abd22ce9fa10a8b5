Partial Class frmEquipmentInventory
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StationLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim ModelNumberLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim CompartmentLabel As System.Windows.Forms.Label
        Dim InventoryItemLabel As System.Windows.Forms.Label
        Dim InventoryNumberLabel As System.Windows.Forms.Label
        Dim EquipmentLocationLabel As System.Windows.Forms.Label
        Dim ExpirationDateLabel As System.Windows.Forms.Label
        Dim DateManufacturedLabel As System.Windows.Forms.Label
        Dim InserviceDateLabel As System.Windows.Forms.Label
        Dim QuantityLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim EquipmentIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel1 As System.Windows.Forms.Label
        Dim EquipmentLocationsIDLabel As System.Windows.Forms.Label
        Dim EquipmentLocationLabel1 As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEquipmentInventory))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TblEquipmentLocationDataGridView = New System.Windows.Forms.DataGridView()
        Me.EquipmentLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentLocationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicPrintReport = New System.Windows.Forms.PictureBox()
        Me.PicFind = New System.Windows.Forms.PictureBox()
        Me.PicAddLocation = New System.Windows.Forms.PictureBox()
        Me.PicDeleteLocation = New System.Windows.Forms.PictureBox()
        Me.PicSaveLocation = New System.Windows.Forms.PictureBox()
        Me.PicMoveInventory = New System.Windows.Forms.PictureBox()
        Me.PicAddInventory = New System.Windows.Forms.PictureBox()
        Me.PicDeleteInventory = New System.Windows.Forms.PictureBox()
        Me.PicPrintChecklist = New System.Windows.Forms.PictureBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.MoveButton = New System.Windows.Forms.Button()
        Me.OpenMemberInventoryButton = New System.Windows.Forms.Button()
        Me.EquipmentInventoryLabel = New System.Windows.Forms.Label()
        Me.lblMoveInventory = New System.Windows.Forms.Label()
        Me.lblDeleteInventory = New System.Windows.Forms.Label()
        Me.lblAddInventory = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDeleteLocation = New System.Windows.Forms.Label()
        Me.lblAddLocation = New System.Windows.Forms.Label()
        Me.lblSaveLocation = New System.Windows.Forms.Label()
        Me.lblFind = New System.Windows.Forms.Label()
        Me.lblReport = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.MoveInventoryPanel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCompartment = New System.Windows.Forms.Label()
        Me.NewCompartmentComboBox = New System.Windows.Forms.ComboBox()
        Me.MembersRadioButton = New System.Windows.Forms.RadioButton()
        Me.LocationRadioButton = New System.Windows.Forms.RadioButton()
        Me.NewMemberComboBox = New System.Windows.Forms.ComboBox()
        Me.NewLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TblInventoryDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.PersonalInventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.SizeTextBox = New System.Windows.Forms.TextBox()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.ModelNumberTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.CompartmentTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryItemTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryNumberTextBox1 = New System.Windows.Forms.TextBox()
        Me.EquipmentLocationTextBox = New System.Windows.Forms.TextBox()
        Me.ExpirationDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateManufacturedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.InserviceDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Quantity = New System.Windows.Forms.NumericUpDown()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.EquipmentLocationsIDTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentLocationTextBox1 = New System.Windows.Forms.TextBox()
        Me.EquipmentLocationsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentLocationsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.DeletedRecordsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.DeletedRecordsTableAdapter()
        Me.DeletedRecordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        StationLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        ModelNumberLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        CompartmentLabel = New System.Windows.Forms.Label()
        InventoryItemLabel = New System.Windows.Forms.Label()
        InventoryNumberLabel = New System.Windows.Forms.Label()
        EquipmentLocationLabel = New System.Windows.Forms.Label()
        ExpirationDateLabel = New System.Windows.Forms.Label()
        DateManufacturedLabel = New System.Windows.Forms.Label()
        InserviceDateLabel = New System.Windows.Forms.Label()
        QuantityLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        EquipmentIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel1 = New System.Windows.Forms.Label()
        EquipmentLocationsIDLabel = New System.Windows.Forms.Label()
        EquipmentLocationLabel1 = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        CType(Me.TblEquipmentLocationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentLocationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintChecklist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MoveInventoryPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeletedRecordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StationLabel
        '
        StationLabel.AutoSize = True
        StationLabel.Location = New System.Drawing.Point(290, 21)
        StationLabel.Name = "StationLabel"
        StationLabel.Size = New System.Drawing.Size(53, 16)
        StationLabel.TabIndex = 433
        StationLabel.Text = "Station:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(718, 599)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 503
        CostLabel.Text = "Cost:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Location = New System.Drawing.Point(719, 573)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(37, 16)
        SizeLabel.TabIndex = 501
        SizeLabel.Text = "Size:"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(1093, 618)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(95, 16)
        SerialNumberLabel.TabIndex = 499
        SerialNumberLabel.Text = "Serial Number:"
        '
        'ModelNumberLabel
        '
        ModelNumberLabel.AutoSize = True
        ModelNumberLabel.Location = New System.Drawing.Point(1090, 592)
        ModelNumberLabel.Name = "ModelNumberLabel"
        ModelNumberLabel.Size = New System.Drawing.Size(96, 16)
        ModelNumberLabel.TabIndex = 497
        ModelNumberLabel.Text = "Model Number:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(1096, 566)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(89, 16)
        ManufacturerLabel.TabIndex = 495
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'CompartmentLabel
        '
        CompartmentLabel.AutoSize = True
        CompartmentLabel.Location = New System.Drawing.Point(1097, 540)
        CompartmentLabel.Name = "CompartmentLabel"
        CompartmentLabel.Size = New System.Drawing.Size(91, 16)
        CompartmentLabel.TabIndex = 492
        CompartmentLabel.Text = "Compartment:"
        '
        'InventoryItemLabel
        '
        InventoryItemLabel.AutoSize = True
        InventoryItemLabel.Location = New System.Drawing.Point(1092, 514)
        InventoryItemLabel.Name = "InventoryItemLabel"
        InventoryItemLabel.Size = New System.Drawing.Size(96, 16)
        InventoryItemLabel.TabIndex = 491
        InventoryItemLabel.Text = "Inventory Item:"
        '
        'InventoryNumberLabel
        '
        InventoryNumberLabel.AutoSize = True
        InventoryNumberLabel.Location = New System.Drawing.Point(1075, 488)
        InventoryNumberLabel.Name = "InventoryNumberLabel"
        InventoryNumberLabel.Size = New System.Drawing.Size(115, 16)
        InventoryNumberLabel.TabIndex = 488
        InventoryNumberLabel.Text = "Inventory Number:"
        '
        'EquipmentLocationLabel
        '
        EquipmentLocationLabel.AutoSize = True
        EquipmentLocationLabel.Location = New System.Drawing.Point(1065, 462)
        EquipmentLocationLabel.Name = "EquipmentLocationLabel"
        EquipmentLocationLabel.Size = New System.Drawing.Size(124, 16)
        EquipmentLocationLabel.TabIndex = 487
        EquipmentLocationLabel.Text = "Equipment Location:"
        '
        'ExpirationDateLabel
        '
        ExpirationDateLabel.AutoSize = True
        ExpirationDateLabel.Location = New System.Drawing.Point(659, 519)
        ExpirationDateLabel.Name = "ExpirationDateLabel"
        ExpirationDateLabel.Size = New System.Drawing.Size(99, 16)
        ExpirationDateLabel.TabIndex = 485
        ExpirationDateLabel.Text = "Expiration Date:"
        '
        'DateManufacturedLabel
        '
        DateManufacturedLabel.AutoSize = True
        DateManufacturedLabel.Location = New System.Drawing.Point(639, 494)
        DateManufacturedLabel.Name = "DateManufacturedLabel"
        DateManufacturedLabel.Size = New System.Drawing.Size(121, 16)
        DateManufacturedLabel.TabIndex = 483
        DateManufacturedLabel.Text = "Date Manufactured:"
        '
        'InserviceDateLabel
        '
        InserviceDateLabel.AutoSize = True
        InserviceDateLabel.Location = New System.Drawing.Point(662, 468)
        InserviceDateLabel.Name = "InserviceDateLabel"
        InserviceDateLabel.Size = New System.Drawing.Size(94, 16)
        InserviceDateLabel.TabIndex = 481
        InserviceDateLabel.Text = "Inservice Date:"
        '
        'QuantityLabel
        '
        QuantityLabel.AutoSize = True
        QuantityLabel.Location = New System.Drawing.Point(696, 544)
        QuantityLabel.Name = "QuantityLabel"
        QuantityLabel.Size = New System.Drawing.Size(60, 16)
        QuantityLabel.TabIndex = 479
        QuantityLabel.Text = "Quantity:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(301, 519)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 476
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(349, 490)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 474
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'EquipmentIDLabel
        '
        EquipmentIDLabel.AutoSize = True
        EquipmentIDLabel.Location = New System.Drawing.Point(409, 462)
        EquipmentIDLabel.Name = "EquipmentIDLabel"
        EquipmentIDLabel.Size = New System.Drawing.Size(89, 16)
        EquipmentIDLabel.TabIndex = 473
        EquipmentIDLabel.Text = "Equipment ID:"
        '
        'Customers_CustomerIDLabel1
        '
        Customers_CustomerIDLabel1.AutoSize = True
        Customers_CustomerIDLabel1.Location = New System.Drawing.Point(374, 625)
        Customers_CustomerIDLabel1.Name = "Customers_CustomerIDLabel1"
        Customers_CustomerIDLabel1.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel1.TabIndex = 505
        Customers_CustomerIDLabel1.Text = "Customers Customer ID:"
        '
        'EquipmentLocationsIDLabel
        '
        EquipmentLocationsIDLabel.AutoSize = True
        EquipmentLocationsIDLabel.Location = New System.Drawing.Point(377, 598)
        EquipmentLocationsIDLabel.Name = "EquipmentLocationsIDLabel"
        EquipmentLocationsIDLabel.Size = New System.Drawing.Size(146, 16)
        EquipmentLocationsIDLabel.TabIndex = 507
        EquipmentLocationsIDLabel.Text = "Equipment Locations ID:"
        '
        'EquipmentLocationLabel1
        '
        EquipmentLocationLabel1.AutoSize = True
        EquipmentLocationLabel1.Location = New System.Drawing.Point(399, 569)
        EquipmentLocationLabel1.Name = "EquipmentLocationLabel1"
        EquipmentLocationLabel1.Size = New System.Drawing.Size(124, 16)
        EquipmentLocationLabel1.TabIndex = 509
        EquipmentLocationLabel1.Text = "Equipment Location:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(478, 654)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 510
        NotesLabel.Text = "Notes:"
        '
        'TblEquipmentLocationDataGridView
        '
        Me.TblEquipmentLocationDataGridView.AllowUserToAddRows = False
        Me.TblEquipmentLocationDataGridView.AllowUserToDeleteRows = False
        Me.TblEquipmentLocationDataGridView.AllowUserToResizeColumns = False
        Me.TblEquipmentLocationDataGridView.AllowUserToResizeRows = False
        Me.TblEquipmentLocationDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TblEquipmentLocationDataGridView.AutoGenerateColumns = False
        Me.TblEquipmentLocationDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblEquipmentLocationDataGridView.ColumnHeadersHeight = 25
        Me.TblEquipmentLocationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblEquipmentLocationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EquipmentLocationDataGridViewTextBoxColumn})
        Me.TblEquipmentLocationDataGridView.DataSource = Me.EquipmentLocationsBindingSource
        Me.TblEquipmentLocationDataGridView.Location = New System.Drawing.Point(16, 132)
        Me.TblEquipmentLocationDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TblEquipmentLocationDataGridView.MultiSelect = False
        Me.TblEquipmentLocationDataGridView.Name = "TblEquipmentLocationDataGridView"
        Me.TblEquipmentLocationDataGridView.ReadOnly = True
        Me.TblEquipmentLocationDataGridView.RowHeadersVisible = False
        Me.TblEquipmentLocationDataGridView.RowHeadersWidth = 25
        Me.TblEquipmentLocationDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblEquipmentLocationDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblEquipmentLocationDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblEquipmentLocationDataGridView.Size = New System.Drawing.Size(253, 563)
        Me.TblEquipmentLocationDataGridView.TabIndex = 0
        '
        'EquipmentLocationDataGridViewTextBoxColumn
        '
        Me.EquipmentLocationDataGridViewTextBoxColumn.DataPropertyName = "EquipmentLocation"
        Me.EquipmentLocationDataGridViewTextBoxColumn.HeaderText = "Equipment Location"
        Me.EquipmentLocationDataGridViewTextBoxColumn.Name = "EquipmentLocationDataGridViewTextBoxColumn"
        Me.EquipmentLocationDataGridViewTextBoxColumn.ReadOnly = True
        Me.EquipmentLocationDataGridViewTextBoxColumn.Width = 250
        '
        'EquipmentLocationsBindingSource
        '
        Me.EquipmentLocationsBindingSource.DataMember = "EquipmentLocations"
        Me.EquipmentLocationsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = CType(resources.GetObject("PicEditStationList.Image"), System.Drawing.Image)
        Me.PicEditStationList.Location = New System.Drawing.Point(529, 17)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 434
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Station List")
        '
        'PicPrintReport
        '
        Me.PicPrintReport.Image = CType(resources.GetObject("PicPrintReport.Image"), System.Drawing.Image)
        Me.PicPrintReport.Location = New System.Drawing.Point(490, 75)
        Me.PicPrintReport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPrintReport.Name = "PicPrintReport"
        Me.PicPrintReport.Size = New System.Drawing.Size(40, 32)
        Me.PicPrintReport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintReport.TabIndex = 429
        Me.PicPrintReport.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrintReport, "Print Inventory")
        '
        'PicFind
        '
        Me.PicFind.Image = CType(resources.GetObject("PicFind.Image"), System.Drawing.Image)
        Me.PicFind.Location = New System.Drawing.Point(399, 76)
        Me.PicFind.Name = "PicFind"
        Me.PicFind.Size = New System.Drawing.Size(39, 35)
        Me.PicFind.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFind.TabIndex = 427
        Me.PicFind.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFind, "Find Item")
        '
        'PicAddLocation
        '
        Me.PicAddLocation.Image = CType(resources.GetObject("PicAddLocation.Image"), System.Drawing.Image)
        Me.PicAddLocation.Location = New System.Drawing.Point(58, 80)
        Me.PicAddLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAddLocation.Name = "PicAddLocation"
        Me.PicAddLocation.Size = New System.Drawing.Size(29, 31)
        Me.PicAddLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddLocation.TabIndex = 135
        Me.PicAddLocation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddLocation, "Add New Location")
        '
        'PicDeleteLocation
        '
        Me.PicDeleteLocation.Image = CType(resources.GetObject("PicDeleteLocation.Image"), System.Drawing.Image)
        Me.PicDeleteLocation.Location = New System.Drawing.Point(94, 80)
        Me.PicDeleteLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicDeleteLocation.Name = "PicDeleteLocation"
        Me.PicDeleteLocation.Size = New System.Drawing.Size(30, 31)
        Me.PicDeleteLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteLocation.TabIndex = 134
        Me.PicDeleteLocation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteLocation, "Delete Selected Location")
        '
        'PicSaveLocation
        '
        Me.PicSaveLocation.Image = CType(resources.GetObject("PicSaveLocation.Image"), System.Drawing.Image)
        Me.PicSaveLocation.Location = New System.Drawing.Point(16, 80)
        Me.PicSaveLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicSaveLocation.Name = "PicSaveLocation"
        Me.PicSaveLocation.Size = New System.Drawing.Size(35, 31)
        Me.PicSaveLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveLocation.TabIndex = 133
        Me.PicSaveLocation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveLocation, "Save Locations")
        '
        'PicMoveInventory
        '
        Me.PicMoveInventory.Image = CType(resources.GetObject("PicMoveInventory.Image"), System.Drawing.Image)
        Me.PicMoveInventory.Location = New System.Drawing.Point(365, 76)
        Me.PicMoveInventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicMoveInventory.Name = "PicMoveInventory"
        Me.PicMoveInventory.Size = New System.Drawing.Size(28, 32)
        Me.PicMoveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMoveInventory.TabIndex = 306
        Me.PicMoveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMoveInventory, "Move Selected Item to the Stock Room")
        '
        'PicAddInventory
        '
        Me.PicAddInventory.Image = CType(resources.GetObject("PicAddInventory.Image"), System.Drawing.Image)
        Me.PicAddInventory.Location = New System.Drawing.Point(293, 77)
        Me.PicAddInventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAddInventory.Name = "PicAddInventory"
        Me.PicAddInventory.Size = New System.Drawing.Size(29, 31)
        Me.PicAddInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddInventory.TabIndex = 140
        Me.PicAddInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddInventory, "Add New Inventory Item")
        '
        'PicDeleteInventory
        '
        Me.PicDeleteInventory.Image = CType(resources.GetObject("PicDeleteInventory.Image"), System.Drawing.Image)
        Me.PicDeleteInventory.Location = New System.Drawing.Point(329, 77)
        Me.PicDeleteInventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicDeleteInventory.Name = "PicDeleteInventory"
        Me.PicDeleteInventory.Size = New System.Drawing.Size(30, 31)
        Me.PicDeleteInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteInventory.TabIndex = 139
        Me.PicDeleteInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteInventory, "Delete Selected Inventory Item")
        '
        'PicPrintChecklist
        '
        Me.PicPrintChecklist.Image = CType(resources.GetObject("PicPrintChecklist.Image"), System.Drawing.Image)
        Me.PicPrintChecklist.Location = New System.Drawing.Point(444, 75)
        Me.PicPrintChecklist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPrintChecklist.Name = "PicPrintChecklist"
        Me.PicPrintChecklist.Size = New System.Drawing.Size(40, 32)
        Me.PicPrintChecklist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintChecklist.TabIndex = 136
        Me.PicPrintChecklist.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrintChecklist, "Print Inventory")
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(306, 175)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 127
        Me.CancelButton.TabStop = False
        Me.CancelButton.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.CancelButton, "Canel Move")
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'MoveButton
        '
        Me.MoveButton.Location = New System.Drawing.Point(211, 175)
        Me.MoveButton.Name = "MoveButton"
        Me.MoveButton.Size = New System.Drawing.Size(75, 23)
        Me.MoveButton.TabIndex = 126
        Me.MoveButton.TabStop = False
        Me.MoveButton.Text = "Move"
        Me.ToolTip1.SetToolTip(Me.MoveButton, "Move Inventory")
        Me.MoveButton.UseVisualStyleBackColor = True
        '
        'OpenMemberInventoryButton
        '
        Me.OpenMemberInventoryButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenMemberInventoryButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.OpenMemberInventoryButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenMemberInventoryButton.Location = New System.Drawing.Point(1151, 17)
        Me.OpenMemberInventoryButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OpenMemberInventoryButton.Name = "OpenMemberInventoryButton"
        Me.OpenMemberInventoryButton.Size = New System.Drawing.Size(188, 29)
        Me.OpenMemberInventoryButton.TabIndex = 401
        Me.OpenMemberInventoryButton.TabStop = False
        Me.OpenMemberInventoryButton.Text = "Edit Member Inventory"
        Me.OpenMemberInventoryButton.UseVisualStyleBackColor = False
        '
        'EquipmentInventoryLabel
        '
        Me.EquipmentInventoryLabel.AutoSize = True
        Me.EquipmentInventoryLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentInventoryLabel.Location = New System.Drawing.Point(11, 9)
        Me.EquipmentInventoryLabel.Name = "EquipmentInventoryLabel"
        Me.EquipmentInventoryLabel.Size = New System.Drawing.Size(234, 29)
        Me.EquipmentInventoryLabel.TabIndex = 402
        Me.EquipmentInventoryLabel.Text = "Equipment Inventory"
        '
        'lblMoveInventory
        '
        Me.lblMoveInventory.AutoSize = True
        Me.lblMoveInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblMoveInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoveInventory.ForeColor = System.Drawing.Color.Black
        Me.lblMoveInventory.Location = New System.Drawing.Point(363, 109)
        Me.lblMoveInventory.Name = "lblMoveInventory"
        Me.lblMoveInventory.Size = New System.Drawing.Size(33, 13)
        Me.lblMoveInventory.TabIndex = 421
        Me.lblMoveInventory.Text = "Move"
        Me.lblMoveInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteInventory
        '
        Me.lblDeleteInventory.AutoSize = True
        Me.lblDeleteInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteInventory.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteInventory.Location = New System.Drawing.Point(325, 109)
        Me.lblDeleteInventory.Name = "lblDeleteInventory"
        Me.lblDeleteInventory.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteInventory.TabIndex = 420
        Me.lblDeleteInventory.Text = "Delete"
        Me.lblDeleteInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddInventory
        '
        Me.lblAddInventory.AutoSize = True
        Me.lblAddInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblAddInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddInventory.ForeColor = System.Drawing.Color.Black
        Me.lblAddInventory.Location = New System.Drawing.Point(293, 109)
        Me.lblAddInventory.Name = "lblAddInventory"
        Me.lblAddInventory.Size = New System.Drawing.Size(26, 13)
        Me.lblAddInventory.TabIndex = 419
        Me.lblAddInventory.Text = "Add"
        Me.lblAddInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(439, 108)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(49, 13)
        Me.lblPrint.TabIndex = 423
        Me.lblPrint.Text = "Checklist"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteLocation
        '
        Me.lblDeleteLocation.AutoSize = True
        Me.lblDeleteLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteLocation.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteLocation.Location = New System.Drawing.Point(90, 111)
        Me.lblDeleteLocation.Name = "lblDeleteLocation"
        Me.lblDeleteLocation.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteLocation.TabIndex = 426
        Me.lblDeleteLocation.Text = "Delete"
        Me.lblDeleteLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddLocation
        '
        Me.lblAddLocation.AutoSize = True
        Me.lblAddLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblAddLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddLocation.ForeColor = System.Drawing.Color.Black
        Me.lblAddLocation.Location = New System.Drawing.Point(60, 111)
        Me.lblAddLocation.Name = "lblAddLocation"
        Me.lblAddLocation.Size = New System.Drawing.Size(26, 13)
        Me.lblAddLocation.TabIndex = 425
        Me.lblAddLocation.Text = "Add"
        Me.lblAddLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSaveLocation
        '
        Me.lblSaveLocation.AutoSize = True
        Me.lblSaveLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveLocation.ForeColor = System.Drawing.Color.Black
        Me.lblSaveLocation.Location = New System.Drawing.Point(19, 111)
        Me.lblSaveLocation.Name = "lblSaveLocation"
        Me.lblSaveLocation.Size = New System.Drawing.Size(31, 13)
        Me.lblSaveLocation.TabIndex = 424
        Me.lblSaveLocation.Text = "Save"
        Me.lblSaveLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFind
        '
        Me.lblFind.AutoSize = True
        Me.lblFind.BackColor = System.Drawing.Color.Transparent
        Me.lblFind.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFind.ForeColor = System.Drawing.Color.Black
        Me.lblFind.Location = New System.Drawing.Point(406, 110)
        Me.lblFind.Name = "lblFind"
        Me.lblFind.Size = New System.Drawing.Size(27, 13)
        Me.lblFind.TabIndex = 428
        Me.lblFind.Text = "Find"
        Me.lblFind.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblReport
        '
        Me.lblReport.AutoSize = True
        Me.lblReport.BackColor = System.Drawing.Color.Transparent
        Me.lblReport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport.ForeColor = System.Drawing.Color.Black
        Me.lblReport.Location = New System.Drawing.Point(491, 108)
        Me.lblReport.Name = "lblReport"
        Me.lblReport.Size = New System.Drawing.Size(40, 13)
        Me.lblReport.TabIndex = 430
        Me.lblReport.Text = "Report"
        Me.lblReport.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(149, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 431
        Me.Label1.Text = "Double click to edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StationComboBox
        '
        Me.StationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentLocationsBindingSource, "FireStation", True))
        Me.StationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationComboBox.FormattingEnabled = True
        Me.StationComboBox.ItemHeight = 16
        Me.StationComboBox.Location = New System.Drawing.Point(349, 17)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(174, 24)
        Me.StationComboBox.TabIndex = 2
        '
        'MoveInventoryPanel
        '
        Me.MoveInventoryPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MoveInventoryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoveInventoryPanel.Controls.Add(Me.Label4)
        Me.MoveInventoryPanel.Controls.Add(Me.lblCompartment)
        Me.MoveInventoryPanel.Controls.Add(Me.NewCompartmentComboBox)
        Me.MoveInventoryPanel.Controls.Add(Me.MembersRadioButton)
        Me.MoveInventoryPanel.Controls.Add(Me.LocationRadioButton)
        Me.MoveInventoryPanel.Controls.Add(Me.CancelButton)
        Me.MoveInventoryPanel.Controls.Add(Me.MoveButton)
        Me.MoveInventoryPanel.Controls.Add(Me.NewMemberComboBox)
        Me.MoveInventoryPanel.Controls.Add(Me.NewLocationComboBox)
        Me.MoveInventoryPanel.Controls.Add(Me.Panel1)
        Me.MoveInventoryPanel.Location = New System.Drawing.Point(733, 204)
        Me.MoveInventoryPanel.Name = "MoveInventoryPanel"
        Me.MoveInventoryPanel.Size = New System.Drawing.Size(400, 215)
        Me.MoveInventoryPanel.TabIndex = 436
        Me.MoveInventoryPanel.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(41, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 16)
        Me.Label4.TabIndex = 388
        Me.Label4.Text = "Location:"
        '
        'lblCompartment
        '
        Me.lblCompartment.AutoSize = True
        Me.lblCompartment.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompartment.Location = New System.Drawing.Point(10, 121)
        Me.lblCompartment.Name = "lblCompartment"
        Me.lblCompartment.Size = New System.Drawing.Size(91, 16)
        Me.lblCompartment.TabIndex = 387
        Me.lblCompartment.Text = "Compartment:"
        '
        'NewCompartmentComboBox
        '
        Me.NewCompartmentComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NewCompartmentComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.NewCompartmentComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewCompartmentComboBox.FormattingEnabled = True
        Me.NewCompartmentComboBox.Location = New System.Drawing.Point(107, 118)
        Me.NewCompartmentComboBox.Name = "NewCompartmentComboBox"
        Me.NewCompartmentComboBox.Size = New System.Drawing.Size(276, 24)
        Me.NewCompartmentComboBox.TabIndex = 386
        Me.NewCompartmentComboBox.Visible = False
        '
        'MembersRadioButton
        '
        Me.MembersRadioButton.AutoSize = True
        Me.MembersRadioButton.Location = New System.Drawing.Point(9, 55)
        Me.MembersRadioButton.Name = "MembersRadioButton"
        Me.MembersRadioButton.Size = New System.Drawing.Size(134, 20)
        Me.MembersRadioButton.TabIndex = 128
        Me.MembersRadioButton.Text = "Move to a member"
        Me.MembersRadioButton.UseVisualStyleBackColor = True
        '
        'LocationRadioButton
        '
        Me.LocationRadioButton.AutoSize = True
        Me.LocationRadioButton.Checked = True
        Me.LocationRadioButton.Location = New System.Drawing.Point(9, 29)
        Me.LocationRadioButton.Name = "LocationRadioButton"
        Me.LocationRadioButton.Size = New System.Drawing.Size(182, 20)
        Me.LocationRadioButton.TabIndex = 128
        Me.LocationRadioButton.TabStop = True
        Me.LocationRadioButton.Text = "Move to a different location"
        Me.LocationRadioButton.UseVisualStyleBackColor = True
        '
        'NewMemberComboBox
        '
        Me.NewMemberComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NewMemberComboBox.FormattingEnabled = True
        Me.NewMemberComboBox.Location = New System.Drawing.Point(107, 88)
        Me.NewMemberComboBox.Name = "NewMemberComboBox"
        Me.NewMemberComboBox.Size = New System.Drawing.Size(276, 24)
        Me.NewMemberComboBox.TabIndex = 125
        Me.NewMemberComboBox.TabStop = False
        '
        'NewLocationComboBox
        '
        Me.NewLocationComboBox.FormattingEnabled = True
        Me.NewLocationComboBox.Location = New System.Drawing.Point(107, 88)
        Me.NewLocationComboBox.Name = "NewLocationComboBox"
        Me.NewLocationComboBox.Size = New System.Drawing.Size(274, 24)
        Me.NewLocationComboBox.TabIndex = 125
        Me.NewLocationComboBox.TabStop = False
        Me.NewLocationComboBox.Text = "Select a new location"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-2, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 25)
        Me.Panel1.TabIndex = 124
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Move Selected Inventory Item"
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
        Me.TblInventoryDataGridView.Location = New System.Drawing.Point(293, 132)
        Me.TblInventoryDataGridView.Name = "TblInventoryDataGridView"
        Me.TblInventoryDataGridView.RowHeadersVisible = False
        Me.TblInventoryDataGridView.RowHeadersWidth = 25
        Me.TblInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInventoryDataGridView.Size = New System.Drawing.Size(1046, 563)
        Me.TblInventoryDataGridView.TabIndex = 472
        Me.TblInventoryDataGridView.TabStop = False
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
        Me.EquipmentLocation.DataPropertyName = "EquipmentLocation_LocationID"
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
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.InventoryBindingSource, "Cost", True)
        Me.CostNumericUpDown.Location = New System.Drawing.Point(762, 597)
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(100, 23)
        Me.CostNumericUpDown.TabIndex = 505
        '
        'PersonalInventoryCheckBox
        '
        Me.PersonalInventoryCheckBox.AutoSize = True
        Me.PersonalInventoryCheckBox.DataBindings.Add("Checked", Me.InventoryBindingSource, "PersonalInventory", True)
        Me.PersonalInventoryCheckBox.Location = New System.Drawing.Point(762, 623)
        Me.PersonalInventoryCheckBox.Name = "PersonalInventoryCheckBox"
        Me.PersonalInventoryCheckBox.Size = New System.Drawing.Size(133, 20)
        Me.PersonalInventoryCheckBox.TabIndex = 504
        Me.PersonalInventoryCheckBox.Text = "Personal Inventory"
        Me.PersonalInventoryCheckBox.UseVisualStyleBackColor = True
        '
        'SizeTextBox
        '
        Me.SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Size", True))
        Me.SizeTextBox.Location = New System.Drawing.Point(762, 570)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SizeTextBox.TabIndex = 502
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(1195, 615)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SerialNumberTextBox.TabIndex = 500
        '
        'ModelNumberTextBox
        '
        Me.ModelNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ModelNumber", True))
        Me.ModelNumberTextBox.Location = New System.Drawing.Point(1195, 589)
        Me.ModelNumberTextBox.Name = "ModelNumberTextBox"
        Me.ModelNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ModelNumberTextBox.TabIndex = 498
        '
        'ManufacturerTextBox
        '
        Me.ManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerTextBox.Location = New System.Drawing.Point(1195, 563)
        Me.ManufacturerTextBox.Name = "ManufacturerTextBox"
        Me.ManufacturerTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ManufacturerTextBox.TabIndex = 496
        '
        'CompartmentTextBox
        '
        Me.CompartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Compartment", True))
        Me.CompartmentTextBox.Location = New System.Drawing.Point(1195, 537)
        Me.CompartmentTextBox.Name = "CompartmentTextBox"
        Me.CompartmentTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CompartmentTextBox.TabIndex = 494
        '
        'InventoryItemTextBox
        '
        Me.InventoryItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryItem", True))
        Me.InventoryItemTextBox.Location = New System.Drawing.Point(1195, 511)
        Me.InventoryItemTextBox.Name = "InventoryItemTextBox"
        Me.InventoryItemTextBox.Size = New System.Drawing.Size(100, 23)
        Me.InventoryItemTextBox.TabIndex = 493
        '
        'InventoryNumberTextBox1
        '
        Me.InventoryNumberTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryNumber", True))
        Me.InventoryNumberTextBox1.Location = New System.Drawing.Point(1195, 485)
        Me.InventoryNumberTextBox1.Name = "InventoryNumberTextBox1"
        Me.InventoryNumberTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.InventoryNumberTextBox1.TabIndex = 490
        '
        'EquipmentLocationTextBox
        '
        Me.EquipmentLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentLocation_LocationID", True))
        Me.EquipmentLocationTextBox.Location = New System.Drawing.Point(1195, 459)
        Me.EquipmentLocationTextBox.Name = "EquipmentLocationTextBox"
        Me.EquipmentLocationTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentLocationTextBox.TabIndex = 489
        '
        'ExpirationDateDateTimePicker
        '
        Me.ExpirationDateDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "ExpirationDate", True)
        Me.ExpirationDateDateTimePicker.Location = New System.Drawing.Point(762, 515)
        Me.ExpirationDateDateTimePicker.Name = "ExpirationDateDateTimePicker"
        Me.ExpirationDateDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.ExpirationDateDateTimePicker.TabIndex = 486
        '
        'DateManufacturedDateTimePicker
        '
        Me.DateManufacturedDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "DateManufactured", True)
        Me.DateManufacturedDateTimePicker.Location = New System.Drawing.Point(762, 490)
        Me.DateManufacturedDateTimePicker.Name = "DateManufacturedDateTimePicker"
        Me.DateManufacturedDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DateManufacturedDateTimePicker.TabIndex = 484
        '
        'InserviceDateDateTimePicker
        '
        Me.InserviceDateDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "InserviceDate", True)
        Me.InserviceDateDateTimePicker.Location = New System.Drawing.Point(762, 464)
        Me.InserviceDateDateTimePicker.Name = "InserviceDateDateTimePicker"
        Me.InserviceDateDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.InserviceDateDateTimePicker.TabIndex = 482
        '
        'Quantity
        '
        Me.Quantity.DataBindings.Add("Value", Me.InventoryBindingSource, "Quantity", True)
        Me.Quantity.Location = New System.Drawing.Point(762, 544)
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Size = New System.Drawing.Size(100, 23)
        Me.Quantity.TabIndex = 480
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(500, 515)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 478
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(500, 487)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 477
        '
        'EquipmentIDTextBox
        '
        Me.EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentID", True))
        Me.EquipmentIDTextBox.Location = New System.Drawing.Point(500, 461)
        Me.EquipmentIDTextBox.Name = "EquipmentIDTextBox"
        Me.EquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentIDTextBox.TabIndex = 475
        '
        'Customers_CustomerIDTextBox1
        '
        Me.Customers_CustomerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentLocationsBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox1.Location = New System.Drawing.Point(529, 622)
        Me.Customers_CustomerIDTextBox1.Name = "Customers_CustomerIDTextBox1"
        Me.Customers_CustomerIDTextBox1.Size = New System.Drawing.Size(71, 23)
        Me.Customers_CustomerIDTextBox1.TabIndex = 506
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'EquipmentLocationsIDTextBox
        '
        Me.EquipmentLocationsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentLocationsBindingSource, "EquipmentLocationsID", True))
        Me.EquipmentLocationsIDTextBox.Location = New System.Drawing.Point(529, 595)
        Me.EquipmentLocationsIDTextBox.Name = "EquipmentLocationsIDTextBox"
        Me.EquipmentLocationsIDTextBox.Size = New System.Drawing.Size(71, 23)
        Me.EquipmentLocationsIDTextBox.TabIndex = 508
        '
        'EquipmentLocationTextBox1
        '
        Me.EquipmentLocationTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentLocationsBindingSource, "EquipmentLocation", True))
        Me.EquipmentLocationTextBox1.Location = New System.Drawing.Point(529, 566)
        Me.EquipmentLocationTextBox1.Name = "EquipmentLocationTextBox1"
        Me.EquipmentLocationTextBox1.Size = New System.Drawing.Size(71, 23)
        Me.EquipmentLocationTextBox1.TabIndex = 510
        '
        'EquipmentLocationsTableAdapter
        '
        Me.EquipmentLocationsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Me.EquipmentLocationsTableAdapter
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
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'DeletedRecordsTableAdapter
        '
        Me.DeletedRecordsTableAdapter.ClearBeforeFill = True
        '
        'DeletedRecordsBindingSource
        '
        Me.DeletedRecordsBindingSource.DataMember = "DeletedRecords"
        Me.DeletedRecordsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(529, 651)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NotesTextBox.TabIndex = 511
        '
        'frmEquipmentInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1351, 708)
        Me.Controls.Add(Me.MoveInventoryPanel)
        Me.Controls.Add(Me.TblInventoryDataGridView)
        Me.Controls.Add(Me.TblEquipmentLocationDataGridView)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(Me.StationComboBox)
        Me.Controls.Add(StationLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicPrintReport)
        Me.Controls.Add(Me.lblReport)
        Me.Controls.Add(Me.PicFind)
        Me.Controls.Add(Me.lblFind)
        Me.Controls.Add(Me.PicAddLocation)
        Me.Controls.Add(Me.PicDeleteLocation)
        Me.Controls.Add(Me.PicSaveLocation)
        Me.Controls.Add(Me.lblDeleteLocation)
        Me.Controls.Add(Me.lblAddLocation)
        Me.Controls.Add(Me.lblSaveLocation)
        Me.Controls.Add(Me.PicMoveInventory)
        Me.Controls.Add(Me.PicAddInventory)
        Me.Controls.Add(Me.PicDeleteInventory)
        Me.Controls.Add(Me.PicPrintChecklist)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblMoveInventory)
        Me.Controls.Add(Me.lblDeleteInventory)
        Me.Controls.Add(Me.lblAddInventory)
        Me.Controls.Add(Me.EquipmentInventoryLabel)
        Me.Controls.Add(Me.OpenMemberInventoryButton)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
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
        Me.Controls.Add(Me.InventoryNumberTextBox1)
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
        Me.Controls.Add(EquipmentLocationLabel1)
        Me.Controls.Add(Me.EquipmentLocationTextBox1)
        Me.Controls.Add(EquipmentLocationsIDLabel)
        Me.Controls.Add(Me.EquipmentLocationsIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel1)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmEquipmentInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equipment Inventory"
        CType(Me.TblEquipmentLocationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentLocationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintChecklist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MoveInventoryPanel.ResumeLayout(False)
        Me.MoveInventoryPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeletedRecordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
