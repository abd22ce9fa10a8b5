<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberInventory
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
        Dim MemberIDLabel As System.Windows.Forms.Label
        Dim IDNumberLabel As System.Windows.Forms.Label
        Dim EquipmentIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim InventoryNumberLabel As System.Windows.Forms.Label
        Dim InventoryItemLabel As System.Windows.Forms.Label
        Dim CompartmentLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim ModelNumberLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim InserviceDateLabel As System.Windows.Forms.Label
        Dim QuantityLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim DateManufacturedLabel As System.Windows.Forms.Label
        Dim ExpirationDateLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim EquipmentLocation_LocationIDLabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberInventory))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblSelectMember = New System.Windows.Forms.Label()
        Me.tblEmployeeInformationDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersCustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInformationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicMoveInventory = New System.Windows.Forms.PictureBox()
        Me.PicAddInventory = New System.Windows.Forms.PictureBox()
        Me.PicDeleteInventory = New System.Windows.Forms.PictureBox()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.MoveButton = New System.Windows.Forms.Button()
        Me.MemberInventoryLabel = New System.Windows.Forms.Label()
        Me.CloseMemberInventoryButton = New System.Windows.Forms.Button()
        Me.lblMoveInventory = New System.Windows.Forms.Label()
        Me.lblDeleteInventory = New System.Windows.Forms.Label()
        Me.lblAddInventory = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.MoveInventoryPanel = New System.Windows.Forms.Panel()
        Me.NewCompartmentComboBox = New System.Windows.Forms.ComboBox()
        Me.lblCompartment = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NewMemberComboBox = New System.Windows.Forms.ComboBox()
        Me.MembersRadioButton = New System.Windows.Forms.RadioButton()
        Me.LocationRadioButton = New System.Windows.Forms.RadioButton()
        Me.NewLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GlobalMemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.IDNumberTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryNumberTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryItemTextBox = New System.Windows.Forms.TextBox()
        Me.CompartmentTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.ModelNumberTextBox = New System.Windows.Forms.TextBox()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.InserviceDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Quantity = New System.Windows.Forms.NumericUpDown()
        Me.SizeTextBox = New System.Windows.Forms.TextBox()
        Me.DateManufacturedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ExpirationDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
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
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.EquipmentLocation_LocationIDTextBox = New System.Windows.Forms.TextBox()
        Me.LastNameTextBox = New System.Windows.Forms.TextBox()
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MemberInformationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.CurrentMembersOnlyCheckBox = New System.Windows.Forms.CheckBox()
        MemberIDLabel = New System.Windows.Forms.Label()
        IDNumberLabel = New System.Windows.Forms.Label()
        EquipmentIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        InventoryNumberLabel = New System.Windows.Forms.Label()
        InventoryItemLabel = New System.Windows.Forms.Label()
        CompartmentLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        ModelNumberLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        InserviceDateLabel = New System.Windows.Forms.Label()
        QuantityLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        DateManufacturedLabel = New System.Windows.Forms.Label()
        ExpirationDateLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        EquipmentLocation_LocationIDLabel = New System.Windows.Forms.Label()
        LastNameLabel = New System.Windows.Forms.Label()
        FirstNameLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        CType(Me.tblEmployeeInformationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberInformationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MoveInventoryPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MemberIDLabel
        '
        MemberIDLabel.AutoSize = True
        MemberIDLabel.Location = New System.Drawing.Point(159, 581)
        MemberIDLabel.Name = "MemberIDLabel"
        MemberIDLabel.Size = New System.Drawing.Size(76, 16)
        MemberIDLabel.TabIndex = 442
        MemberIDLabel.Text = "Member ID:"
        '
        'IDNumberLabel
        '
        IDNumberLabel.AutoSize = True
        IDNumberLabel.Location = New System.Drawing.Point(165, 552)
        IDNumberLabel.Name = "IDNumberLabel"
        IDNumberLabel.Size = New System.Drawing.Size(70, 16)
        IDNumberLabel.TabIndex = 443
        IDNumberLabel.Text = "IDNumber:"
        '
        'EquipmentIDLabel
        '
        EquipmentIDLabel.AutoSize = True
        EquipmentIDLabel.Location = New System.Drawing.Point(554, 447)
        EquipmentIDLabel.Name = "EquipmentIDLabel"
        EquipmentIDLabel.Size = New System.Drawing.Size(89, 16)
        EquipmentIDLabel.TabIndex = 445
        EquipmentIDLabel.Text = "Equipment ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(494, 476)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 446
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(446, 505)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 447
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'InventoryNumberLabel
        '
        InventoryNumberLabel.AutoSize = True
        InventoryNumberLabel.Location = New System.Drawing.Point(528, 563)
        InventoryNumberLabel.Name = "InventoryNumberLabel"
        InventoryNumberLabel.Size = New System.Drawing.Size(115, 16)
        InventoryNumberLabel.TabIndex = 449
        InventoryNumberLabel.Text = "Inventory Number:"
        '
        'InventoryItemLabel
        '
        InventoryItemLabel.AutoSize = True
        InventoryItemLabel.Location = New System.Drawing.Point(815, 443)
        InventoryItemLabel.Name = "InventoryItemLabel"
        InventoryItemLabel.Size = New System.Drawing.Size(96, 16)
        InventoryItemLabel.TabIndex = 450
        InventoryItemLabel.Text = "Inventory Item:"
        '
        'CompartmentLabel
        '
        CompartmentLabel.AutoSize = True
        CompartmentLabel.Location = New System.Drawing.Point(821, 472)
        CompartmentLabel.Name = "CompartmentLabel"
        CompartmentLabel.Size = New System.Drawing.Size(91, 16)
        CompartmentLabel.TabIndex = 451
        CompartmentLabel.Text = "Compartment:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(823, 501)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(89, 16)
        ManufacturerLabel.TabIndex = 452
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ModelNumberLabel
        '
        ModelNumberLabel.AutoSize = True
        ModelNumberLabel.Location = New System.Drawing.Point(815, 530)
        ModelNumberLabel.Name = "ModelNumberLabel"
        ModelNumberLabel.Size = New System.Drawing.Size(96, 16)
        ModelNumberLabel.TabIndex = 453
        ModelNumberLabel.Text = "Model Number:"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(817, 558)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(95, 16)
        SerialNumberLabel.TabIndex = 454
        SerialNumberLabel.Text = "Serial Number:"
        '
        'InserviceDateLabel
        '
        InserviceDateLabel.AutoSize = True
        InserviceDateLabel.Location = New System.Drawing.Point(1066, 440)
        InserviceDateLabel.Name = "InserviceDateLabel"
        InserviceDateLabel.Size = New System.Drawing.Size(94, 16)
        InserviceDateLabel.TabIndex = 455
        InserviceDateLabel.Text = "Inservice Date:"
        '
        'QuantityLabel
        '
        QuantityLabel.AutoSize = True
        QuantityLabel.Location = New System.Drawing.Point(851, 584)
        QuantityLabel.Name = "QuantityLabel"
        QuantityLabel.Size = New System.Drawing.Size(60, 16)
        QuantityLabel.TabIndex = 456
        QuantityLabel.Text = "Quantity:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Location = New System.Drawing.Point(606, 591)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(37, 16)
        SizeLabel.TabIndex = 457
        SizeLabel.Text = "Size:"
        '
        'DateManufacturedLabel
        '
        DateManufacturedLabel.AutoSize = True
        DateManufacturedLabel.Location = New System.Drawing.Point(1039, 469)
        DateManufacturedLabel.Name = "DateManufacturedLabel"
        DateManufacturedLabel.Size = New System.Drawing.Size(121, 16)
        DateManufacturedLabel.TabIndex = 459
        DateManufacturedLabel.Text = "Date Manufactured:"
        '
        'ExpirationDateLabel
        '
        ExpirationDateLabel.AutoSize = True
        ExpirationDateLabel.Location = New System.Drawing.Point(1061, 500)
        ExpirationDateLabel.Name = "ExpirationDateLabel"
        ExpirationDateLabel.Size = New System.Drawing.Size(99, 16)
        ExpirationDateLabel.TabIndex = 460
        ExpirationDateLabel.Text = "Expiration Date:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(1122, 537)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 458
        CostLabel.Text = "Cost:"
        '
        'EquipmentLocation_LocationIDLabel
        '
        EquipmentLocation_LocationIDLabel.AutoSize = True
        EquipmentLocation_LocationIDLabel.Location = New System.Drawing.Point(452, 533)
        EquipmentLocation_LocationIDLabel.Name = "EquipmentLocation_LocationIDLabel"
        EquipmentLocation_LocationIDLabel.Size = New System.Drawing.Size(191, 16)
        EquipmentLocation_LocationIDLabel.TabIndex = 506
        EquipmentLocation_LocationIDLabel.Text = "Equipment Location Location ID:"
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Location = New System.Drawing.Point(162, 610)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.Size = New System.Drawing.Size(73, 16)
        LastNameLabel.TabIndex = 507
        LastNameLabel.Text = "Last Name:"
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Location = New System.Drawing.Point(160, 639)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.Size = New System.Drawing.Size(75, 16)
        FirstNameLabel.TabIndex = 508
        FirstNameLabel.Text = "First Name:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(598, 620)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 509
        NotesLabel.Text = "Notes:"
        '
        'lblSelectMember
        '
        Me.lblSelectMember.AutoSize = True
        Me.lblSelectMember.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectMember.Location = New System.Drawing.Point(9, 83)
        Me.lblSelectMember.Name = "lblSelectMember"
        Me.lblSelectMember.Size = New System.Drawing.Size(95, 16)
        Me.lblSelectMember.TabIndex = 133
        Me.lblSelectMember.Text = "Select member"
        '
        'tblEmployeeInformationDataGridView
        '
        Me.tblEmployeeInformationDataGridView.AllowUserToAddRows = False
        Me.tblEmployeeInformationDataGridView.AllowUserToDeleteRows = False
        Me.tblEmployeeInformationDataGridView.AllowUserToResizeColumns = False
        Me.tblEmployeeInformationDataGridView.AllowUserToResizeRows = False
        Me.tblEmployeeInformationDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblEmployeeInformationDataGridView.AutoGenerateColumns = False
        Me.tblEmployeeInformationDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.tblEmployeeInformationDataGridView.ColumnHeadersHeight = 25
        Me.tblEmployeeInformationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.tblEmployeeInformationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNumberDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.MIDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.CustomersCustomerIDDataGridViewTextBoxColumn, Me.MemberIDDataGridViewTextBoxColumn})
        Me.tblEmployeeInformationDataGridView.DataSource = Me.MemberInformationBindingSource
        Me.tblEmployeeInformationDataGridView.Location = New System.Drawing.Point(12, 103)
        Me.tblEmployeeInformationDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tblEmployeeInformationDataGridView.MultiSelect = False
        Me.tblEmployeeInformationDataGridView.Name = "tblEmployeeInformationDataGridView"
        Me.tblEmployeeInformationDataGridView.ReadOnly = True
        Me.tblEmployeeInformationDataGridView.RowHeadersVisible = False
        Me.tblEmployeeInformationDataGridView.RowHeadersWidth = 25
        Me.tblEmployeeInformationDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.tblEmployeeInformationDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tblEmployeeInformationDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.tblEmployeeInformationDataGridView.Size = New System.Drawing.Size(408, 620)
        Me.tblEmployeeInformationDataGridView.TabIndex = 132
        '
        'IDNumberDataGridViewTextBoxColumn
        '
        Me.IDNumberDataGridViewTextBoxColumn.DataPropertyName = "IDNumber"
        Me.IDNumberDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDNumberDataGridViewTextBoxColumn.Name = "IDNumberDataGridViewTextBoxColumn"
        Me.IDNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDNumberDataGridViewTextBoxColumn.Width = 70
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "Last Name"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LastNameDataGridViewTextBoxColumn.Width = 120
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirstNameDataGridViewTextBoxColumn.Width = 120
        '
        'MIDataGridViewTextBoxColumn
        '
        Me.MIDataGridViewTextBoxColumn.DataPropertyName = "MI"
        Me.MIDataGridViewTextBoxColumn.HeaderText = "MI"
        Me.MIDataGridViewTextBoxColumn.Name = "MIDataGridViewTextBoxColumn"
        Me.MIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.HeaderText = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.Name = "SuffixDataGridViewTextBoxColumn"
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        Me.SuffixDataGridViewTextBoxColumn.Visible = False
        Me.SuffixDataGridViewTextBoxColumn.Width = 50
        '
        'CustomersCustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.DataPropertyName = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.HeaderText = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Name = "CustomersCustomerIDDataGridViewTextBoxColumn"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Visible = False
        '
        'MemberIDDataGridViewTextBoxColumn
        '
        Me.MemberIDDataGridViewTextBoxColumn.DataPropertyName = "MemberID"
        Me.MemberIDDataGridViewTextBoxColumn.HeaderText = "MemberID"
        Me.MemberIDDataGridViewTextBoxColumn.Name = "MemberIDDataGridViewTextBoxColumn"
        Me.MemberIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemberIDDataGridViewTextBoxColumn.Visible = False
        '
        'MemberInformationBindingSource
        '
        Me.MemberInformationBindingSource.DataMember = "MemberInformation"
        Me.MemberInformationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicMoveInventory
        '
        Me.PicMoveInventory.Image = My.Resources.Resources.Move
        Me.PicMoveInventory.Location = New System.Drawing.Point(533, 49)
        Me.PicMoveInventory.Name = "PicMoveInventory"
        Me.PicMoveInventory.Size = New System.Drawing.Size(31, 31)
        Me.PicMoveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMoveInventory.TabIndex = 406
        Me.PicMoveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMoveInventory, "Move Selected Item to the Stock Room")
        '
        'PicAddInventory
        '
        Me.PicAddInventory.Image = CType(resources.GetObject("PicAddInventory.Image"), System.Drawing.Image)
        Me.PicAddInventory.Location = New System.Drawing.Point(458, 49)
        Me.PicAddInventory.Name = "PicAddInventory"
        Me.PicAddInventory.Size = New System.Drawing.Size(32, 31)
        Me.PicAddInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddInventory.TabIndex = 405
        Me.PicAddInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddInventory, "Add New Inventory Item")
        '
        'PicDeleteInventory
        '
        Me.PicDeleteInventory.Image = My.Resources.Resources.delete
        Me.PicDeleteInventory.Location = New System.Drawing.Point(496, 49)
        Me.PicDeleteInventory.Name = "PicDeleteInventory"
        Me.PicDeleteInventory.Size = New System.Drawing.Size(31, 31)
        Me.PicDeleteInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteInventory.TabIndex = 403
        Me.PicDeleteInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteInventory, "Delete Selected Inventory Item")
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(570, 49)
        Me.PicPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(40, 32)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 434
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Inventory")
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(305, 193)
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
        Me.MoveButton.Location = New System.Drawing.Point(210, 193)
        Me.MoveButton.Name = "MoveButton"
        Me.MoveButton.Size = New System.Drawing.Size(75, 23)
        Me.MoveButton.TabIndex = 126
        Me.MoveButton.TabStop = False
        Me.MoveButton.Text = "Move"
        Me.ToolTip1.SetToolTip(Me.MoveButton, "Move Inventory")
        Me.MoveButton.UseVisualStyleBackColor = True
        '
        'MemberInventoryLabel
        '
        Me.MemberInventoryLabel.AutoSize = True
        Me.MemberInventoryLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberInventoryLabel.Location = New System.Drawing.Point(14, 8)
        Me.MemberInventoryLabel.Name = "MemberInventoryLabel"
        Me.MemberInventoryLabel.Size = New System.Drawing.Size(210, 29)
        Me.MemberInventoryLabel.TabIndex = 401
        Me.MemberInventoryLabel.Text = "Member Inventory"
        '
        'CloseMemberInventoryButton
        '
        Me.CloseMemberInventoryButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseMemberInventoryButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CloseMemberInventoryButton.Location = New System.Drawing.Point(1129, 13)
        Me.CloseMemberInventoryButton.Name = "CloseMemberInventoryButton"
        Me.CloseMemberInventoryButton.Size = New System.Drawing.Size(209, 28)
        Me.CloseMemberInventoryButton.TabIndex = 428
        Me.CloseMemberInventoryButton.TabStop = False
        Me.CloseMemberInventoryButton.Text = "Return to Equipment Inventory"
        Me.CloseMemberInventoryButton.UseVisualStyleBackColor = False
        '
        'lblMoveInventory
        '
        Me.lblMoveInventory.AutoSize = True
        Me.lblMoveInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblMoveInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoveInventory.ForeColor = System.Drawing.Color.Black
        Me.lblMoveInventory.Location = New System.Drawing.Point(531, 82)
        Me.lblMoveInventory.Name = "lblMoveInventory"
        Me.lblMoveInventory.Size = New System.Drawing.Size(33, 13)
        Me.lblMoveInventory.TabIndex = 432
        Me.lblMoveInventory.Text = "Move"
        Me.lblMoveInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteInventory
        '
        Me.lblDeleteInventory.AutoSize = True
        Me.lblDeleteInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteInventory.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteInventory.Location = New System.Drawing.Point(492, 82)
        Me.lblDeleteInventory.Name = "lblDeleteInventory"
        Me.lblDeleteInventory.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteInventory.TabIndex = 431
        Me.lblDeleteInventory.Text = "Delete"
        Me.lblDeleteInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddInventory
        '
        Me.lblAddInventory.AutoSize = True
        Me.lblAddInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblAddInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddInventory.ForeColor = System.Drawing.Color.Black
        Me.lblAddInventory.Location = New System.Drawing.Point(461, 82)
        Me.lblAddInventory.Name = "lblAddInventory"
        Me.lblAddInventory.Size = New System.Drawing.Size(26, 13)
        Me.lblAddInventory.TabIndex = 430
        Me.lblAddInventory.Text = "Add"
        Me.lblAddInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(577, 82)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 435
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MoveInventoryPanel
        '
        Me.MoveInventoryPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MoveInventoryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoveInventoryPanel.Controls.Add(Me.CancelButton)
        Me.MoveInventoryPanel.Controls.Add(Me.MoveButton)
        Me.MoveInventoryPanel.Controls.Add(Me.NewCompartmentComboBox)
        Me.MoveInventoryPanel.Controls.Add(Me.lblCompartment)
        Me.MoveInventoryPanel.Controls.Add(Me.Label1)
        Me.MoveInventoryPanel.Controls.Add(Me.NewMemberComboBox)
        Me.MoveInventoryPanel.Controls.Add(Me.MembersRadioButton)
        Me.MoveInventoryPanel.Controls.Add(Me.LocationRadioButton)
        Me.MoveInventoryPanel.Controls.Add(Me.NewLocationComboBox)
        Me.MoveInventoryPanel.Controls.Add(Me.Panel1)
        Me.MoveInventoryPanel.Location = New System.Drawing.Point(870, 189)
        Me.MoveInventoryPanel.Name = "MoveInventoryPanel"
        Me.MoveInventoryPanel.Size = New System.Drawing.Size(400, 234)
        Me.MoveInventoryPanel.TabIndex = 438
        Me.MoveInventoryPanel.Visible = False
        '
        'NewCompartmentComboBox
        '
        Me.NewCompartmentComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NewCompartmentComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.NewCompartmentComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewCompartmentComboBox.FormattingEnabled = True
        Me.NewCompartmentComboBox.Location = New System.Drawing.Point(105, 135)
        Me.NewCompartmentComboBox.Name = "NewCompartmentComboBox"
        Me.NewCompartmentComboBox.Size = New System.Drawing.Size(276, 24)
        Me.NewCompartmentComboBox.TabIndex = 383
        Me.NewCompartmentComboBox.Visible = False
        '
        'lblCompartment
        '
        Me.lblCompartment.AutoSize = True
        Me.lblCompartment.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompartment.Location = New System.Drawing.Point(8, 138)
        Me.lblCompartment.Name = "lblCompartment"
        Me.lblCompartment.Size = New System.Drawing.Size(91, 16)
        Me.lblCompartment.TabIndex = 384
        Me.lblCompartment.Text = "Compartment:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(39, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 385
        Me.Label1.Text = "Location:"
        '
        'NewMemberComboBox
        '
        Me.NewMemberComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NewMemberComboBox.FormattingEnabled = True
        Me.NewMemberComboBox.Location = New System.Drawing.Point(105, 105)
        Me.NewMemberComboBox.Name = "NewMemberComboBox"
        Me.NewMemberComboBox.Size = New System.Drawing.Size(276, 24)
        Me.NewMemberComboBox.TabIndex = 125
        Me.NewMemberComboBox.TabStop = False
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
        'NewLocationComboBox
        '
        Me.NewLocationComboBox.FormattingEnabled = True
        Me.NewLocationComboBox.Location = New System.Drawing.Point(105, 105)
        Me.NewLocationComboBox.Name = "NewLocationComboBox"
        Me.NewLocationComboBox.Size = New System.Drawing.Size(276, 24)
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
        'GlobalMemberIDTextBox
        '
        Me.GlobalMemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "MemberID", True))
        Me.GlobalMemberIDTextBox.Location = New System.Drawing.Point(241, 578)
        Me.GlobalMemberIDTextBox.Name = "GlobalMemberIDTextBox"
        Me.GlobalMemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.GlobalMemberIDTextBox.TabIndex = 443
        '
        'IDNumberTextBox
        '
        Me.IDNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "IDNumber", True))
        Me.IDNumberTextBox.Location = New System.Drawing.Point(241, 549)
        Me.IDNumberTextBox.Name = "IDNumberTextBox"
        Me.IDNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IDNumberTextBox.TabIndex = 444
        '
        'EquipmentIDTextBox
        '
        Me.EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentID", True))
        Me.EquipmentIDTextBox.Location = New System.Drawing.Point(649, 444)
        Me.EquipmentIDTextBox.Name = "EquipmentIDTextBox"
        Me.EquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentIDTextBox.TabIndex = 446
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(649, 473)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 447
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(649, 502)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 448
        '
        'InventoryNumberTextBox
        '
        Me.InventoryNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryNumber", True))
        Me.InventoryNumberTextBox.Location = New System.Drawing.Point(649, 560)
        Me.InventoryNumberTextBox.Name = "InventoryNumberTextBox"
        Me.InventoryNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.InventoryNumberTextBox.TabIndex = 450
        '
        'InventoryItemTextBox
        '
        Me.InventoryItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryItem", True))
        Me.InventoryItemTextBox.Location = New System.Drawing.Point(917, 440)
        Me.InventoryItemTextBox.Name = "InventoryItemTextBox"
        Me.InventoryItemTextBox.Size = New System.Drawing.Size(100, 23)
        Me.InventoryItemTextBox.TabIndex = 451
        '
        'CompartmentTextBox
        '
        Me.CompartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Compartment", True))
        Me.CompartmentTextBox.Location = New System.Drawing.Point(918, 469)
        Me.CompartmentTextBox.Name = "CompartmentTextBox"
        Me.CompartmentTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CompartmentTextBox.TabIndex = 452
        '
        'ManufacturerTextBox
        '
        Me.ManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerTextBox.Location = New System.Drawing.Point(918, 498)
        Me.ManufacturerTextBox.Name = "ManufacturerTextBox"
        Me.ManufacturerTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ManufacturerTextBox.TabIndex = 453
        '
        'ModelNumberTextBox
        '
        Me.ModelNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ModelNumber", True))
        Me.ModelNumberTextBox.Location = New System.Drawing.Point(918, 527)
        Me.ModelNumberTextBox.Name = "ModelNumberTextBox"
        Me.ModelNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ModelNumberTextBox.TabIndex = 454
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(918, 555)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SerialNumberTextBox.TabIndex = 455
        '
        'InserviceDateDateTimePicker
        '
        Me.InserviceDateDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "InserviceDate", True)
        Me.InserviceDateDateTimePicker.Location = New System.Drawing.Point(1166, 436)
        Me.InserviceDateDateTimePicker.Name = "InserviceDateDateTimePicker"
        Me.InserviceDateDateTimePicker.Size = New System.Drawing.Size(116, 23)
        Me.InserviceDateDateTimePicker.TabIndex = 456
        '
        'Quantity
        '
        Me.Quantity.DataBindings.Add("Value", Me.InventoryBindingSource, "Quantity", True)
        Me.Quantity.Location = New System.Drawing.Point(917, 584)
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Size = New System.Drawing.Size(101, 23)
        Me.Quantity.TabIndex = 457
        '
        'SizeTextBox
        '
        Me.SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Size", True))
        Me.SizeTextBox.Location = New System.Drawing.Point(649, 588)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SizeTextBox.TabIndex = 458
        '
        'DateManufacturedDateTimePicker
        '
        Me.DateManufacturedDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "DateManufactured", True)
        Me.DateManufacturedDateTimePicker.Location = New System.Drawing.Point(1166, 465)
        Me.DateManufacturedDateTimePicker.Name = "DateManufacturedDateTimePicker"
        Me.DateManufacturedDateTimePicker.Size = New System.Drawing.Size(116, 23)
        Me.DateManufacturedDateTimePicker.TabIndex = 460
        '
        'ExpirationDateDateTimePicker
        '
        Me.ExpirationDateDateTimePicker.DataBindings.Add("Value", Me.InventoryBindingSource, "ExpirationDate", True)
        Me.ExpirationDateDateTimePicker.Location = New System.Drawing.Point(1166, 496)
        Me.ExpirationDateDateTimePicker.Name = "ExpirationDateDateTimePicker"
        Me.ExpirationDateDateTimePicker.Size = New System.Drawing.Size(116, 23)
        Me.ExpirationDateDateTimePicker.TabIndex = 461
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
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
        Me.TblInventoryDataGridView.Location = New System.Drawing.Point(426, 103)
        Me.TblInventoryDataGridView.Name = "TblInventoryDataGridView"
        Me.TblInventoryDataGridView.RowHeadersVisible = False
        Me.TblInventoryDataGridView.RowHeadersWidth = 25
        Me.TblInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInventoryDataGridView.Size = New System.Drawing.Size(917, 620)
        Me.TblInventoryDataGridView.TabIndex = 473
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
        Me.DataGridViewTextBoxColumn1.Width = 220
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
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.InventoryBindingSource, "Cost", True)
        Me.CostNumericUpDown.Location = New System.Drawing.Point(1166, 531)
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(100, 23)
        Me.CostNumericUpDown.TabIndex = 506
        '
        'EquipmentLocation_LocationIDTextBox
        '
        Me.EquipmentLocation_LocationIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentLocation_LocationID", True))
        Me.EquipmentLocation_LocationIDTextBox.Location = New System.Drawing.Point(649, 530)
        Me.EquipmentLocation_LocationIDTextBox.Name = "EquipmentLocation_LocationIDTextBox"
        Me.EquipmentLocation_LocationIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentLocation_LocationIDTextBox.TabIndex = 507
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "LastName", True))
        Me.LastNameTextBox.Location = New System.Drawing.Point(241, 607)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LastNameTextBox.TabIndex = 508
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Location = New System.Drawing.Point(241, 636)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FirstNameTextBox.TabIndex = 509
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(649, 617)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NotesTextBox.TabIndex = 510
        '
        'MemberInformationTableAdapter
        '
        Me.MemberInformationTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MemberInformationTableAdapter = Me.MemberInformationTableAdapter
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
        'CurrentMembersOnlyCheckBox
        '
        Me.CurrentMembersOnlyCheckBox.AutoSize = True
        Me.CurrentMembersOnlyCheckBox.Checked = True
        Me.CurrentMembersOnlyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CurrentMembersOnlyCheckBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentMembersOnlyCheckBox.Location = New System.Drawing.Point(231, 79)
        Me.CurrentMembersOnlyCheckBox.Name = "CurrentMembersOnlyCheckBox"
        Me.CurrentMembersOnlyCheckBox.Size = New System.Drawing.Size(189, 20)
        Me.CurrentMembersOnlyCheckBox.TabIndex = 511
        Me.CurrentMembersOnlyCheckBox.TabStop = False
        Me.CurrentMembersOnlyCheckBox.Text = "Show current members only"
        Me.CurrentMembersOnlyCheckBox.UseVisualStyleBackColor = True
        '
        'frmMemberInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1355, 743)
        Me.Controls.Add(Me.CurrentMembersOnlyCheckBox)
        Me.Controls.Add(Me.MoveInventoryPanel)
        Me.Controls.Add(Me.tblEmployeeInformationDataGridView)
        Me.Controls.Add(FirstNameLabel)
        Me.Controls.Add(Me.FirstNameTextBox)
        Me.Controls.Add(LastNameLabel)
        Me.Controls.Add(Me.LastNameTextBox)
        Me.Controls.Add(IDNumberLabel)
        Me.Controls.Add(Me.IDNumberTextBox)
        Me.Controls.Add(MemberIDLabel)
        Me.Controls.Add(Me.GlobalMemberIDTextBox)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.PicMoveInventory)
        Me.Controls.Add(Me.PicAddInventory)
        Me.Controls.Add(Me.PicDeleteInventory)
        Me.Controls.Add(Me.lblMoveInventory)
        Me.Controls.Add(Me.lblDeleteInventory)
        Me.Controls.Add(Me.lblAddInventory)
        Me.Controls.Add(Me.CloseMemberInventoryButton)
        Me.Controls.Add(Me.MemberInventoryLabel)
        Me.Controls.Add(Me.lblSelectMember)
        Me.Controls.Add(Me.TblInventoryDataGridView)
        Me.Controls.Add(ExpirationDateLabel)
        Me.Controls.Add(Me.ExpirationDateDateTimePicker)
        Me.Controls.Add(DateManufacturedLabel)
        Me.Controls.Add(Me.DateManufacturedDateTimePicker)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(SizeLabel)
        Me.Controls.Add(Me.SizeTextBox)
        Me.Controls.Add(QuantityLabel)
        Me.Controls.Add(Me.Quantity)
        Me.Controls.Add(InserviceDateLabel)
        Me.Controls.Add(Me.InserviceDateDateTimePicker)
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
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(EquipmentIDLabel)
        Me.Controls.Add(Me.EquipmentIDTextBox)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(Me.EquipmentLocation_LocationIDTextBox)
        Me.Controls.Add(EquipmentLocation_LocationIDLabel)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmMemberInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MemberInventory"
        CType(Me.tblEmployeeInformationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberInformationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MoveInventoryPanel.ResumeLayout(False)
        Me.MoveInventoryPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSelectMember As Label
    Friend WithEvents tblEmployeeInformationDataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents MemberInventoryLabel As Label
    Friend WithEvents PicMoveInventory As PictureBox
    Friend WithEvents PicAddInventory As PictureBox
    Friend WithEvents PicDeleteInventory As PictureBox
    Friend WithEvents CloseMemberInventoryButton As Button
    Friend WithEvents lblMoveInventory As Label
    Friend WithEvents lblDeleteInventory As Label
    Friend WithEvents lblAddInventory As Label
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents lblPrint As Label
    Friend WithEvents MoveInventoryPanel As Panel
    Friend WithEvents MembersRadioButton As RadioButton
    Friend WithEvents LocationRadioButton As RadioButton
    Friend WithEvents CancelButton As Button
    Friend WithEvents MoveButton As Button
    Friend WithEvents NewMemberComboBox As ComboBox
    Friend WithEvents NewLocationComboBox As ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblCompartment As Label
    Friend WithEvents NewCompartmentComboBox As ComboBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents MemberInformationBindingSource As BindingSource
    Friend WithEvents MemberInformationTableAdapter As DataDemonDataSetTableAdapters.MemberInformationTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GlobalMemberIDTextBox As TextBox
    Friend WithEvents IDNumberTextBox As TextBox
    Friend WithEvents InventoryTableAdapter As DataDemonDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents EquipmentIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
    Friend WithEvents InventoryNumberTextBox As TextBox
    Friend WithEvents InventoryItemTextBox As TextBox
    Friend WithEvents CompartmentTextBox As TextBox
    Friend WithEvents ManufacturerTextBox As TextBox
    Friend WithEvents ModelNumberTextBox As TextBox
    Friend WithEvents SerialNumberTextBox As TextBox
    Friend WithEvents InserviceDateDateTimePicker As DateTimePicker
    Friend WithEvents Quantity As NumericUpDown
    Friend WithEvents SizeTextBox As TextBox
    Friend WithEvents DateManufacturedDateTimePicker As DateTimePicker
    Friend WithEvents ExpirationDateDateTimePicker As DateTimePicker
    Friend WithEvents LoadTimer As Timer
    Friend WithEvents TblInventoryDataGridView As DataGridView
    Friend WithEvents CostNumericUpDown As NumericUpDown
    Friend WithEvents EquipmentLocation_LocationIDTextBox As TextBox
    Friend WithEvents IDNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MIDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SuffixDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CustomersCustomerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MemberIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastNameTextBox As TextBox
    Friend WithEvents FirstNameTextBox As TextBox
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Compartment As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DisableAlarm As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentLocation As DataGridViewTextBoxColumn
    Friend WithEvents MemberInformation_MemberID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentID As DataGridViewTextBoxColumn
    Friend WithEvents Notes As DataGridViewTextBoxColumn
    Friend WithEvents CurrentMembersOnlyCheckBox As CheckBox
End Class
