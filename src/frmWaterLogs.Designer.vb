<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaterLogs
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
        Dim MemberLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim WaterUsageIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWaterLogs))
        Me.PicEditList = New System.Windows.Forms.PictureBox()
        Me.lblSelectRecord = New System.Windows.Forms.Label()
        Me.txtMember = New System.Windows.Forms.ComboBox()
        Me.WaterUsageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.PicWater = New System.Windows.Forms.PictureBox()
        Me.PicFuel = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.GallonsUsed = New System.Windows.Forms.NumericUpDown()
        Me.txtVehicle = New System.Windows.Forms.ComboBox()
        Me.WaterDate = New System.Windows.Forms.DateTimePicker()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.WaterDataGridView = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WaterLogLabel = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.WaterUsageTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.WaterUsageTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.WaterUsageIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.DateUsedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GallonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Fuel_DateLabel = New System.Windows.Forms.Label()
        VehicleLabel = New System.Windows.Forms.Label()
        GallonsLabel = New System.Windows.Forms.Label()
        MemberLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        WaterUsageIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicEditList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaterUsageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GallonsUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Fuel_DateLabel
        '
        Fuel_DateLabel.AutoSize = True
        Fuel_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Fuel_DateLabel.Location = New System.Drawing.Point(24, 106)
        Fuel_DateLabel.Name = "Fuel_DateLabel"
        Fuel_DateLabel.Size = New System.Drawing.Size(39, 16)
        Fuel_DateLabel.TabIndex = 115
        Fuel_DateLabel.Text = "Date:"
        '
        'VehicleLabel
        '
        VehicleLabel.AutoSize = True
        VehicleLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VehicleLabel.Location = New System.Drawing.Point(331, 106)
        VehicleLabel.Name = "VehicleLabel"
        VehicleLabel.Size = New System.Drawing.Size(71, 16)
        VehicleLabel.TabIndex = 120
        VehicleLabel.Text = "Apparatus:"
        '
        'GallonsLabel
        '
        GallonsLabel.AutoSize = True
        GallonsLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GallonsLabel.Location = New System.Drawing.Point(696, 106)
        GallonsLabel.Name = "GallonsLabel"
        GallonsLabel.Size = New System.Drawing.Size(54, 16)
        GallonsLabel.TabIndex = 121
        GallonsLabel.Text = "Gallons:"
        '
        'MemberLabel
        '
        MemberLabel.AutoSize = True
        MemberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MemberLabel.Location = New System.Drawing.Point(3, 141)
        MemberLabel.Name = "MemberLabel"
        MemberLabel.Size = New System.Drawing.Size(60, 16)
        MemberLabel.TabIndex = 123
        MemberLabel.Text = "Member:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.Location = New System.Drawing.Point(357, 147)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 124
        NotesLabel.Text = "Notes:"
        '
        'WaterUsageIDLabel
        '
        WaterUsageIDLabel.AutoSize = True
        WaterUsageIDLabel.Location = New System.Drawing.Point(411, 528)
        WaterUsageIDLabel.Name = "WaterUsageIDLabel"
        WaterUsageIDLabel.Size = New System.Drawing.Size(87, 13)
        WaterUsageIDLabel.TabIndex = 416
        WaterUsageIDLabel.Text = "Water Usage ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(378, 554)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 417
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicEditList
        '
        Me.PicEditList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditList.Location = New System.Drawing.Point(590, 103)
        Me.PicEditList.Name = "PicEditList"
        Me.PicEditList.Size = New System.Drawing.Size(27, 25)
        Me.PicEditList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditList.TabIndex = 133
        Me.PicEditList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditList, "Edit Apparatus List")
        '
        'lblSelectRecord
        '
        Me.lblSelectRecord.AutoSize = True
        Me.lblSelectRecord.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectRecord.Location = New System.Drawing.Point(12, 190)
        Me.lblSelectRecord.Name = "lblSelectRecord"
        Me.lblSelectRecord.Size = New System.Drawing.Size(124, 16)
        Me.lblSelectRecord.TabIndex = 132
        Me.lblSelectRecord.Text = "Select record to edit"
        '
        'txtMember
        '
        Me.txtMember.AllowDrop = True
        Me.txtMember.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMember.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtMember.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WaterUsageBindingSource, "Member", True))
        Me.txtMember.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMember.FormattingEnabled = True
        Me.txtMember.Location = New System.Drawing.Point(69, 138)
        Me.txtMember.Name = "txtMember"
        Me.txtMember.Size = New System.Drawing.Size(242, 24)
        Me.txtMember.TabIndex = 4
        '
        'WaterUsageBindingSource
        '
        Me.WaterUsageBindingSource.DataMember = "WaterUsage"
        Me.WaterUsageBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicWater
        '
        Me.PicWater.Image = Global.Data_Demon.My.Resources.Resources.PumpIcon
        Me.PicWater.Location = New System.Drawing.Point(971, 12)
        Me.PicWater.Name = "PicWater"
        Me.PicWater.Size = New System.Drawing.Size(95, 97)
        Me.PicWater.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicWater.TabIndex = 131
        Me.PicWater.TabStop = False
        '
        'PicFuel
        '
        Me.PicFuel.Image = Global.Data_Demon.My.Resources.Resources.GasPump
        Me.PicFuel.Location = New System.Drawing.Point(1072, 31)
        Me.PicFuel.Name = "PicFuel"
        Me.PicFuel.Size = New System.Drawing.Size(67, 59)
        Me.PicFuel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFuel.TabIndex = 130
        Me.PicFuel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFuel, "Open Fuel Logs")
        '
        'PicAdd
        '
        Me.PicAdd.Image = Global.Data_Demon.My.Resources.Resources.clone
        Me.PicAdd.Location = New System.Drawing.Point(47, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 128
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Record")
        '
        'PicDelete
        '
        Me.PicDelete.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(92, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 127
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Record")
        '
        'PicSave
        '
        Me.PicSave.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(2, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 126
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'GallonsUsed
        '
        Me.GallonsUsed.DataBindings.Add("Value", Me.WaterUsageBindingSource, "Gallons", True)
        Me.GallonsUsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GallonsUsed.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.GallonsUsed.Location = New System.Drawing.Point(756, 104)
        Me.GallonsUsed.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.GallonsUsed.Name = "GallonsUsed"
        Me.GallonsUsed.Size = New System.Drawing.Size(103, 23)
        Me.GallonsUsed.TabIndex = 3
        '
        'txtVehicle
        '
        Me.txtVehicle.AllowDrop = True
        Me.txtVehicle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtVehicle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtVehicle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WaterUsageBindingSource, "Vehicle", True))
        Me.txtVehicle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehicle.FormattingEnabled = True
        Me.txtVehicle.Location = New System.Drawing.Point(408, 104)
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.Size = New System.Drawing.Size(176, 24)
        Me.txtVehicle.TabIndex = 2
        '
        'WaterDate
        '
        Me.WaterDate.DataBindings.Add("Value", Me.WaterUsageBindingSource, "DateUsed", True)
        Me.WaterDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaterDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.WaterDate.Location = New System.Drawing.Point(69, 100)
        Me.WaterDate.Name = "WaterDate"
        Me.WaterDate.Size = New System.Drawing.Size(107, 23)
        Me.WaterDate.TabIndex = 1
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WaterUsageBindingSource, "Notes", True))
        Me.txtNotes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(408, 144)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(731, 47)
        Me.txtNotes.TabIndex = 5
        '
        'WaterDataGridView
        '
        Me.WaterDataGridView.AllowUserToAddRows = False
        Me.WaterDataGridView.AllowUserToDeleteRows = False
        Me.WaterDataGridView.AllowUserToResizeColumns = False
        Me.WaterDataGridView.AllowUserToResizeRows = False
        Me.WaterDataGridView.AutoGenerateColumns = False
        Me.WaterDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WaterDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.WaterDataGridView.ColumnHeadersHeight = 25
        Me.WaterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.WaterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateUsedDataGridViewTextBoxColumn, Me.VehicleDataGridViewTextBoxColumn, Me.GallonsDataGridViewTextBoxColumn, Me.MemberDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn})
        Me.WaterDataGridView.DataSource = Me.WaterUsageBindingSource
        Me.WaterDataGridView.Location = New System.Drawing.Point(15, 209)
        Me.WaterDataGridView.Name = "WaterDataGridView"
        Me.WaterDataGridView.RowHeadersVisible = False
        Me.WaterDataGridView.RowHeadersWidth = 25
        Me.WaterDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.WaterDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WaterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WaterDataGridView.Size = New System.Drawing.Size(1134, 396)
        Me.WaterDataGridView.TabIndex = 0
        '
        'WaterLogLabel
        '
        Me.WaterLogLabel.AutoSize = True
        Me.WaterLogLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaterLogLabel.Location = New System.Drawing.Point(385, 9)
        Me.WaterLogLabel.Name = "WaterLogLabel"
        Me.WaterLogLabel.Size = New System.Drawing.Size(211, 29)
        Me.WaterLogLabel.TabIndex = 402
        Me.WaterLogLabel.Text = "Water Useage Log"
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(94, 39)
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
        Me.lblAdd.Location = New System.Drawing.Point(54, 39)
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
        Me.lblSave.Location = New System.Drawing.Point(7, 39)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 413
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WaterUsageTableAdapter
        '
        Me.WaterUsageTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.WaterUsageTableAdapter = Me.WaterUsageTableAdapter
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'WaterUsageIDTextBox
        '
        Me.WaterUsageIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WaterUsageBindingSource, "WaterUsageID", True))
        Me.WaterUsageIDTextBox.Location = New System.Drawing.Point(504, 525)
        Me.WaterUsageIDTextBox.Name = "WaterUsageIDTextBox"
        Me.WaterUsageIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WaterUsageIDTextBox.TabIndex = 417
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WaterUsageBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(504, 551)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 418
        '
        'DateUsedDataGridViewTextBoxColumn
        '
        Me.DateUsedDataGridViewTextBoxColumn.DataPropertyName = "DateUsed"
        Me.DateUsedDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateUsedDataGridViewTextBoxColumn.Name = "DateUsedDataGridViewTextBoxColumn"
        '
        'VehicleDataGridViewTextBoxColumn
        '
        Me.VehicleDataGridViewTextBoxColumn.DataPropertyName = "Vehicle"
        Me.VehicleDataGridViewTextBoxColumn.HeaderText = "Apparatus"
        Me.VehicleDataGridViewTextBoxColumn.Name = "VehicleDataGridViewTextBoxColumn"
        Me.VehicleDataGridViewTextBoxColumn.Width = 150
        '
        'GallonsDataGridViewTextBoxColumn
        '
        Me.GallonsDataGridViewTextBoxColumn.DataPropertyName = "Gallons"
        Me.GallonsDataGridViewTextBoxColumn.HeaderText = "Gallons"
        Me.GallonsDataGridViewTextBoxColumn.Name = "GallonsDataGridViewTextBoxColumn"
        '
        'MemberDataGridViewTextBoxColumn
        '
        Me.MemberDataGridViewTextBoxColumn.DataPropertyName = "Member"
        Me.MemberDataGridViewTextBoxColumn.HeaderText = "Member"
        Me.MemberDataGridViewTextBoxColumn.Name = "MemberDataGridViewTextBoxColumn"
        Me.MemberDataGridViewTextBoxColumn.Width = 250
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.Width = 500
        '
        'frmWaterLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1161, 617)
        Me.Controls.Add(Me.WaterDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(WaterUsageIDLabel)
        Me.Controls.Add(Me.WaterUsageIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.WaterLogLabel)
        Me.Controls.Add(Me.PicEditList)
        Me.Controls.Add(Me.lblSelectRecord)
        Me.Controls.Add(Me.txtMember)
        Me.Controls.Add(Me.PicWater)
        Me.Controls.Add(Me.PicFuel)
        Me.Controls.Add(Me.GallonsUsed)
        Me.Controls.Add(Me.txtVehicle)
        Me.Controls.Add(Fuel_DateLabel)
        Me.Controls.Add(Me.WaterDate)
        Me.Controls.Add(VehicleLabel)
        Me.Controls.Add(GallonsLabel)
        Me.Controls.Add(MemberLabel)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.txtNotes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterLogs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Water Useage Log"
        CType(Me.PicEditList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaterUsageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GallonsUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicEditList As PictureBox
    Friend WithEvents lblSelectRecord As Label
    Friend WithEvents txtMember As ComboBox
    Friend WithEvents PicWater As PictureBox
    Friend WithEvents PicFuel As PictureBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents GallonsUsed As NumericUpDown
    Friend WithEvents txtVehicle As ComboBox
    Friend WithEvents WaterDate As DateTimePicker
    Friend WithEvents txtNotes As TextBox
    Friend WithEvents WaterDataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents WaterLogLabel As Label
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents WaterUsageBindingSource As BindingSource
    Friend WithEvents WaterUsageTableAdapter As DataDemonDataSetTableAdapters.WaterUsageTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents WaterUsageIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents DateUsedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VehicleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GallonsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MemberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
