<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApparatus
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
        Dim ApparatusIDLabel As System.Windows.Forms.Label
        Dim ManYearLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim ChassisMakeLabel As System.Windows.Forms.Label
        Dim ChassisModelLabel As System.Windows.Forms.Label
        Dim VinNumberLabel As System.Windows.Forms.Label
        Dim BodyManufacturerLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim PumpLabel As System.Windows.Forms.Label
        Dim TankLabel As System.Windows.Forms.Label
        Dim FoamLabel As System.Windows.Forms.Label
        Dim LadderLabel As System.Windows.Forms.Label
        Dim EngineLabel As System.Windows.Forms.Label
        Dim TransmissionLabel As System.Windows.Forms.Label
        Dim HeightLabel As System.Windows.Forms.Label
        Dim LengthLabel As System.Windows.Forms.Label
        Dim WeightLabel As System.Windows.Forms.Label
        Dim AxlesLabel As System.Windows.Forms.Label
        Dim LightTowerLabel As System.Windows.Forms.Label
        Dim GeneratorLabel As System.Windows.Forms.Label
        Dim HydraulicPumpLabel As System.Windows.Forms.Label
        Dim StationLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim ApparatusMaintIDLabel As System.Windows.Forms.Label
        Dim Apparatus_ApparatusIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel1 As System.Windows.Forms.Label
        Dim SeatsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApparatus))
        Me.TblApparatusDataGridView = New System.Windows.Forms.DataGridView()
        Me.ApparatusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApparatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.ApparatusNameTextBox = New System.Windows.Forms.TextBox()
        Me.ManYearTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.ChassisMakeTextBox = New System.Windows.Forms.TextBox()
        Me.ChassisModelTextBox = New System.Windows.Forms.TextBox()
        Me.VinNumberTextBox = New System.Windows.Forms.TextBox()
        Me.BodyManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.Inservice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PumpTextBox = New System.Windows.Forms.TextBox()
        Me.TankTextBox = New System.Windows.Forms.TextBox()
        Me.FoamTextBox = New System.Windows.Forms.TextBox()
        Me.LadderTextBox = New System.Windows.Forms.TextBox()
        Me.EngineTextBox = New System.Windows.Forms.TextBox()
        Me.TransmissionTextBox = New System.Windows.Forms.TextBox()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.LengthTextBox = New System.Windows.Forms.TextBox()
        Me.WeightTextBox = New System.Windows.Forms.TextBox()
        Me.AxlesTextBox = New System.Windows.Forms.TextBox()
        Me.LightTowerTextBox = New System.Windows.Forms.TextBox()
        Me.GeneratorTextBox = New System.Windows.Forms.TextBox()
        Me.HydraulicPumpTextBox = New System.Windows.Forms.TextBox()
        Me.PicApparatus = New System.Windows.Forms.PictureBox()
        Me.TblApparatusMaintDataGridView = New System.Windows.Forms.DataGridView()
        Me.ScheduledDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaintItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompletedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkCompletedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Odometer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApparatusMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAddMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicPrintMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.ApparatusLabel = New System.Windows.Forms.Label()
        Me.lblDeleteMaintenance = New System.Windows.Forms.Label()
        Me.lblAddMaintenance = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.ApparatusTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Customers_CustomerIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.ApparatusIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.ApparatusMaintIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblDeleteAttachment = New System.Windows.Forms.Label()
        Me.lblAddAttachment = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ApparatusTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ApparatusTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ApparatusMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ApparatusMaintTableAdapter()
        Me.DeletedRecordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeletedRecordsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.DeletedRecordsTableAdapter()
        Me.SeatsTextBox = New System.Windows.Forms.TextBox()
        ApparatusIDLabel = New System.Windows.Forms.Label()
        ManYearLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        ChassisMakeLabel = New System.Windows.Forms.Label()
        ChassisModelLabel = New System.Windows.Forms.Label()
        VinNumberLabel = New System.Windows.Forms.Label()
        BodyManufacturerLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        PumpLabel = New System.Windows.Forms.Label()
        TankLabel = New System.Windows.Forms.Label()
        FoamLabel = New System.Windows.Forms.Label()
        LadderLabel = New System.Windows.Forms.Label()
        EngineLabel = New System.Windows.Forms.Label()
        TransmissionLabel = New System.Windows.Forms.Label()
        HeightLabel = New System.Windows.Forms.Label()
        LengthLabel = New System.Windows.Forms.Label()
        WeightLabel = New System.Windows.Forms.Label()
        AxlesLabel = New System.Windows.Forms.Label()
        LightTowerLabel = New System.Windows.Forms.Label()
        GeneratorLabel = New System.Windows.Forms.Label()
        HydraulicPumpLabel = New System.Windows.Forms.Label()
        StationLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        ApparatusMaintIDLabel = New System.Windows.Forms.Label()
        Apparatus_ApparatusIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel1 = New System.Windows.Forms.Label()
        SeatsLabel = New System.Windows.Forms.Label()
        CType(Me.TblApparatusDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApparatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicApparatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblApparatusMaintDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApparatusMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ApparatusTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        CType(Me.DeletedRecordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApparatusIDLabel
        '
        ApparatusIDLabel.AutoSize = True
        ApparatusIDLabel.Location = New System.Drawing.Point(490, 71)
        ApparatusIDLabel.Name = "ApparatusIDLabel"
        ApparatusIDLabel.Size = New System.Drawing.Size(87, 16)
        ApparatusIDLabel.TabIndex = 120
        ApparatusIDLabel.Text = "Apparatus ID:"
        '
        'ManYearLabel
        '
        ManYearLabel.AutoSize = True
        ManYearLabel.Location = New System.Drawing.Point(683, 71)
        ManYearLabel.Name = "ManYearLabel"
        ManYearLabel.Size = New System.Drawing.Size(39, 16)
        ManYearLabel.TabIndex = 121
        ManYearLabel.Text = "Year:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(501, 100)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(76, 16)
        DescriptionLabel.TabIndex = 122
        DescriptionLabel.Text = "Description:"
        '
        'ChassisMakeLabel
        '
        ChassisMakeLabel.AutoSize = True
        ChassisMakeLabel.Location = New System.Drawing.Point(1158, 188)
        ChassisMakeLabel.Name = "ChassisMakeLabel"
        ChassisMakeLabel.Size = New System.Drawing.Size(90, 16)
        ChassisMakeLabel.TabIndex = 123
        ChassisMakeLabel.Text = "Chassis Make:"
        '
        'ChassisModelLabel
        '
        ChassisModelLabel.AutoSize = True
        ChassisModelLabel.Location = New System.Drawing.Point(1154, 219)
        ChassisModelLabel.Name = "ChassisModelLabel"
        ChassisModelLabel.Size = New System.Drawing.Size(94, 16)
        ChassisModelLabel.TabIndex = 124
        ChassisModelLabel.Text = "Chassis Model:"
        '
        'VinNumberLabel
        '
        VinNumberLabel.AutoSize = True
        VinNumberLabel.Location = New System.Drawing.Point(817, 71)
        VinNumberLabel.Name = "VinNumberLabel"
        VinNumberLabel.Size = New System.Drawing.Size(82, 16)
        VinNumberLabel.TabIndex = 125
        VinNumberLabel.Text = "VIN Number:"
        '
        'BodyManufacturerLabel
        '
        BodyManufacturerLabel.AutoSize = True
        BodyManufacturerLabel.Location = New System.Drawing.Point(1128, 159)
        BodyManufacturerLabel.Name = "BodyManufacturerLabel"
        BodyManufacturerLabel.Size = New System.Drawing.Size(120, 16)
        BodyManufacturerLabel.TabIndex = 126
        BodyManufacturerLabel.Text = "Body Manufacturer:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Location = New System.Drawing.Point(1202, 100)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 127
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'PumpLabel
        '
        PumpLabel.AutoSize = True
        PumpLabel.Location = New System.Drawing.Point(532, 188)
        PumpLabel.Name = "PumpLabel"
        PumpLabel.Size = New System.Drawing.Size(45, 16)
        PumpLabel.TabIndex = 129
        PumpLabel.Text = "Pump:"
        '
        'TankLabel
        '
        TankLabel.AutoSize = True
        TankLabel.Location = New System.Drawing.Point(858, 100)
        TankLabel.Name = "TankLabel"
        TankLabel.Size = New System.Drawing.Size(41, 16)
        TankLabel.TabIndex = 130
        TankLabel.Text = "Tank:"
        '
        'FoamLabel
        '
        FoamLabel.AutoSize = True
        FoamLabel.Location = New System.Drawing.Point(854, 129)
        FoamLabel.Name = "FoamLabel"
        FoamLabel.Size = New System.Drawing.Size(45, 16)
        FoamLabel.TabIndex = 131
        FoamLabel.Text = "Foam:"
        '
        'LadderLabel
        '
        LadderLabel.AutoSize = True
        LadderLabel.Location = New System.Drawing.Point(847, 159)
        LadderLabel.Name = "LadderLabel"
        LadderLabel.Size = New System.Drawing.Size(52, 16)
        LadderLabel.TabIndex = 132
        LadderLabel.Text = "Ladder:"
        '
        'EngineLabel
        '
        EngineLabel.AutoSize = True
        EngineLabel.Location = New System.Drawing.Point(526, 129)
        EngineLabel.Name = "EngineLabel"
        EngineLabel.Size = New System.Drawing.Size(51, 16)
        EngineLabel.TabIndex = 133
        EngineLabel.Text = "Engine:"
        '
        'TransmissionLabel
        '
        TransmissionLabel.AutoSize = True
        TransmissionLabel.Location = New System.Drawing.Point(488, 159)
        TransmissionLabel.Name = "TransmissionLabel"
        TransmissionLabel.Size = New System.Drawing.Size(89, 16)
        TransmissionLabel.TabIndex = 134
        TransmissionLabel.Text = "Transmission:"
        '
        'HeightLabel
        '
        HeightLabel.AutoSize = True
        HeightLabel.Location = New System.Drawing.Point(528, 219)
        HeightLabel.Name = "HeightLabel"
        HeightLabel.Size = New System.Drawing.Size(49, 16)
        HeightLabel.TabIndex = 135
        HeightLabel.Text = "Height:"
        '
        'LengthLabel
        '
        LengthLabel.AutoSize = True
        LengthLabel.Location = New System.Drawing.Point(662, 219)
        LengthLabel.Name = "LengthLabel"
        LengthLabel.Size = New System.Drawing.Size(51, 16)
        LengthLabel.TabIndex = 136
        LengthLabel.Text = "Length:"
        '
        'WeightLabel
        '
        WeightLabel.AutoSize = True
        WeightLabel.Location = New System.Drawing.Point(524, 249)
        WeightLabel.Name = "WeightLabel"
        WeightLabel.Size = New System.Drawing.Size(53, 16)
        WeightLabel.TabIndex = 137
        WeightLabel.Text = "Weight:"
        '
        'AxlesLabel
        '
        AxlesLabel.AutoSize = True
        AxlesLabel.Location = New System.Drawing.Point(670, 249)
        AxlesLabel.Name = "AxlesLabel"
        AxlesLabel.Size = New System.Drawing.Size(43, 16)
        AxlesLabel.TabIndex = 138
        AxlesLabel.Text = "Axles:"
        '
        'LightTowerLabel
        '
        LightTowerLabel.AutoSize = True
        LightTowerLabel.Location = New System.Drawing.Point(818, 188)
        LightTowerLabel.Name = "LightTowerLabel"
        LightTowerLabel.Size = New System.Drawing.Size(81, 16)
        LightTowerLabel.TabIndex = 139
        LightTowerLabel.Text = "Light Tower:"
        '
        'GeneratorLabel
        '
        GeneratorLabel.AutoSize = True
        GeneratorLabel.Location = New System.Drawing.Point(829, 217)
        GeneratorLabel.Name = "GeneratorLabel"
        GeneratorLabel.Size = New System.Drawing.Size(70, 16)
        GeneratorLabel.TabIndex = 140
        GeneratorLabel.Text = "Generator:"
        '
        'HydraulicPumpLabel
        '
        HydraulicPumpLabel.AutoSize = True
        HydraulicPumpLabel.Location = New System.Drawing.Point(798, 246)
        HydraulicPumpLabel.Name = "HydraulicPumpLabel"
        HydraulicPumpLabel.Size = New System.Drawing.Size(101, 16)
        HydraulicPumpLabel.TabIndex = 141
        HydraulicPumpLabel.Text = "Hydraulic Pump:"
        '
        'StationLabel
        '
        StationLabel.AutoSize = True
        StationLabel.Location = New System.Drawing.Point(1195, 129)
        StationLabel.Name = "StationLabel"
        StationLabel.Size = New System.Drawing.Size(53, 16)
        StationLabel.TabIndex = 143
        StationLabel.Text = "Station:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(561, 378)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 426
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'ApparatusMaintIDLabel
        '
        ApparatusMaintIDLabel.AutoSize = True
        ApparatusMaintIDLabel.Location = New System.Drawing.Point(224, 407)
        ApparatusMaintIDLabel.Name = "ApparatusMaintIDLabel"
        ApparatusMaintIDLabel.Size = New System.Drawing.Size(122, 16)
        ApparatusMaintIDLabel.TabIndex = 419
        ApparatusMaintIDLabel.Text = "Apparatus Maint ID:"
        '
        'Apparatus_ApparatusIDLabel
        '
        Apparatus_ApparatusIDLabel.AutoSize = True
        Apparatus_ApparatusIDLabel.Location = New System.Drawing.Point(197, 378)
        Apparatus_ApparatusIDLabel.Name = "Apparatus_ApparatusIDLabel"
        Apparatus_ApparatusIDLabel.Size = New System.Drawing.Size(149, 16)
        Apparatus_ApparatusIDLabel.TabIndex = 420
        Apparatus_ApparatusIDLabel.Text = "Apparatus Apparatus ID:"
        '
        'Customers_CustomerIDLabel1
        '
        Customers_CustomerIDLabel1.AutoSize = True
        Customers_CustomerIDLabel1.Location = New System.Drawing.Point(526, 404)
        Customers_CustomerIDLabel1.Name = "Customers_CustomerIDLabel1"
        Customers_CustomerIDLabel1.Size = New System.Drawing.Size(184, 16)
        Customers_CustomerIDLabel1.TabIndex = 421
        Customers_CustomerIDLabel1.Text = "Maint Customers Customer ID:"
        '
        'SeatsLabel
        '
        SeatsLabel.AutoSize = True
        SeatsLabel.Location = New System.Drawing.Point(1335, 69)
        SeatsLabel.Name = "SeatsLabel"
        SeatsLabel.Size = New System.Drawing.Size(45, 16)
        SeatsLabel.TabIndex = 142
        SeatsLabel.Text = "Seats:"
        '
        'TblApparatusDataGridView
        '
        Me.TblApparatusDataGridView.AllowUserToAddRows = False
        Me.TblApparatusDataGridView.AllowUserToDeleteRows = False
        Me.TblApparatusDataGridView.AllowUserToResizeColumns = False
        Me.TblApparatusDataGridView.AllowUserToResizeRows = False
        Me.TblApparatusDataGridView.AutoGenerateColumns = False
        Me.TblApparatusDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblApparatusDataGridView.ColumnHeadersHeight = 25
        Me.TblApparatusDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblApparatusDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ApparatusNameDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
        Me.TblApparatusDataGridView.DataSource = Me.ApparatusBindingSource
        Me.TblApparatusDataGridView.Location = New System.Drawing.Point(12, 68)
        Me.TblApparatusDataGridView.MultiSelect = False
        Me.TblApparatusDataGridView.Name = "TblApparatusDataGridView"
        Me.TblApparatusDataGridView.ReadOnly = True
        Me.TblApparatusDataGridView.RowHeadersVisible = False
        Me.TblApparatusDataGridView.RowHeadersWidth = 25
        Me.TblApparatusDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblApparatusDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblApparatusDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblApparatusDataGridView.Size = New System.Drawing.Size(433, 201)
        Me.TblApparatusDataGridView.TabIndex = 0
        '
        'ApparatusNameDataGridViewTextBoxColumn
        '
        Me.ApparatusNameDataGridViewTextBoxColumn.DataPropertyName = "ApparatusName"
        Me.ApparatusNameDataGridViewTextBoxColumn.HeaderText = "Apparatus"
        Me.ApparatusNameDataGridViewTextBoxColumn.Name = "ApparatusNameDataGridViewTextBoxColumn"
        Me.ApparatusNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ApparatusNameDataGridViewTextBoxColumn.Width = 125
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 280
        '
        'ApparatusBindingSource
        '
        Me.ApparatusBindingSource.DataMember = "Apparatus"
        Me.ApparatusBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(60, 4)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 120
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Apparatus")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(105, 4)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 119
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Apparatus")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(15, 4)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 118
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'ApparatusNameTextBox
        '
        Me.ApparatusNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "ApparatusName", True))
        Me.ApparatusNameTextBox.Location = New System.Drawing.Point(583, 68)
        Me.ApparatusNameTextBox.Name = "ApparatusNameTextBox"
        Me.ApparatusNameTextBox.Size = New System.Drawing.Size(83, 23)
        Me.ApparatusNameTextBox.TabIndex = 1
        '
        'ManYearTextBox
        '
        Me.ManYearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "ManYear", True))
        Me.ManYearTextBox.Location = New System.Drawing.Point(728, 68)
        Me.ManYearTextBox.Name = "ManYearTextBox"
        Me.ManYearTextBox.Size = New System.Drawing.Size(52, 23)
        Me.ManYearTextBox.TabIndex = 2
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(583, 97)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(197, 23)
        Me.DescriptionTextBox.TabIndex = 3
        '
        'ChassisMakeTextBox
        '
        Me.ChassisMakeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "ChassisMake", True))
        Me.ChassisMakeTextBox.Location = New System.Drawing.Point(1254, 185)
        Me.ChassisMakeTextBox.Name = "ChassisMakeTextBox"
        Me.ChassisMakeTextBox.Size = New System.Drawing.Size(174, 23)
        Me.ChassisMakeTextBox.TabIndex = 22
        '
        'ChassisModelTextBox
        '
        Me.ChassisModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "ChassisModel", True))
        Me.ChassisModelTextBox.Location = New System.Drawing.Point(1254, 216)
        Me.ChassisModelTextBox.Name = "ChassisModelTextBox"
        Me.ChassisModelTextBox.Size = New System.Drawing.Size(174, 23)
        Me.ChassisModelTextBox.TabIndex = 23
        '
        'VinNumberTextBox
        '
        Me.VinNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "VinNumber", True))
        Me.VinNumberTextBox.Location = New System.Drawing.Point(905, 68)
        Me.VinNumberTextBox.Name = "VinNumberTextBox"
        Me.VinNumberTextBox.Size = New System.Drawing.Size(197, 23)
        Me.VinNumberTextBox.TabIndex = 11
        '
        'BodyManufacturerTextBox
        '
        Me.BodyManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "BodyManufacturer", True))
        Me.BodyManufacturerTextBox.Location = New System.Drawing.Point(1254, 156)
        Me.BodyManufacturerTextBox.Name = "BodyManufacturerTextBox"
        Me.BodyManufacturerTextBox.Size = New System.Drawing.Size(174, 23)
        Me.BodyManufacturerTextBox.TabIndex = 21
        '
        'Inservice_DateDateTimePicker
        '
        Me.Inservice_DateDateTimePicker.DataBindings.Add("Value", Me.ApparatusBindingSource, "InserviceDate", True)
        Me.Inservice_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Inservice_DateDateTimePicker.Location = New System.Drawing.Point(1302, 95)
        Me.Inservice_DateDateTimePicker.Name = "Inservice_DateDateTimePicker"
        Me.Inservice_DateDateTimePicker.Size = New System.Drawing.Size(126, 23)
        Me.Inservice_DateDateTimePicker.TabIndex = 19
        '
        'PumpTextBox
        '
        Me.PumpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Pump", True))
        Me.PumpTextBox.Location = New System.Drawing.Point(583, 185)
        Me.PumpTextBox.Name = "PumpTextBox"
        Me.PumpTextBox.Size = New System.Drawing.Size(197, 23)
        Me.PumpTextBox.TabIndex = 6
        '
        'TankTextBox
        '
        Me.TankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Tank", True))
        Me.TankTextBox.Location = New System.Drawing.Point(905, 97)
        Me.TankTextBox.Name = "TankTextBox"
        Me.TankTextBox.Size = New System.Drawing.Size(197, 23)
        Me.TankTextBox.TabIndex = 12
        '
        'FoamTextBox
        '
        Me.FoamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Foam", True))
        Me.FoamTextBox.Location = New System.Drawing.Point(905, 126)
        Me.FoamTextBox.Name = "FoamTextBox"
        Me.FoamTextBox.Size = New System.Drawing.Size(197, 23)
        Me.FoamTextBox.TabIndex = 13
        '
        'LadderTextBox
        '
        Me.LadderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Ladder", True))
        Me.LadderTextBox.Location = New System.Drawing.Point(905, 156)
        Me.LadderTextBox.Name = "LadderTextBox"
        Me.LadderTextBox.Size = New System.Drawing.Size(197, 23)
        Me.LadderTextBox.TabIndex = 14
        '
        'EngineTextBox
        '
        Me.EngineTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Engine", True))
        Me.EngineTextBox.Location = New System.Drawing.Point(583, 126)
        Me.EngineTextBox.Name = "EngineTextBox"
        Me.EngineTextBox.Size = New System.Drawing.Size(197, 23)
        Me.EngineTextBox.TabIndex = 4
        '
        'TransmissionTextBox
        '
        Me.TransmissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Transmission", True))
        Me.TransmissionTextBox.Location = New System.Drawing.Point(583, 156)
        Me.TransmissionTextBox.Name = "TransmissionTextBox"
        Me.TransmissionTextBox.Size = New System.Drawing.Size(197, 23)
        Me.TransmissionTextBox.TabIndex = 5
        '
        'HeightTextBox
        '
        Me.HeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Height", True))
        Me.HeightTextBox.Location = New System.Drawing.Point(583, 216)
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(61, 23)
        Me.HeightTextBox.TabIndex = 7
        '
        'LengthTextBox
        '
        Me.LengthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Length", True))
        Me.LengthTextBox.Location = New System.Drawing.Point(719, 216)
        Me.LengthTextBox.Name = "LengthTextBox"
        Me.LengthTextBox.Size = New System.Drawing.Size(61, 23)
        Me.LengthTextBox.TabIndex = 8
        '
        'WeightTextBox
        '
        Me.WeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Weight", True))
        Me.WeightTextBox.Location = New System.Drawing.Point(583, 246)
        Me.WeightTextBox.Name = "WeightTextBox"
        Me.WeightTextBox.Size = New System.Drawing.Size(61, 23)
        Me.WeightTextBox.TabIndex = 9
        '
        'AxlesTextBox
        '
        Me.AxlesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Axles", True))
        Me.AxlesTextBox.Location = New System.Drawing.Point(719, 246)
        Me.AxlesTextBox.Name = "AxlesTextBox"
        Me.AxlesTextBox.Size = New System.Drawing.Size(61, 23)
        Me.AxlesTextBox.TabIndex = 10
        '
        'LightTowerTextBox
        '
        Me.LightTowerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "LightTower", True))
        Me.LightTowerTextBox.Location = New System.Drawing.Point(905, 185)
        Me.LightTowerTextBox.Name = "LightTowerTextBox"
        Me.LightTowerTextBox.Size = New System.Drawing.Size(197, 23)
        Me.LightTowerTextBox.TabIndex = 15
        '
        'GeneratorTextBox
        '
        Me.GeneratorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Generator", True))
        Me.GeneratorTextBox.Location = New System.Drawing.Point(905, 214)
        Me.GeneratorTextBox.Name = "GeneratorTextBox"
        Me.GeneratorTextBox.Size = New System.Drawing.Size(197, 23)
        Me.GeneratorTextBox.TabIndex = 16
        '
        'HydraulicPumpTextBox
        '
        Me.HydraulicPumpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "HydraulicPump", True))
        Me.HydraulicPumpTextBox.Location = New System.Drawing.Point(905, 243)
        Me.HydraulicPumpTextBox.Name = "HydraulicPumpTextBox"
        Me.HydraulicPumpTextBox.Size = New System.Drawing.Size(197, 23)
        Me.HydraulicPumpTextBox.TabIndex = 17
        '
        'PicApparatus
        '
        Me.PicApparatus.Image = My.Resources.Resources.firetruck
        Me.PicApparatus.Location = New System.Drawing.Point(1333, 7)
        Me.PicApparatus.Name = "PicApparatus"
        Me.PicApparatus.Size = New System.Drawing.Size(109, 55)
        Me.PicApparatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicApparatus.TabIndex = 145
        Me.PicApparatus.TabStop = False
        '
        'TblApparatusMaintDataGridView
        '
        Me.TblApparatusMaintDataGridView.AllowUserToAddRows = False
        Me.TblApparatusMaintDataGridView.AllowUserToDeleteRows = False
        Me.TblApparatusMaintDataGridView.AllowUserToResizeColumns = False
        Me.TblApparatusMaintDataGridView.AllowUserToResizeRows = False
        Me.TblApparatusMaintDataGridView.AutoGenerateColumns = False
        Me.TblApparatusMaintDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblApparatusMaintDataGridView.ColumnHeadersHeight = 25
        Me.TblApparatusMaintDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblApparatusMaintDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ScheduledDateDataGridViewTextBoxColumn, Me.MaintItemDataGridViewTextBoxColumn, Me.CompletedDateDataGridViewTextBoxColumn, Me.WorkCompletedByDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn, Me.Odometer, Me.CommentsDataGridViewTextBoxColumn})
        Me.TblApparatusMaintDataGridView.DataSource = Me.ApparatusMaintBindingSource
        Me.TblApparatusMaintDataGridView.Location = New System.Drawing.Point(10, 63)
        Me.TblApparatusMaintDataGridView.MultiSelect = False
        Me.TblApparatusMaintDataGridView.Name = "TblApparatusMaintDataGridView"
        Me.TblApparatusMaintDataGridView.ReadOnly = True
        Me.TblApparatusMaintDataGridView.RowHeadersVisible = False
        Me.TblApparatusMaintDataGridView.RowHeadersWidth = 25
        Me.TblApparatusMaintDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblApparatusMaintDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblApparatusMaintDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblApparatusMaintDataGridView.Size = New System.Drawing.Size(1432, 383)
        Me.TblApparatusMaintDataGridView.TabIndex = 145
        Me.TblApparatusMaintDataGridView.TabStop = False
        '
        'ScheduledDateDataGridViewTextBoxColumn
        '
        Me.ScheduledDateDataGridViewTextBoxColumn.DataPropertyName = "ScheduledDate"
        Me.ScheduledDateDataGridViewTextBoxColumn.HeaderText = "Scheduled Date"
        Me.ScheduledDateDataGridViewTextBoxColumn.Name = "ScheduledDateDataGridViewTextBoxColumn"
        Me.ScheduledDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.ScheduledDateDataGridViewTextBoxColumn.Width = 130
        '
        'MaintItemDataGridViewTextBoxColumn
        '
        Me.MaintItemDataGridViewTextBoxColumn.DataPropertyName = "MaintItem"
        Me.MaintItemDataGridViewTextBoxColumn.HeaderText = "Maintenance Item"
        Me.MaintItemDataGridViewTextBoxColumn.Name = "MaintItemDataGridViewTextBoxColumn"
        Me.MaintItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaintItemDataGridViewTextBoxColumn.Width = 400
        '
        'CompletedDateDataGridViewTextBoxColumn
        '
        Me.CompletedDateDataGridViewTextBoxColumn.DataPropertyName = "CompletedDate"
        Me.CompletedDateDataGridViewTextBoxColumn.HeaderText = "Completed Date"
        Me.CompletedDateDataGridViewTextBoxColumn.Name = "CompletedDateDataGridViewTextBoxColumn"
        Me.CompletedDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompletedDateDataGridViewTextBoxColumn.Width = 125
        '
        'WorkCompletedByDataGridViewTextBoxColumn
        '
        Me.WorkCompletedByDataGridViewTextBoxColumn.DataPropertyName = "WorkCompletedBy"
        Me.WorkCompletedByDataGridViewTextBoxColumn.HeaderText = "Work Completed By"
        Me.WorkCompletedByDataGridViewTextBoxColumn.Name = "WorkCompletedByDataGridViewTextBoxColumn"
        Me.WorkCompletedByDataGridViewTextBoxColumn.ReadOnly = True
        Me.WorkCompletedByDataGridViewTextBoxColumn.Width = 150
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.ReadOnly = True
        Me.CostDataGridViewTextBoxColumn.Width = 75
        '
        'Odometer
        '
        Me.Odometer.DataPropertyName = "Odometer"
        Me.Odometer.HeaderText = "Odometer"
        Me.Odometer.Name = "Odometer"
        Me.Odometer.ReadOnly = True
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn.Width = 445
        '
        'ApparatusMaintBindingSource
        '
        Me.ApparatusMaintBindingSource.DataMember = "ApparatusMaint"
        Me.ApparatusMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'PicAddMaintenance
        '
        Me.PicAddMaintenance.Image = CType(resources.GetObject("PicAddMaintenance.Image"), System.Drawing.Image)
        Me.PicAddMaintenance.Location = New System.Drawing.Point(6, 6)
        Me.PicAddMaintenance.Name = "PicAddMaintenance"
        Me.PicAddMaintenance.Size = New System.Drawing.Size(28, 26)
        Me.PicAddMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddMaintenance.TabIndex = 307
        Me.PicAddMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddMaintenance, "Add New Maintenance Item")
        '
        'PicDeleteMaintenance
        '
        Me.PicDeleteMaintenance.Image = My.Resources.Resources.delete
        Me.PicDeleteMaintenance.Location = New System.Drawing.Point(40, 6)
        Me.PicDeleteMaintenance.Name = "PicDeleteMaintenance"
        Me.PicDeleteMaintenance.Size = New System.Drawing.Size(24, 26)
        Me.PicDeleteMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteMaintenance.TabIndex = 305
        Me.PicDeleteMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteMaintenance, "Delete Selected Maintenance Item")
        '
        'PicPrintMaintenance
        '
        Me.PicPrintMaintenance.Image = CType(resources.GetObject("PicPrintMaintenance.Image"), System.Drawing.Image)
        Me.PicPrintMaintenance.Location = New System.Drawing.Point(70, 6)
        Me.PicPrintMaintenance.Name = "PicPrintMaintenance"
        Me.PicPrintMaintenance.Size = New System.Drawing.Size(32, 26)
        Me.PicPrintMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintMaintenance.TabIndex = 415
        Me.PicPrintMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrintMaintenance, "Print Maintenance")
        Me.PicPrintMaintenance.Visible = False
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(1434, 125)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 422
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Station List")
        '
        'PicAddAttachment
        '
        Me.PicAddAttachment.Image = CType(resources.GetObject("PicAddAttachment.Image"), System.Drawing.Image)
        Me.PicAddAttachment.Location = New System.Drawing.Point(10, 6)
        Me.PicAddAttachment.Name = "PicAddAttachment"
        Me.PicAddAttachment.Size = New System.Drawing.Size(28, 26)
        Me.PicAddAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddAttachment.TabIndex = 419
        Me.PicAddAttachment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddAttachment, "Add New Attachment")
        '
        'PicDeleteAttachment
        '
        Me.PicDeleteAttachment.Image = CType(resources.GetObject("PicDeleteAttachment.Image"), System.Drawing.Image)
        Me.PicDeleteAttachment.Location = New System.Drawing.Point(44, 6)
        Me.PicDeleteAttachment.Name = "PicDeleteAttachment"
        Me.PicDeleteAttachment.Size = New System.Drawing.Size(28, 26)
        Me.PicDeleteAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteAttachment.TabIndex = 422
        Me.PicDeleteAttachment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteAttachment, "Delete Selected Attachment")
        '
        'ApparatusLabel
        '
        Me.ApparatusLabel.AutoSize = True
        Me.ApparatusLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApparatusLabel.Location = New System.Drawing.Point(537, 7)
        Me.ApparatusLabel.Name = "ApparatusLabel"
        Me.ApparatusLabel.Size = New System.Drawing.Size(309, 29)
        Me.ApparatusLabel.TabIndex = 400
        Me.ApparatusLabel.Text = "Apparatus and Maintenance"
        '
        'lblDeleteMaintenance
        '
        Me.lblDeleteMaintenance.AutoSize = True
        Me.lblDeleteMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteMaintenance.Location = New System.Drawing.Point(33, 32)
        Me.lblDeleteMaintenance.Name = "lblDeleteMaintenance"
        Me.lblDeleteMaintenance.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteMaintenance.TabIndex = 414
        Me.lblDeleteMaintenance.Text = "Delete"
        Me.lblDeleteMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddMaintenance
        '
        Me.lblAddMaintenance.AutoSize = True
        Me.lblAddMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblAddMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblAddMaintenance.Location = New System.Drawing.Point(7, 32)
        Me.lblAddMaintenance.Name = "lblAddMaintenance"
        Me.lblAddMaintenance.Size = New System.Drawing.Size(26, 13)
        Me.lblAddMaintenance.TabIndex = 413
        Me.lblAddMaintenance.Text = "Add"
        Me.lblAddMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(72, 32)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 419
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPrint.Visible = False
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(105, 40)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 418
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(66, 40)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 417
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(19, 40)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 416
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StationComboBox
        '
        Me.StationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Station", True))
        Me.StationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationComboBox.FormattingEnabled = True
        Me.StationComboBox.ItemHeight = 16
        Me.StationComboBox.Location = New System.Drawing.Point(1254, 125)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(174, 24)
        Me.StationComboBox.TabIndex = 20
        '
        'ApparatusTabControl
        '
        Me.ApparatusTabControl.Controls.Add(Me.TabPage1)
        Me.ApparatusTabControl.Controls.Add(Me.TabPage2)
        Me.ApparatusTabControl.Location = New System.Drawing.Point(12, 294)
        Me.ApparatusTabControl.Name = "ApparatusTabControl"
        Me.ApparatusTabControl.SelectedIndex = 0
        Me.ApparatusTabControl.Size = New System.Drawing.Size(1461, 490)
        Me.ApparatusTabControl.TabIndex = 423
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage1.Controls.Add(Me.TblApparatusMaintDataGridView)
        Me.TabPage1.Controls.Add(Customers_CustomerIDLabel1)
        Me.TabPage1.Controls.Add(Customers_CustomerIDLabel)
        Me.TabPage1.Controls.Add(Me.Customers_CustomerIDTextBox1)
        Me.TabPage1.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.TabPage1.Controls.Add(Apparatus_ApparatusIDLabel)
        Me.TabPage1.Controls.Add(Me.ApparatusIDTextBox1)
        Me.TabPage1.Controls.Add(ApparatusMaintIDLabel)
        Me.TabPage1.Controls.Add(Me.ApparatusMaintIDTextBox)
        Me.TabPage1.Controls.Add(Me.PicAddMaintenance)
        Me.TabPage1.Controls.Add(Me.PicDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.lblAddMaintenance)
        Me.TabPage1.Controls.Add(Me.PicPrintMaintenance)
        Me.TabPage1.Controls.Add(Me.lblDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.lblPrint)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1453, 461)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Maintenance"
        '
        'Customers_CustomerIDTextBox1
        '
        Me.Customers_CustomerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox1.Location = New System.Drawing.Point(716, 404)
        Me.Customers_CustomerIDTextBox1.Name = "Customers_CustomerIDTextBox1"
        Me.Customers_CustomerIDTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox1.TabIndex = 422
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(716, 375)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 427
        '
        'ApparatusIDTextBox1
        '
        Me.ApparatusIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "ApparatusID", True))
        Me.ApparatusIDTextBox1.Location = New System.Drawing.Point(352, 375)
        Me.ApparatusIDTextBox1.Name = "ApparatusIDTextBox1"
        Me.ApparatusIDTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.ApparatusIDTextBox1.TabIndex = 421
        '
        'ApparatusMaintIDTextBox
        '
        Me.ApparatusMaintIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "ApparatusMaintID", True))
        Me.ApparatusMaintIDTextBox.Location = New System.Drawing.Point(352, 404)
        Me.ApparatusMaintIDTextBox.Name = "ApparatusMaintIDTextBox"
        Me.ApparatusMaintIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ApparatusMaintIDTextBox.TabIndex = 420
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage2.Controls.Add(Me.PicDeleteAttachment)
        Me.TabPage2.Controls.Add(Me.PicAddAttachment)
        Me.TabPage2.Controls.Add(Me.lblDeleteAttachment)
        Me.TabPage2.Controls.Add(Me.lblAddAttachment)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.AttachmentsListBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1453, 461)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Attachments"
        '
        'lblDeleteAttachment
        '
        Me.lblDeleteAttachment.AutoSize = True
        Me.lblDeleteAttachment.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteAttachment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteAttachment.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteAttachment.Location = New System.Drawing.Point(38, 32)
        Me.lblDeleteAttachment.Name = "lblDeleteAttachment"
        Me.lblDeleteAttachment.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteAttachment.TabIndex = 421
        Me.lblDeleteAttachment.Text = "Delete"
        Me.lblDeleteAttachment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddAttachment
        '
        Me.lblAddAttachment.AutoSize = True
        Me.lblAddAttachment.BackColor = System.Drawing.Color.Transparent
        Me.lblAddAttachment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddAttachment.ForeColor = System.Drawing.Color.Black
        Me.lblAddAttachment.Location = New System.Drawing.Point(12, 32)
        Me.lblAddAttachment.Name = "lblAddAttachment"
        Me.lblAddAttachment.Size = New System.Drawing.Size(26, 13)
        Me.lblAddAttachment.TabIndex = 420
        Me.lblAddAttachment.Text = "Add"
        Me.lblAddAttachment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(154, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 16)
        Me.Label2.TabIndex = 417
        Me.Label2.Text = "Double click file to view"
        '
        'AttachmentsListBox
        '
        Me.AttachmentsListBox.AllowDrop = True
        Me.AttachmentsListBox.ContextMenuStrip = Me.AttachmentsContextMenuStrip
        Me.AttachmentsListBox.FormattingEnabled = True
        Me.AttachmentsListBox.ItemHeight = 16
        Me.AttachmentsListBox.Location = New System.Drawing.Point(10, 64)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(1432, 388)
        Me.AttachmentsListBox.TabIndex = 416
        '
        'AttachmentsContextMenuStrip
        '
        Me.AttachmentsContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.Paste_ToolStripMenuItem, Me.Open_ToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.AttachmentsContextMenuStrip.Name = "ContextMenuStrip1"
        Me.AttachmentsContextMenuStrip.Size = New System.Drawing.Size(239, 92)
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Image = My.Resources.Resources.Add
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AddToolStripMenuItem.Text = "Browse to add new attachment"
        '
        'Paste_ToolStripMenuItem
        '
        Me.Paste_ToolStripMenuItem.Image = CType(resources.GetObject("Paste_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Paste_ToolStripMenuItem.Name = "Paste_ToolStripMenuItem"
        Me.Paste_ToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Paste_ToolStripMenuItem.Text = "Paste attachment"
        Me.Paste_ToolStripMenuItem.ToolTipText = "Paste Attachment"
        '
        'Open_ToolStripMenuItem
        '
        Me.Open_ToolStripMenuItem.Image = My.Resources.Resources.search
        Me.Open_ToolStripMenuItem.Name = "Open_ToolStripMenuItem"
        Me.Open_ToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Open_ToolStripMenuItem.Text = "Open selected attachment"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = My.Resources.Resources.delete
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete selected attachment"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'ApparatusTableAdapter
        '
        Me.ApparatusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Me.ApparatusMaintTableAdapter
        Me.TableAdapterManager.ApparatusTableAdapter = Me.ApparatusTableAdapter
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
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'ApparatusMaintTableAdapter
        '
        Me.ApparatusMaintTableAdapter.ClearBeforeFill = True
        '
        'DeletedRecordsBindingSource
        '
        Me.DeletedRecordsBindingSource.DataMember = "DeletedRecords"
        Me.DeletedRecordsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DeletedRecordsTableAdapter
        '
        Me.DeletedRecordsTableAdapter.ClearBeforeFill = True
        '
        'SeatsTextBox
        '
        Me.SeatsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusBindingSource, "Seats", True))
        Me.SeatsTextBox.Location = New System.Drawing.Point(1386, 66)
        Me.SeatsTextBox.Name = "SeatsTextBox"
        Me.SeatsTextBox.Size = New System.Drawing.Size(42, 23)
        Me.SeatsTextBox.TabIndex = 18
        '
        'frmApparatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1485, 796)
        Me.Controls.Add(Me.TblApparatusDataGridView)
        Me.Controls.Add(Me.ApparatusTabControl)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(Me.StationComboBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.ApparatusLabel)
        Me.Controls.Add(Me.PicApparatus)
        Me.Controls.Add(StationLabel)
        Me.Controls.Add(SeatsLabel)
        Me.Controls.Add(Me.SeatsTextBox)
        Me.Controls.Add(HydraulicPumpLabel)
        Me.Controls.Add(Me.HydraulicPumpTextBox)
        Me.Controls.Add(GeneratorLabel)
        Me.Controls.Add(Me.GeneratorTextBox)
        Me.Controls.Add(LightTowerLabel)
        Me.Controls.Add(Me.LightTowerTextBox)
        Me.Controls.Add(AxlesLabel)
        Me.Controls.Add(Me.AxlesTextBox)
        Me.Controls.Add(WeightLabel)
        Me.Controls.Add(Me.WeightTextBox)
        Me.Controls.Add(LengthLabel)
        Me.Controls.Add(Me.LengthTextBox)
        Me.Controls.Add(HeightLabel)
        Me.Controls.Add(Me.HeightTextBox)
        Me.Controls.Add(TransmissionLabel)
        Me.Controls.Add(Me.TransmissionTextBox)
        Me.Controls.Add(EngineLabel)
        Me.Controls.Add(Me.EngineTextBox)
        Me.Controls.Add(LadderLabel)
        Me.Controls.Add(Me.LadderTextBox)
        Me.Controls.Add(FoamLabel)
        Me.Controls.Add(Me.FoamTextBox)
        Me.Controls.Add(TankLabel)
        Me.Controls.Add(Me.TankTextBox)
        Me.Controls.Add(PumpLabel)
        Me.Controls.Add(Me.PumpTextBox)
        Me.Controls.Add(Inservice_DateLabel)
        Me.Controls.Add(Me.Inservice_DateDateTimePicker)
        Me.Controls.Add(BodyManufacturerLabel)
        Me.Controls.Add(Me.BodyManufacturerTextBox)
        Me.Controls.Add(VinNumberLabel)
        Me.Controls.Add(Me.VinNumberTextBox)
        Me.Controls.Add(ChassisModelLabel)
        Me.Controls.Add(Me.ChassisModelTextBox)
        Me.Controls.Add(ChassisMakeLabel)
        Me.Controls.Add(Me.ChassisMakeTextBox)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(ManYearLabel)
        Me.Controls.Add(Me.ManYearTextBox)
        Me.Controls.Add(ApparatusIDLabel)
        Me.Controls.Add(Me.ApparatusNameTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmApparatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apparatus and Maintenance"
        CType(Me.TblApparatusDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApparatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicApparatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblApparatusMaintDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApparatusMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ApparatusTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        CType(Me.DeletedRecordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TblApparatusDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents ApparatusNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManYearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChassisMakeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChassisModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VinNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BodyManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Inservice_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PumpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TankTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FoamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LadderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EngineTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TransmissionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AxlesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LightTowerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeneratorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HydraulicPumpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PicApparatus As System.Windows.Forms.PictureBox
    Friend WithEvents TblApparatusMaintDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PicAddMaintenance As System.Windows.Forms.PictureBox
    Friend WithEvents PicDeleteMaintenance As System.Windows.Forms.PictureBox
    Friend WithEvents ApparatusLabel As System.Windows.Forms.Label
    Friend WithEvents lblDeleteMaintenance As System.Windows.Forms.Label
    Friend WithEvents lblAddMaintenance As System.Windows.Forms.Label
    Friend WithEvents PicPrintMaintenance As System.Windows.Forms.PictureBox
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents lblDelete As System.Windows.Forms.Label
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents PicEditStationList As System.Windows.Forms.PictureBox
    Friend WithEvents StationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ApparatusTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PicAddAttachment As System.Windows.Forms.PictureBox
    Friend WithEvents lblDeleteAttachment As System.Windows.Forms.Label
    Friend WithEvents lblAddAttachment As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AttachmentsListBox As System.Windows.Forms.ListBox
    Public WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents ApparatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApparatusTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.ApparatusTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApparatusMaintTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.ApparatusMaintTableAdapter
    Friend WithEvents ApparatusMaintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Customers_CustomerIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ApparatusIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ApparatusMaintIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents DeletedRecordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeletedRecordsTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.DeletedRecordsTableAdapter
    Friend WithEvents PicDeleteAttachment As System.Windows.Forms.PictureBox
    Friend WithEvents ScheduledDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaintItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompletedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkCompletedByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Odometer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeatsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApparatusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttachmentsContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Paste_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
