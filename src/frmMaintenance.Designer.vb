<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintenance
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
        Dim EquipmentMaintIDLabel As System.Windows.Forms.Label
        Dim Inventory_EquipmentIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim EquipmentIDLabel2 As System.Windows.Forms.Label
        Dim EquipmentIDLabel As System.Windows.Forms.Label
        Dim EquipmentIDLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintenance))
        Me.EquipmentMaintLabel = New System.Windows.Forms.Label()
        Me.EquipmentInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.EquipmentLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Compartment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.lblDeleteMaintenance = New System.Windows.Forms.Label()
        Me.lblAddMaintenance = New System.Windows.Forms.Label()
        Me.lblSaveMaintenance = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSelectInventoryItem = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicAddMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicSaveMaintenance = New System.Windows.Forms.PictureBox()
        Me.TblEquipmentMaintLogDataGridView = New System.Windows.Forms.DataGridView()
        Me.CompletedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaintItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkCompletedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentMaintIDTextBox = New System.Windows.Forms.TextBox()
        Me.Inventory_EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.EquipmentInventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.MemberInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemberEquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryMaintDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Manufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaintEquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.EquipmentMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentMaintTableAdapter()
        Me.EquipmentInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInventoryTableAdapter()
        Me.MemberInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MemberInventoryTableAdapter()
        Me.InventoryMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryMaintTableAdapter()
        EquipmentMaintIDLabel = New System.Windows.Forms.Label()
        Inventory_EquipmentIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        EquipmentIDLabel2 = New System.Windows.Forms.Label()
        EquipmentIDLabel = New System.Windows.Forms.Label()
        EquipmentIDLabel1 = New System.Windows.Forms.Label()
        CType(Me.EquipmentInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEquipmentMaintLogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryMaintDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EquipmentMaintIDLabel
        '
        EquipmentMaintIDLabel.AutoSize = True
        EquipmentMaintIDLabel.Location = New System.Drawing.Point(815, 551)
        EquipmentMaintIDLabel.Name = "EquipmentMaintIDLabel"
        EquipmentMaintIDLabel.Size = New System.Drawing.Size(124, 16)
        EquipmentMaintIDLabel.TabIndex = 444
        EquipmentMaintIDLabel.Text = "Equipment Maint ID:"
        '
        'Inventory_EquipmentIDLabel
        '
        Inventory_EquipmentIDLabel.AutoSize = True
        Inventory_EquipmentIDLabel.Location = New System.Drawing.Point(793, 580)
        Inventory_EquipmentIDLabel.Name = "Inventory_EquipmentIDLabel"
        Inventory_EquipmentIDLabel.Size = New System.Drawing.Size(146, 16)
        Inventory_EquipmentIDLabel.TabIndex = 445
        Inventory_EquipmentIDLabel.Text = "Inventory Equipment ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(790, 609)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 446
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'EquipmentIDLabel
        '
        EquipmentIDLabel.AutoSize = True
        EquipmentIDLabel.Location = New System.Drawing.Point(141, 612)
        EquipmentIDLabel.Name = "EquipmentIDLabel"
        EquipmentIDLabel.Size = New System.Drawing.Size(89, 16)
        EquipmentIDLabel.TabIndex = 449
        EquipmentIDLabel.Text = "Equipment ID:"
        '
        'EquipmentIDLabel1
        '
        EquipmentIDLabel1.AutoSize = True
        EquipmentIDLabel1.Location = New System.Drawing.Point(94, 641)
        EquipmentIDLabel1.Name = "EquipmentIDLabel1"
        EquipmentIDLabel1.Size = New System.Drawing.Size(136, 16)
        EquipmentIDLabel1.TabIndex = 453
        EquipmentIDLabel1.Text = "MemberEquipment ID:"
        '
        'EquipmentIDLabel2
        '
        EquipmentIDLabel2.AutoSize = True
        EquipmentIDLabel2.Location = New System.Drawing.Point(106, 583)
        EquipmentIDLabel2.Name = "EquipmentIDLabel2"
        EquipmentIDLabel2.Size = New System.Drawing.Size(124, 16)
        EquipmentIDLabel2.TabIndex = 455
        EquipmentIDLabel2.Text = "Maint Equipment ID:"
        '
        'EquipmentMaintLabel
        '
        Me.EquipmentMaintLabel.AutoSize = True
        Me.EquipmentMaintLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentMaintLabel.Location = New System.Drawing.Point(575, 9)
        Me.EquipmentMaintLabel.Name = "EquipmentMaintLabel"
        Me.EquipmentMaintLabel.Size = New System.Drawing.Size(266, 29)
        Me.EquipmentMaintLabel.TabIndex = 401
        Me.EquipmentMaintLabel.Text = "Equipment Maintenance"
        '
        'EquipmentInventoryDataGridView
        '
        Me.EquipmentInventoryDataGridView.AllowUserToAddRows = False
        Me.EquipmentInventoryDataGridView.AllowUserToDeleteRows = False
        Me.EquipmentInventoryDataGridView.AllowUserToResizeColumns = False
        Me.EquipmentInventoryDataGridView.AllowUserToResizeRows = False
        Me.EquipmentInventoryDataGridView.AutoGenerateColumns = False
        Me.EquipmentInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EquipmentInventoryDataGridView.ColumnHeadersHeight = 25
        Me.EquipmentInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.EquipmentInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EquipmentLocation, Me.InventoryItem, Me.InventoryNumber, Me.Compartment, Me.EquipmentIDDataGridViewTextBoxColumn1})
        Me.EquipmentInventoryDataGridView.DataSource = Me.EquipmentInventoryBindingSource
        Me.EquipmentInventoryDataGridView.Location = New System.Drawing.Point(12, 152)
        Me.EquipmentInventoryDataGridView.MultiSelect = False
        Me.EquipmentInventoryDataGridView.Name = "EquipmentInventoryDataGridView"
        Me.EquipmentInventoryDataGridView.ReadOnly = True
        Me.EquipmentInventoryDataGridView.RowHeadersVisible = False
        Me.EquipmentInventoryDataGridView.RowHeadersWidth = 25
        Me.EquipmentInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.EquipmentInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EquipmentInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EquipmentInventoryDataGridView.Size = New System.Drawing.Size(665, 509)
        Me.EquipmentInventoryDataGridView.TabIndex = 0
        Me.EquipmentInventoryDataGridView.Visible = False
        '
        'EquipmentLocation
        '
        Me.EquipmentLocation.DataPropertyName = "EquipmentLocation"
        Me.EquipmentLocation.HeaderText = "Location"
        Me.EquipmentLocation.Name = "EquipmentLocation"
        Me.EquipmentLocation.ReadOnly = True
        Me.EquipmentLocation.Width = 150
        '
        'InventoryItem
        '
        Me.InventoryItem.DataPropertyName = "InventoryItem"
        Me.InventoryItem.HeaderText = "Item"
        Me.InventoryItem.Name = "InventoryItem"
        Me.InventoryItem.ReadOnly = True
        Me.InventoryItem.Width = 270
        '
        'InventoryNumber
        '
        Me.InventoryNumber.DataPropertyName = "InventoryNumber"
        Me.InventoryNumber.HeaderText = "ID Number"
        Me.InventoryNumber.Name = "InventoryNumber"
        Me.InventoryNumber.ReadOnly = True
        '
        'Compartment
        '
        Me.Compartment.DataPropertyName = "Compartment"
        Me.Compartment.HeaderText = "Compartment"
        Me.Compartment.Name = "Compartment"
        Me.Compartment.ReadOnly = True
        Me.Compartment.Width = 140
        '
        'EquipmentIDDataGridViewTextBoxColumn1
        '
        Me.EquipmentIDDataGridViewTextBoxColumn1.DataPropertyName = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn1.HeaderText = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn1.Name = "EquipmentIDDataGridViewTextBoxColumn1"
        Me.EquipmentIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EquipmentInventoryBindingSource
        '
        Me.EquipmentInventoryBindingSource.DataMember = "EquipmentInventory"
        Me.EquipmentInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDeleteMaintenance
        '
        Me.lblDeleteMaintenance.AutoSize = True
        Me.lblDeleteMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteMaintenance.Location = New System.Drawing.Point(790, 131)
        Me.lblDeleteMaintenance.Name = "lblDeleteMaintenance"
        Me.lblDeleteMaintenance.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteMaintenance.TabIndex = 426
        Me.lblDeleteMaintenance.Text = "Delete"
        Me.lblDeleteMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddMaintenance
        '
        Me.lblAddMaintenance.AutoSize = True
        Me.lblAddMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblAddMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblAddMaintenance.Location = New System.Drawing.Point(758, 131)
        Me.lblAddMaintenance.Name = "lblAddMaintenance"
        Me.lblAddMaintenance.Size = New System.Drawing.Size(26, 13)
        Me.lblAddMaintenance.TabIndex = 425
        Me.lblAddMaintenance.Text = "Add"
        Me.lblAddMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSaveMaintenance
        '
        Me.lblSaveMaintenance.AutoSize = True
        Me.lblSaveMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblSaveMaintenance.Location = New System.Drawing.Point(720, 131)
        Me.lblSaveMaintenance.Name = "lblSaveMaintenance"
        Me.lblSaveMaintenance.Size = New System.Drawing.Size(31, 13)
        Me.lblSaveMaintenance.TabIndex = 424
        Me.lblSaveMaintenance.Text = "Save"
        Me.lblSaveMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(837, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 428
        Me.Label2.Text = "Print"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSelectInventoryItem
        '
        Me.lblSelectInventoryItem.AutoSize = True
        Me.lblSelectInventoryItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectInventoryItem.Location = New System.Drawing.Point(9, 133)
        Me.lblSelectInventoryItem.Name = "lblSelectInventoryItem"
        Me.lblSelectInventoryItem.Size = New System.Drawing.Size(286, 16)
        Me.lblSelectInventoryItem.TabIndex = 429
        Me.lblSelectInventoryItem.Text = "Select inventory item to add or edit maintenance"
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(830, 99)
        Me.PicPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(40, 32)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 427
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Maintenance")
        '
        'PicAddMaintenance
        '
        Me.PicAddMaintenance.Image = CType(resources.GetObject("PicAddMaintenance.Image"), System.Drawing.Image)
        Me.PicAddMaintenance.Location = New System.Drawing.Point(758, 99)
        Me.PicAddMaintenance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAddMaintenance.Name = "PicAddMaintenance"
        Me.PicAddMaintenance.Size = New System.Drawing.Size(29, 31)
        Me.PicAddMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddMaintenance.TabIndex = 423
        Me.PicAddMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddMaintenance, "Add new maintenance item")
        '
        'PicDeleteMaintenance
        '
        Me.PicDeleteMaintenance.Image = CType(resources.GetObject("PicDeleteMaintenance.Image"), System.Drawing.Image)
        Me.PicDeleteMaintenance.Location = New System.Drawing.Point(794, 99)
        Me.PicDeleteMaintenance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicDeleteMaintenance.Name = "PicDeleteMaintenance"
        Me.PicDeleteMaintenance.Size = New System.Drawing.Size(30, 31)
        Me.PicDeleteMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteMaintenance.TabIndex = 422
        Me.PicDeleteMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteMaintenance, "Delete selected maintenance item")
        '
        'PicSaveMaintenance
        '
        Me.PicSaveMaintenance.Image = CType(resources.GetObject("PicSaveMaintenance.Image"), System.Drawing.Image)
        Me.PicSaveMaintenance.Location = New System.Drawing.Point(716, 99)
        Me.PicSaveMaintenance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicSaveMaintenance.Name = "PicSaveMaintenance"
        Me.PicSaveMaintenance.Size = New System.Drawing.Size(35, 31)
        Me.PicSaveMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveMaintenance.TabIndex = 421
        Me.PicSaveMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveMaintenance, "Save Changes")
        '
        'TblEquipmentMaintLogDataGridView
        '
        Me.TblEquipmentMaintLogDataGridView.AllowUserToAddRows = False
        Me.TblEquipmentMaintLogDataGridView.AllowUserToDeleteRows = False
        Me.TblEquipmentMaintLogDataGridView.AllowUserToResizeColumns = False
        Me.TblEquipmentMaintLogDataGridView.AllowUserToResizeRows = False
        Me.TblEquipmentMaintLogDataGridView.AutoGenerateColumns = False
        Me.TblEquipmentMaintLogDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblEquipmentMaintLogDataGridView.ColumnHeadersHeight = 25
        Me.TblEquipmentMaintLogDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblEquipmentMaintLogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompletedDateDataGridViewTextBoxColumn, Me.MaintItemDataGridViewTextBoxColumn, Me.WorkCompletedByDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn})
        Me.TblEquipmentMaintLogDataGridView.DataSource = Me.EquipmentMaintBindingSource
        Me.TblEquipmentMaintLogDataGridView.Location = New System.Drawing.Point(716, 152)
        Me.TblEquipmentMaintLogDataGridView.MultiSelect = False
        Me.TblEquipmentMaintLogDataGridView.Name = "TblEquipmentMaintLogDataGridView"
        Me.TblEquipmentMaintLogDataGridView.ReadOnly = True
        Me.TblEquipmentMaintLogDataGridView.RowHeadersVisible = False
        Me.TblEquipmentMaintLogDataGridView.RowHeadersWidth = 25
        Me.TblEquipmentMaintLogDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblEquipmentMaintLogDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblEquipmentMaintLogDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblEquipmentMaintLogDataGridView.Size = New System.Drawing.Size(826, 550)
        Me.TblEquipmentMaintLogDataGridView.TabIndex = 436
        Me.TblEquipmentMaintLogDataGridView.TabStop = False
        '
        'CompletedDateDataGridViewTextBoxColumn
        '
        Me.CompletedDateDataGridViewTextBoxColumn.DataPropertyName = "CompletedDate"
        Me.CompletedDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.CompletedDateDataGridViewTextBoxColumn.Name = "CompletedDateDataGridViewTextBoxColumn"
        Me.CompletedDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompletedDateDataGridViewTextBoxColumn.Width = 120
        '
        'MaintItemDataGridViewTextBoxColumn
        '
        Me.MaintItemDataGridViewTextBoxColumn.DataPropertyName = "MaintItem"
        Me.MaintItemDataGridViewTextBoxColumn.HeaderText = "Maintenance Item"
        Me.MaintItemDataGridViewTextBoxColumn.Name = "MaintItemDataGridViewTextBoxColumn"
        Me.MaintItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaintItemDataGridViewTextBoxColumn.Width = 250
        '
        'WorkCompletedByDataGridViewTextBoxColumn
        '
        Me.WorkCompletedByDataGridViewTextBoxColumn.DataPropertyName = "WorkCompletedBy"
        Me.WorkCompletedByDataGridViewTextBoxColumn.HeaderText = "Work Completed By"
        Me.WorkCompletedByDataGridViewTextBoxColumn.Name = "WorkCompletedByDataGridViewTextBoxColumn"
        Me.WorkCompletedByDataGridViewTextBoxColumn.ReadOnly = True
        Me.WorkCompletedByDataGridViewTextBoxColumn.Width = 150
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn.Width = 200
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EquipmentMaintBindingSource
        '
        Me.EquipmentMaintBindingSource.DataMember = "EquipmentMaint"
        Me.EquipmentMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Inventory Item"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Inventory Item"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Equipment Location"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID Number"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Member"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Inventory Number"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Inventory Number"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'EquipmentLocationDataGridViewTextBoxColumn
        '
        Me.EquipmentLocationDataGridViewTextBoxColumn.DataPropertyName = "Equipment Location"
        Me.EquipmentLocationDataGridViewTextBoxColumn.HeaderText = "Equipment Location"
        Me.EquipmentLocationDataGridViewTextBoxColumn.Name = "EquipmentLocationDataGridViewTextBoxColumn"
        '
        'InventoryItemDataGridViewTextBoxColumn
        '
        Me.InventoryItemDataGridViewTextBoxColumn.DataPropertyName = "Inventory Item"
        Me.InventoryItemDataGridViewTextBoxColumn.HeaderText = "Inventory Item"
        Me.InventoryItemDataGridViewTextBoxColumn.Name = "InventoryItemDataGridViewTextBoxColumn"
        '
        'InventoryNumberDataGridViewTextBoxColumn
        '
        Me.InventoryNumberDataGridViewTextBoxColumn.DataPropertyName = "Inventory Number"
        Me.InventoryNumberDataGridViewTextBoxColumn.HeaderText = "Inventory Number"
        Me.InventoryNumberDataGridViewTextBoxColumn.Name = "InventoryNumberDataGridViewTextBoxColumn"
        '
        'IDNumberDataGridViewTextBoxColumn
        '
        Me.IDNumberDataGridViewTextBoxColumn.DataPropertyName = "ID Number"
        Me.IDNumberDataGridViewTextBoxColumn.HeaderText = "ID Number"
        Me.IDNumberDataGridViewTextBoxColumn.Name = "IDNumberDataGridViewTextBoxColumn"
        '
        'EquipmentIDDataGridViewTextBoxColumn
        '
        Me.EquipmentIDDataGridViewTextBoxColumn.DataPropertyName = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn.HeaderText = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn.Name = "EquipmentIDDataGridViewTextBoxColumn"
        '
        'EquipmentMaintIDTextBox
        '
        Me.EquipmentMaintIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "EquipmentMaintID", True))
        Me.EquipmentMaintIDTextBox.Location = New System.Drawing.Point(945, 548)
        Me.EquipmentMaintIDTextBox.Name = "EquipmentMaintIDTextBox"
        Me.EquipmentMaintIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentMaintIDTextBox.TabIndex = 445
        '
        'Inventory_EquipmentIDTextBox
        '
        Me.Inventory_EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "Inventory_EquipmentID", True))
        Me.Inventory_EquipmentIDTextBox.Location = New System.Drawing.Point(945, 577)
        Me.Inventory_EquipmentIDTextBox.Name = "Inventory_EquipmentIDTextBox"
        Me.Inventory_EquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Inventory_EquipmentIDTextBox.TabIndex = 446
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(945, 606)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 447
        '
        'EquipmentIDTextBox
        '
        Me.EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInventoryBindingSource, "EquipmentID", True))
        Me.EquipmentIDTextBox.Location = New System.Drawing.Point(236, 609)
        Me.EquipmentIDTextBox.Name = "EquipmentIDTextBox"
        Me.EquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentIDTextBox.TabIndex = 450
        '
        'MemberInventoryCheckBox
        '
        Me.MemberInventoryCheckBox.AutoSize = True
        Me.MemberInventoryCheckBox.Location = New System.Drawing.Point(12, 96)
        Me.MemberInventoryCheckBox.Name = "MemberInventoryCheckBox"
        Me.MemberInventoryCheckBox.Size = New System.Drawing.Size(184, 20)
        Me.MemberInventoryCheckBox.TabIndex = 451
        Me.MemberInventoryCheckBox.TabStop = False
        Me.MemberInventoryCheckBox.Text = "Show all member inventory"
        Me.MemberInventoryCheckBox.UseVisualStyleBackColor = True
        '
        'EquipmentInventoryCheckBox
        '
        Me.EquipmentInventoryCheckBox.AutoSize = True
        Me.EquipmentInventoryCheckBox.Location = New System.Drawing.Point(12, 70)
        Me.EquipmentInventoryCheckBox.Name = "EquipmentInventoryCheckBox"
        Me.EquipmentInventoryCheckBox.Size = New System.Drawing.Size(196, 20)
        Me.EquipmentInventoryCheckBox.TabIndex = 452
        Me.EquipmentInventoryCheckBox.TabStop = False
        Me.EquipmentInventoryCheckBox.Text = "Show all equipment inventory"
        Me.EquipmentInventoryCheckBox.UseVisualStyleBackColor = True
        '
        'MemberInventoryDataGridView
        '
        Me.MemberInventoryDataGridView.AllowUserToAddRows = False
        Me.MemberInventoryDataGridView.AllowUserToDeleteRows = False
        Me.MemberInventoryDataGridView.AllowUserToOrderColumns = True
        Me.MemberInventoryDataGridView.AllowUserToResizeColumns = False
        Me.MemberInventoryDataGridView.AllowUserToResizeRows = False
        Me.MemberInventoryDataGridView.AutoGenerateColumns = False
        Me.MemberInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MemberInventoryDataGridView.ColumnHeadersHeight = 25
        Me.MemberInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.MemberInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn12, Me.EquipmentID})
        Me.MemberInventoryDataGridView.DataSource = Me.MemberInventoryBindingSource
        Me.MemberInventoryDataGridView.Location = New System.Drawing.Point(12, 152)
        Me.MemberInventoryDataGridView.MultiSelect = False
        Me.MemberInventoryDataGridView.Name = "MemberInventoryDataGridView"
        Me.MemberInventoryDataGridView.ReadOnly = True
        Me.MemberInventoryDataGridView.RowHeadersVisible = False
        Me.MemberInventoryDataGridView.RowHeadersWidth = 25
        Me.MemberInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.MemberInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MemberInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MemberInventoryDataGridView.Size = New System.Drawing.Size(665, 509)
        Me.MemberInventoryDataGridView.TabIndex = 453
        Me.MemberInventoryDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDNumber"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "InventoryItem"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Inventory Item"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 270
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "InventoryNumber"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ID Number"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'EquipmentID
        '
        Me.EquipmentID.DataPropertyName = "EquipmentID"
        Me.EquipmentID.HeaderText = "EquipmentID"
        Me.EquipmentID.Name = "EquipmentID"
        Me.EquipmentID.ReadOnly = True
        '
        'MemberInventoryBindingSource
        '
        Me.MemberInventoryBindingSource.DataMember = "MemberInventory"
        Me.MemberInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'MemberEquipmentIDTextBox
        '
        Me.MemberEquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInventoryBindingSource, "EquipmentID", True))
        Me.MemberEquipmentIDTextBox.Location = New System.Drawing.Point(236, 638)
        Me.MemberEquipmentIDTextBox.Name = "MemberEquipmentIDTextBox"
        Me.MemberEquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberEquipmentIDTextBox.TabIndex = 454
        '
        'InventoryMaintDataGridView
        '
        Me.InventoryMaintDataGridView.AllowUserToAddRows = False
        Me.InventoryMaintDataGridView.AllowUserToDeleteRows = False
        Me.InventoryMaintDataGridView.AllowUserToResizeColumns = False
        Me.InventoryMaintDataGridView.AllowUserToResizeRows = False
        Me.InventoryMaintDataGridView.AutoGenerateColumns = False
        Me.InventoryMaintDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.InventoryMaintDataGridView.ColumnHeadersHeight = 25
        Me.InventoryMaintDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.InventoryMaintDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Manufacturer, Me.EquipmentIDDataGridViewTextBoxColumn2})
        Me.InventoryMaintDataGridView.DataSource = Me.InventoryMaintBindingSource
        Me.InventoryMaintDataGridView.Location = New System.Drawing.Point(12, 152)
        Me.InventoryMaintDataGridView.MultiSelect = False
        Me.InventoryMaintDataGridView.Name = "InventoryMaintDataGridView"
        Me.InventoryMaintDataGridView.ReadOnly = True
        Me.InventoryMaintDataGridView.RowHeadersVisible = False
        Me.InventoryMaintDataGridView.RowHeadersWidth = 25
        Me.InventoryMaintDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.InventoryMaintDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InventoryMaintDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InventoryMaintDataGridView.Size = New System.Drawing.Size(665, 550)
        Me.InventoryMaintDataGridView.TabIndex = 455
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "EquipmentLocation"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "InventoryItem"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 250
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "InventoryNumber"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID Number"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'Manufacturer
        '
        Me.Manufacturer.DataPropertyName = "Manufacturer"
        Me.Manufacturer.HeaderText = "Manufacturer"
        Me.Manufacturer.Name = "Manufacturer"
        Me.Manufacturer.ReadOnly = True
        Me.Manufacturer.Width = 140
        '
        'EquipmentIDDataGridViewTextBoxColumn2
        '
        Me.EquipmentIDDataGridViewTextBoxColumn2.DataPropertyName = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn2.HeaderText = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn2.Name = "EquipmentIDDataGridViewTextBoxColumn2"
        Me.EquipmentIDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'InventoryMaintBindingSource
        '
        Me.InventoryMaintBindingSource.DataMember = "InventoryMaint"
        Me.InventoryMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'MaintEquipmentIDTextBox
        '
        Me.MaintEquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryMaintBindingSource, "EquipmentID", True))
        Me.MaintEquipmentIDTextBox.Location = New System.Drawing.Point(236, 580)
        Me.MaintEquipmentIDTextBox.Name = "MaintEquipmentIDTextBox"
        Me.MaintEquipmentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MaintEquipmentIDTextBox.TabIndex = 456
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
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Me.EquipmentMaintTableAdapter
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
        'EquipmentMaintTableAdapter
        '
        Me.EquipmentMaintTableAdapter.ClearBeforeFill = True
        '
        'EquipmentInventoryTableAdapter
        '
        Me.EquipmentInventoryTableAdapter.ClearBeforeFill = True
        '
        'MemberInventoryTableAdapter
        '
        Me.MemberInventoryTableAdapter.ClearBeforeFill = True
        '
        'InventoryMaintTableAdapter
        '
        Me.InventoryMaintTableAdapter.ClearBeforeFill = True
        '
        'frmMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1557, 714)
        Me.Controls.Add(Me.InventoryMaintDataGridView)
        Me.Controls.Add(Me.TblEquipmentMaintLogDataGridView)
        Me.Controls.Add(Me.EquipmentInventoryDataGridView)
        Me.Controls.Add(Me.MemberInventoryDataGridView)
        Me.Controls.Add(Me.EquipmentInventoryCheckBox)
        Me.Controls.Add(Me.MemberInventoryCheckBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Inventory_EquipmentIDLabel)
        Me.Controls.Add(Me.Inventory_EquipmentIDTextBox)
        Me.Controls.Add(EquipmentMaintIDLabel)
        Me.Controls.Add(Me.EquipmentMaintIDTextBox)
        Me.Controls.Add(Me.lblSelectInventoryItem)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PicAddMaintenance)
        Me.Controls.Add(Me.PicDeleteMaintenance)
        Me.Controls.Add(Me.PicSaveMaintenance)
        Me.Controls.Add(Me.lblDeleteMaintenance)
        Me.Controls.Add(Me.lblAddMaintenance)
        Me.Controls.Add(Me.lblSaveMaintenance)
        Me.Controls.Add(Me.EquipmentMaintLabel)
        Me.Controls.Add(EquipmentIDLabel2)
        Me.Controls.Add(Me.MaintEquipmentIDTextBox)
        Me.Controls.Add(EquipmentIDLabel1)
        Me.Controls.Add(Me.MemberEquipmentIDTextBox)
        Me.Controls.Add(EquipmentIDLabel)
        Me.Controls.Add(Me.EquipmentIDTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equipment Maintenance"
        CType(Me.EquipmentInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEquipmentMaintLogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryMaintDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents EquipmentMaintLabel As Label
    Friend WithEvents EquipmentInventoryDataGridView As DataGridView
    Friend WithEvents PicAddMaintenance As PictureBox
    Friend WithEvents PicDeleteMaintenance As PictureBox
    Friend WithEvents PicSaveMaintenance As PictureBox
    Friend WithEvents lblDeleteMaintenance As Label
    Friend WithEvents lblAddMaintenance As Label
    Friend WithEvents lblSaveMaintenance As Label
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lblSelectInventoryItem As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TblEquipmentMaintLogDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentLocationDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InventoryItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InventoryNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EquipmentMaintTableAdapter As DataDemonDataSetTableAdapters.EquipmentMaintTableAdapter
    Friend WithEvents EquipmentMaintBindingSource As BindingSource
    Friend WithEvents EquipmentMaintIDTextBox As TextBox
    Friend WithEvents Inventory_EquipmentIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents EquipmentInventoryBindingSource As BindingSource
    Friend WithEvents EquipmentInventoryTableAdapter As DataDemonDataSetTableAdapters.EquipmentInventoryTableAdapter
    Friend WithEvents EquipmentIDTextBox As TextBox
    Friend WithEvents MemberInventoryCheckBox As CheckBox
    Friend WithEvents EquipmentInventoryCheckBox As CheckBox
    Friend WithEvents MemberInventoryBindingSource As BindingSource
    Friend WithEvents MemberInventoryTableAdapter As DataDemonDataSetTableAdapters.MemberInventoryTableAdapter
    Friend WithEvents MemberInventoryDataGridView As DataGridView
    Friend WithEvents MemberEquipmentIDTextBox As TextBox
    Friend WithEvents CompletedDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MaintItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WorkCompletedByDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InventoryMaintBindingSource As BindingSource
    Friend WithEvents InventoryMaintTableAdapter As DataDemonDataSetTableAdapters.InventoryMaintTableAdapter
    Friend WithEvents InventoryMaintDataGridView As DataGridView
    Friend WithEvents MaintEquipmentIDTextBox As TextBox
    Friend WithEvents EquipmentLocation As DataGridViewTextBoxColumn
    Friend WithEvents InventoryItem As DataGridViewTextBoxColumn
    Friend WithEvents InventoryNumber As DataGridViewTextBoxColumn
    Friend WithEvents Compartment As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentIDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents Manufacturer As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentIDDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
End Class
