<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuelLogs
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
        Dim Fuel_DateLabel As System.Windows.Forms.Label
        Dim VehicleLabel As System.Windows.Forms.Label
        Dim GallonsLabel As System.Windows.Forms.Label
        Dim Fuel_TypeLabel As System.Windows.Forms.Label
        Dim MemberLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Vehicle_OdometerLabel As System.Windows.Forms.Label
        Dim FuelUseageIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFuelLogs))
        Me.FuelDataGridView = New System.Windows.Forms.DataGridView()
        Me.FuelDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GallonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FuelTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OdometerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FuelUsageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.FuelDate = New System.Windows.Forms.DateTimePicker()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.txtVehicle = New System.Windows.Forms.ComboBox()
        Me.GallonsUsed = New System.Windows.Forms.NumericUpDown()
        Me.txtFuelType = New System.Windows.Forms.ComboBox()
        Me.Odometer = New System.Windows.Forms.NumericUpDown()
        Me.PicWater = New System.Windows.Forms.PictureBox()
        Me.PicFuel = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.txtMember = New System.Windows.Forms.ComboBox()
        Me.lblSelectRecord = New System.Windows.Forms.Label()
        Me.PicEditList = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FuelUseageLabel = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.FuelUsageTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FuelUsageTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.FuelUseageIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Fuel_DateLabel = New System.Windows.Forms.Label()
        VehicleLabel = New System.Windows.Forms.Label()
        GallonsLabel = New System.Windows.Forms.Label()
        Fuel_TypeLabel = New System.Windows.Forms.Label()
        MemberLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        Vehicle_OdometerLabel = New System.Windows.Forms.Label()
        FuelUseageIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        CType(Me.FuelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuelUsageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GallonsUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Odometer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Fuel_DateLabel
        '
        Fuel_DateLabel.AutoSize = True
        Fuel_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Fuel_DateLabel.Location = New System.Drawing.Point(24, 105)
        Fuel_DateLabel.Name = "Fuel_DateLabel"
        Fuel_DateLabel.Size = New System.Drawing.Size(39, 16)
        Fuel_DateLabel.TabIndex = 3
        Fuel_DateLabel.Text = "Date:"
        '
        'VehicleLabel
        '
        VehicleLabel.AutoSize = True
        VehicleLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VehicleLabel.Location = New System.Drawing.Point(235, 106)
        VehicleLabel.Name = "VehicleLabel"
        VehicleLabel.Size = New System.Drawing.Size(71, 16)
        VehicleLabel.TabIndex = 5
        VehicleLabel.Text = "Apparatus:"
        '
        'GallonsLabel
        '
        GallonsLabel.AutoSize = True
        GallonsLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GallonsLabel.Location = New System.Drawing.Point(551, 105)
        GallonsLabel.Name = "GallonsLabel"
        GallonsLabel.Size = New System.Drawing.Size(54, 16)
        GallonsLabel.TabIndex = 7
        GallonsLabel.Text = "Gallons:"
        '
        'Fuel_TypeLabel
        '
        Fuel_TypeLabel.AutoSize = True
        Fuel_TypeLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Fuel_TypeLabel.Location = New System.Drawing.Point(953, 101)
        Fuel_TypeLabel.Name = "Fuel_TypeLabel"
        Fuel_TypeLabel.Size = New System.Drawing.Size(69, 16)
        Fuel_TypeLabel.TabIndex = 9
        Fuel_TypeLabel.Text = "Fuel Type:"
        '
        'MemberLabel
        '
        MemberLabel.AutoSize = True
        MemberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MemberLabel.Location = New System.Drawing.Point(3, 143)
        MemberLabel.Name = "MemberLabel"
        MemberLabel.Size = New System.Drawing.Size(60, 16)
        MemberLabel.TabIndex = 11
        MemberLabel.Text = "Member:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.Location = New System.Drawing.Point(679, 143)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 13
        NotesLabel.Text = "Notes:"
        '
        'Vehicle_OdometerLabel
        '
        Vehicle_OdometerLabel.AutoSize = True
        Vehicle_OdometerLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vehicle_OdometerLabel.Location = New System.Drawing.Point(407, 144)
        Vehicle_OdometerLabel.Name = "Vehicle_OdometerLabel"
        Vehicle_OdometerLabel.Size = New System.Drawing.Size(70, 16)
        Vehicle_OdometerLabel.TabIndex = 15
        Vehicle_OdometerLabel.Text = "Odometer:"
        '
        'FuelUseageIDLabel
        '
        FuelUseageIDLabel.AutoSize = True
        FuelUseageIDLabel.Location = New System.Drawing.Point(243, 537)
        FuelUseageIDLabel.Name = "FuelUseageIDLabel"
        FuelUseageIDLabel.Size = New System.Drawing.Size(84, 13)
        FuelUseageIDLabel.TabIndex = 415
        FuelUseageIDLabel.Text = "Fuel Useage ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(207, 563)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 416
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CostLabel.Location = New System.Drawing.Point(759, 102)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(49, 16)
        CostLabel.TabIndex = 419
        CostLabel.Text = "Cost: $"
        '
        'FuelDataGridView
        '
        Me.FuelDataGridView.AllowUserToAddRows = False
        Me.FuelDataGridView.AllowUserToDeleteRows = False
        Me.FuelDataGridView.AllowUserToResizeColumns = False
        Me.FuelDataGridView.AllowUserToResizeRows = False
        Me.FuelDataGridView.AutoGenerateColumns = False
        Me.FuelDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FuelDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.FuelDataGridView.ColumnHeadersHeight = 25
        Me.FuelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.FuelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FuelDateDataGridViewTextBoxColumn, Me.VehicleDataGridViewTextBoxColumn, Me.GallonsDataGridViewTextBoxColumn, Me.FuelTypeDataGridViewTextBoxColumn, Me.Cost, Me.OdometerDataGridViewTextBoxColumn, Me.MemberDataGridViewTextBoxColumn, Me.Notes})
        Me.FuelDataGridView.DataSource = Me.FuelUsageBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FuelDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.FuelDataGridView.Location = New System.Drawing.Point(12, 223)
        Me.FuelDataGridView.MultiSelect = False
        Me.FuelDataGridView.Name = "FuelDataGridView"
        Me.FuelDataGridView.ReadOnly = True
        Me.FuelDataGridView.RowHeadersVisible = False
        Me.FuelDataGridView.RowHeadersWidth = 25
        Me.FuelDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.FuelDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FuelDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FuelDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FuelDataGridView.Size = New System.Drawing.Size(1137, 385)
        Me.FuelDataGridView.TabIndex = 0
        '
        'FuelDateDataGridViewTextBoxColumn
        '
        Me.FuelDateDataGridViewTextBoxColumn.DataPropertyName = "FuelDate"
        Me.FuelDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.FuelDateDataGridViewTextBoxColumn.Name = "FuelDateDataGridViewTextBoxColumn"
        Me.FuelDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VehicleDataGridViewTextBoxColumn
        '
        Me.VehicleDataGridViewTextBoxColumn.DataPropertyName = "Vehicle"
        Me.VehicleDataGridViewTextBoxColumn.HeaderText = "Apparatus"
        Me.VehicleDataGridViewTextBoxColumn.Name = "VehicleDataGridViewTextBoxColumn"
        Me.VehicleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GallonsDataGridViewTextBoxColumn
        '
        Me.GallonsDataGridViewTextBoxColumn.DataPropertyName = "Gallons"
        Me.GallonsDataGridViewTextBoxColumn.HeaderText = "Gallons"
        Me.GallonsDataGridViewTextBoxColumn.Name = "GallonsDataGridViewTextBoxColumn"
        Me.GallonsDataGridViewTextBoxColumn.ReadOnly = True
        Me.GallonsDataGridViewTextBoxColumn.Width = 75
        '
        'FuelTypeDataGridViewTextBoxColumn
        '
        Me.FuelTypeDataGridViewTextBoxColumn.DataPropertyName = "FuelType"
        Me.FuelTypeDataGridViewTextBoxColumn.HeaderText = "Fuel Type"
        Me.FuelTypeDataGridViewTextBoxColumn.Name = "FuelTypeDataGridViewTextBoxColumn"
        Me.FuelTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Cost
        '
        Me.Cost.DataPropertyName = "Cost"
        Me.Cost.HeaderText = "Cost"
        Me.Cost.Name = "Cost"
        Me.Cost.ReadOnly = True
        '
        'OdometerDataGridViewTextBoxColumn
        '
        Me.OdometerDataGridViewTextBoxColumn.DataPropertyName = "Odometer"
        Me.OdometerDataGridViewTextBoxColumn.HeaderText = "Odometer"
        Me.OdometerDataGridViewTextBoxColumn.Name = "OdometerDataGridViewTextBoxColumn"
        Me.OdometerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MemberDataGridViewTextBoxColumn
        '
        Me.MemberDataGridViewTextBoxColumn.DataPropertyName = "Member"
        Me.MemberDataGridViewTextBoxColumn.HeaderText = "Member"
        Me.MemberDataGridViewTextBoxColumn.Name = "MemberDataGridViewTextBoxColumn"
        Me.MemberDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemberDataGridViewTextBoxColumn.Width = 200
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        Me.Notes.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Notes.Width = 340
        '
        'FuelUsageBindingSource
        '
        Me.FuelUsageBindingSource.DataMember = "FuelUsage"
        Me.FuelUsageBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FuelDate
        '
        Me.FuelDate.DataBindings.Add("Value", Me.FuelUsageBindingSource, "FuelDate", True)
        Me.FuelDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FuelDate.Location = New System.Drawing.Point(69, 100)
        Me.FuelDate.Name = "FuelDate"
        Me.FuelDate.Size = New System.Drawing.Size(116, 23)
        Me.FuelDate.TabIndex = 1
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuelUsageBindingSource, "Notes", True))
        Me.txtNotes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(730, 143)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(419, 48)
        Me.txtNotes.TabIndex = 8
        '
        'txtVehicle
        '
        Me.txtVehicle.AllowDrop = True
        Me.txtVehicle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtVehicle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtVehicle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuelUsageBindingSource, "Vehicle", True))
        Me.txtVehicle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehicle.FormattingEnabled = True
        Me.txtVehicle.Location = New System.Drawing.Point(311, 102)
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.Size = New System.Drawing.Size(166, 24)
        Me.txtVehicle.TabIndex = 2
        '
        'GallonsUsed
        '
        Me.GallonsUsed.DataBindings.Add("Value", Me.FuelUsageBindingSource, "Gallons", True)
        Me.GallonsUsed.DecimalPlaces = 1
        Me.GallonsUsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GallonsUsed.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GallonsUsed.Location = New System.Drawing.Point(611, 101)
        Me.GallonsUsed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GallonsUsed.Name = "GallonsUsed"
        Me.GallonsUsed.Size = New System.Drawing.Size(81, 23)
        Me.GallonsUsed.TabIndex = 3
        '
        'txtFuelType
        '
        Me.txtFuelType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFuelType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtFuelType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuelUsageBindingSource, "FuelType", True))
        Me.txtFuelType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuelType.FormattingEnabled = True
        Me.txtFuelType.Items.AddRange(New Object() {"Gasoline", "Diesel", "Kerosene", "Fuel Oil", "Propane"})
        Me.txtFuelType.Location = New System.Drawing.Point(1028, 100)
        Me.txtFuelType.Name = "txtFuelType"
        Me.txtFuelType.Size = New System.Drawing.Size(121, 24)
        Me.txtFuelType.TabIndex = 5
        '
        'Odometer
        '
        Me.Odometer.DataBindings.Add("Value", Me.FuelUsageBindingSource, "Odometer", True)
        Me.Odometer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer.Location = New System.Drawing.Point(483, 144)
        Me.Odometer.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Odometer.Name = "Odometer"
        Me.Odometer.Size = New System.Drawing.Size(121, 23)
        Me.Odometer.TabIndex = 7
        '
        'PicWater
        '
        Me.PicWater.Image = My.Resources.Resources.PumpIcon
        Me.PicWater.Location = New System.Drawing.Point(1086, 24)
        Me.PicWater.Name = "PicWater"
        Me.PicWater.Size = New System.Drawing.Size(57, 46)
        Me.PicWater.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicWater.TabIndex = 74
        Me.PicWater.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicWater, "Open Water Logs")
        '
        'PicFuel
        '
        Me.PicFuel.Image = My.Resources.Resources.GasPump
        Me.PicFuel.Location = New System.Drawing.Point(970, -1)
        Me.PicFuel.Name = "PicFuel"
        Me.PicFuel.Size = New System.Drawing.Size(110, 99)
        Me.PicFuel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFuel.TabIndex = 73
        Me.PicFuel.TabStop = False
        '
        'PicAdd
        '
        Me.PicAdd.Image = My.Resources.Resources.clone
        Me.PicAdd.Location = New System.Drawing.Point(47, 2)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 70
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Record")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(92, 2)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 69
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Record")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(2, 2)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 68
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'txtMember
        '
        Me.txtMember.AllowDrop = True
        Me.txtMember.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMember.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtMember.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuelUsageBindingSource, "Member", True))
        Me.txtMember.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMember.FormattingEnabled = True
        Me.txtMember.Location = New System.Drawing.Point(69, 140)
        Me.txtMember.Name = "txtMember"
        Me.txtMember.Size = New System.Drawing.Size(267, 24)
        Me.txtMember.TabIndex = 6
        '
        'lblSelectRecord
        '
        Me.lblSelectRecord.AutoSize = True
        Me.lblSelectRecord.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectRecord.Location = New System.Drawing.Point(12, 204)
        Me.lblSelectRecord.Name = "lblSelectRecord"
        Me.lblSelectRecord.Size = New System.Drawing.Size(124, 16)
        Me.lblSelectRecord.TabIndex = 109
        Me.lblSelectRecord.Text = "Select record to edit"
        '
        'PicEditList
        '
        Me.PicEditList.Image = My.Resources.Resources.edit5
        Me.PicEditList.Location = New System.Drawing.Point(483, 101)
        Me.PicEditList.Name = "PicEditList"
        Me.PicEditList.Size = New System.Drawing.Size(27, 25)
        Me.PicEditList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditList.TabIndex = 110
        Me.PicEditList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditList, "Edit Apparatus List")
        '
        'FuelUseageLabel
        '
        Me.FuelUseageLabel.AutoSize = True
        Me.FuelUseageLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelUseageLabel.Location = New System.Drawing.Point(391, 8)
        Me.FuelUseageLabel.Name = "FuelUseageLabel"
        Me.FuelUseageLabel.Size = New System.Drawing.Size(190, 29)
        Me.FuelUseageLabel.TabIndex = 401
        Me.FuelUseageLabel.Text = "Fuel Useage Log"
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(93, 38)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 415
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(53, 38)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 414
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(6, 38)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 413
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FuelUsageTableAdapter
        '
        Me.FuelUsageTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FuelUsageTableAdapter = Me.FuelUsageTableAdapter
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
        'FuelUseageIDTextBox
        '
        Me.FuelUseageIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuelUsageBindingSource, "FuelUseageID", True))
        Me.FuelUseageIDTextBox.Location = New System.Drawing.Point(333, 534)
        Me.FuelUseageIDTextBox.Name = "FuelUseageIDTextBox"
        Me.FuelUseageIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FuelUseageIDTextBox.TabIndex = 416
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuelUsageBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(333, 560)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 417
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.FuelUsageBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostNumericUpDown.Location = New System.Drawing.Point(806, 100)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CostNumericUpDown.Size = New System.Drawing.Size(87, 23)
        Me.CostNumericUpDown.TabIndex = 4
        Me.CostNumericUpDown.ThousandsSeparator = True
        '
        'frmFuelLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1165, 628)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(Me.FuelDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(FuelUseageIDLabel)
        Me.Controls.Add(Me.FuelUseageIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.FuelUseageLabel)
        Me.Controls.Add(Me.PicEditList)
        Me.Controls.Add(Me.lblSelectRecord)
        Me.Controls.Add(Me.txtMember)
        Me.Controls.Add(Me.PicWater)
        Me.Controls.Add(Me.PicFuel)
        Me.Controls.Add(Me.Odometer)
        Me.Controls.Add(Me.txtFuelType)
        Me.Controls.Add(Me.GallonsUsed)
        Me.Controls.Add(Me.txtVehicle)
        Me.Controls.Add(Fuel_DateLabel)
        Me.Controls.Add(Me.FuelDate)
        Me.Controls.Add(VehicleLabel)
        Me.Controls.Add(GallonsLabel)
        Me.Controls.Add(Fuel_TypeLabel)
        Me.Controls.Add(MemberLabel)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Vehicle_OdometerLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFuelLogs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fuel Useage Log"
        Me.ToolTip1.SetToolTip(Me, "Edit Vehicle List")
        CType(Me.FuelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuelUsageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GallonsUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Odometer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FuelDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FuelDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtVehicle As System.Windows.Forms.ComboBox
    Friend WithEvents GallonsUsed As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFuelType As System.Windows.Forms.ComboBox
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents Odometer As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicFuel As System.Windows.Forms.PictureBox
    Friend WithEvents PicWater As System.Windows.Forms.PictureBox
    Friend WithEvents txtMember As System.Windows.Forms.ComboBox
    Friend WithEvents lblSelectRecord As System.Windows.Forms.Label
    Friend WithEvents PicEditList As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FuelUseageLabel As System.Windows.Forms.Label
    Friend WithEvents lblDelete As System.Windows.Forms.Label
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents FuelUsageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FuelUsageTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.FuelUsageTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FuelUseageIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FuelDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehicleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GallonsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuelTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OdometerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
