<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmScbaPack
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ID_NumberLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim Serial_NumberLabel As System.Windows.Forms.Label
        Dim LoacationLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim Scheduled_Retire_DateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScbaPack))
        Dim LogNumberLabel As System.Windows.Forms.Label
        Dim lblStation As Label
        Dim ScbaPackLogIDLabel As Label
        Dim ScbaPackInventory_ScbaPackIDLabel As Label
        Dim ScbaPackIDLabel As Label
        Dim BarcodeLabel As Label
        Dim Customers_CustomerIDLabel1 As Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicPrintMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.EditPackNumberPic = New System.Windows.Forms.PictureBox()
        Me.PicEditModelList = New System.Windows.Forms.PictureBox()
        Me.PicEditManufacturerList = New System.Windows.Forms.PictureBox()
        Me.PicEditLocationList = New System.Windows.Forms.PictureBox()
        Me.PicAddMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.TblScbaPackInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.PackNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoacationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaPackInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ID_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerComboBox = New System.Windows.Forms.ComboBox()
        Me.ModelComboBox = New System.Windows.Forms.ComboBox()
        Me.Serial_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.LoacationComboBox = New System.Windows.Forms.ComboBox()
        Me.Inservice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Scheduled_Retire_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TblScbaPackMaintDataGridView = New System.Windows.Forms.DataGridView()
        Me.LogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaintItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkCompletedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaPackMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenCylindersButton = New System.Windows.Forms.Button()
        Me.OpenFaceMaskButton = New System.Windows.Forms.Button()
        Me.LogNumberTextBox = New System.Windows.Forms.TextBox()
        Me.PackLabel = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.lblDeleteMaintenance = New System.Windows.Forms.Label()
        Me.lblAddMaintenance = New System.Windows.Forms.Label()
        Me.lblPrintMantenance = New System.Windows.Forms.Label()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.ScbaPackInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaPackInventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaPackMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaPackMaintTableAdapter()
        Me.ScbaPackLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaPackInventory_ScbaPackIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaPackIDTextBox = New System.Windows.Forms.TextBox()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.PicMsaPack = New System.Windows.Forms.PictureBox()
        Me.PicScottPack = New System.Windows.Forms.PictureBox()
        Me.OpenBatteryButton = New System.Windows.Forms.Button()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblDeleteAttachment = New System.Windows.Forms.Label()
        Me.lblAddAttachment = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        ID_NumberLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        Serial_NumberLabel = New System.Windows.Forms.Label()
        LoacationLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        Scheduled_Retire_DateLabel = New System.Windows.Forms.Label()
        LogNumberLabel = New System.Windows.Forms.Label()
        lblStation = New System.Windows.Forms.Label()
        ScbaPackLogIDLabel = New System.Windows.Forms.Label()
        ScbaPackInventory_ScbaPackIDLabel = New System.Windows.Forms.Label()
        ScbaPackIDLabel = New System.Windows.Forms.Label()
        BarcodeLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel1 = New System.Windows.Forms.Label()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditPackNumberPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditLocationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaPackInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaPackInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaPackMaintDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaPackMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMsaPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicScottPack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScbaTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(421, 72)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 123
        ID_NumberLabel.Text = "ID Number:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(406, 131)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(89, 16)
        ManufacturerLabel.TabIndex = 124
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(448, 161)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(47, 16)
        ModelLabel.TabIndex = 125
        ModelLabel.Text = "Model:"
        '
        'Serial_NumberLabel
        '
        Serial_NumberLabel.AutoSize = True
        Serial_NumberLabel.Location = New System.Drawing.Point(400, 191)
        Serial_NumberLabel.Name = "Serial_NumberLabel"
        Serial_NumberLabel.Size = New System.Drawing.Size(95, 16)
        Serial_NumberLabel.TabIndex = 126
        Serial_NumberLabel.Text = "Serial Number:"
        '
        'LoacationLabel
        '
        LoacationLabel.AutoSize = True
        LoacationLabel.Location = New System.Drawing.Point(435, 99)
        LoacationLabel.Name = "LoacationLabel"
        LoacationLabel.Size = New System.Drawing.Size(60, 16)
        LoacationLabel.TabIndex = 127
        LoacationLabel.Text = "Location:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Location = New System.Drawing.Point(909, 67)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 128
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'Scheduled_Retire_DateLabel
        '
        Scheduled_Retire_DateLabel.AutoSize = True
        Scheduled_Retire_DateLabel.Location = New System.Drawing.Point(863, 99)
        Scheduled_Retire_DateLabel.Name = "Scheduled_Retire_DateLabel"
        Scheduled_Retire_DateLabel.Size = New System.Drawing.Size(140, 16)
        Scheduled_Retire_DateLabel.TabIndex = 129
        Scheduled_Retire_DateLabel.Text = "Scheduled Retire Date:"
        '
        'LogNumberLabel
        '
        LogNumberLabel.AutoSize = True
        LogNumberLabel.Location = New System.Drawing.Point(440, 670)
        LogNumberLabel.Name = "LogNumberLabel"
        LogNumberLabel.Size = New System.Drawing.Size(82, 16)
        LogNumberLabel.TabIndex = 397
        LogNumberLabel.Text = "Log Number:"
        '
        'lblStation
        '
        lblStation.AutoSize = True
        lblStation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStation.Location = New System.Drawing.Point(903, 132)
        lblStation.Name = "lblStation"
        lblStation.Size = New System.Drawing.Size(53, 16)
        lblStation.TabIndex = 425
        lblStation.Text = "Station:"
        '
        'ScbaPackLogIDLabel
        '
        ScbaPackLogIDLabel.AutoSize = True
        ScbaPackLogIDLabel.Location = New System.Drawing.Point(829, 658)
        ScbaPackLogIDLabel.Name = "ScbaPackLogIDLabel"
        ScbaPackLogIDLabel.Size = New System.Drawing.Size(111, 16)
        ScbaPackLogIDLabel.TabIndex = 428
        ScbaPackLogIDLabel.Text = "Scba Pack Log ID:"
        '
        'ScbaPackInventory_ScbaPackIDLabel
        '
        ScbaPackInventory_ScbaPackIDLabel.AutoSize = True
        ScbaPackInventory_ScbaPackIDLabel.Location = New System.Drawing.Point(745, 626)
        ScbaPackInventory_ScbaPackIDLabel.Name = "ScbaPackInventory_ScbaPackIDLabel"
        ScbaPackInventory_ScbaPackIDLabel.Size = New System.Drawing.Size(206, 16)
        ScbaPackInventory_ScbaPackIDLabel.TabIndex = 429
        ScbaPackInventory_ScbaPackIDLabel.Text = "Scba Pack Inventory Scba Pack ID:"
        '
        'ScbaPackIDLabel
        '
        ScbaPackIDLabel.AutoSize = True
        ScbaPackIDLabel.Location = New System.Drawing.Point(435, 612)
        ScbaPackIDLabel.Name = "ScbaPackIDLabel"
        ScbaPackIDLabel.Size = New System.Drawing.Size(87, 16)
        ScbaPackIDLabel.TabIndex = 431
        ScbaPackIDLabel.Text = "Scba Pack ID:"
        '
        'BarcodeLabel
        '
        BarcodeLabel.AutoSize = True
        BarcodeLabel.Location = New System.Drawing.Point(897, 161)
        BarcodeLabel.Name = "BarcodeLabel"
        BarcodeLabel.Size = New System.Drawing.Size(59, 16)
        BarcodeLabel.TabIndex = 433
        BarcodeLabel.Text = "Barcode:"
        '
        'Customers_CustomerIDLabel1
        '
        Customers_CustomerIDLabel1.AutoSize = True
        Customers_CustomerIDLabel1.Location = New System.Drawing.Point(373, 641)
        Customers_CustomerIDLabel1.Name = "Customers_CustomerIDLabel1"
        Customers_CustomerIDLabel1.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel1.TabIndex = 432
        Customers_CustomerIDLabel1.Text = "Customers Customer ID:"
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(1125, 128)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 426
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Station List")
        '
        'PicPrintMaintenance
        '
        Me.PicPrintMaintenance.Image = CType(resources.GetObject("PicPrintMaintenance.Image"), System.Drawing.Image)
        Me.PicPrintMaintenance.Location = New System.Drawing.Point(70, 6)
        Me.PicPrintMaintenance.Name = "PicPrintMaintenance"
        Me.PicPrintMaintenance.Size = New System.Drawing.Size(26, 26)
        Me.PicPrintMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintMaintenance.TabIndex = 421
        Me.PicPrintMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrintMaintenance, "Print Pack Maintenance")
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(147, 5)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 413
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Pack Inventory")
        '
        'EditPackNumberPic
        '
        Me.EditPackNumberPic.Image = My.Resources.Resources.edit5
        Me.EditPackNumberPic.Location = New System.Drawing.Point(617, 65)
        Me.EditPackNumberPic.Name = "EditPackNumberPic"
        Me.EditPackNumberPic.Size = New System.Drawing.Size(25, 24)
        Me.EditPackNumberPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditPackNumberPic.TabIndex = 392
        Me.EditPackNumberPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.EditPackNumberPic, "Edit Pack Number")
        '
        'PicEditModelList
        '
        Me.PicEditModelList.Image = My.Resources.Resources.edit5
        Me.PicEditModelList.Location = New System.Drawing.Point(725, 154)
        Me.PicEditModelList.Name = "PicEditModelList"
        Me.PicEditModelList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditModelList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditModelList.TabIndex = 391
        Me.PicEditModelList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditModelList, "Edit Pack Model List")
        '
        'PicEditManufacturerList
        '
        Me.PicEditManufacturerList.Image = My.Resources.Resources.edit5
        Me.PicEditManufacturerList.Location = New System.Drawing.Point(725, 124)
        Me.PicEditManufacturerList.Name = "PicEditManufacturerList"
        Me.PicEditManufacturerList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditManufacturerList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditManufacturerList.TabIndex = 390
        Me.PicEditManufacturerList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditManufacturerList, "Edit Pack Manufacturer List")
        '
        'PicEditLocationList
        '
        Me.PicEditLocationList.Image = My.Resources.Resources.edit5
        Me.PicEditLocationList.Location = New System.Drawing.Point(725, 93)
        Me.PicEditLocationList.Name = "PicEditLocationList"
        Me.PicEditLocationList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditLocationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditLocationList.TabIndex = 389
        Me.PicEditLocationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditLocationList, "Edit Compartment List")
        '
        'PicAddMaintenance
        '
        Me.PicAddMaintenance.Image = CType(resources.GetObject("PicAddMaintenance.Image"), System.Drawing.Image)
        Me.PicAddMaintenance.Location = New System.Drawing.Point(6, 6)
        Me.PicAddMaintenance.Name = "PicAddMaintenance"
        Me.PicAddMaintenance.Size = New System.Drawing.Size(28, 26)
        Me.PicAddMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddMaintenance.TabIndex = 310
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
        Me.PicDeleteMaintenance.TabIndex = 308
        Me.PicDeleteMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteMaintenance, "Delete Selected Maintenance Item")
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(57, 5)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 123
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Pack")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(102, 5)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 122
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Pack")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(12, 5)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 121
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicDeleteAttachment
        '
        Me.PicDeleteAttachment.Image = CType(resources.GetObject("PicDeleteAttachment.Image"), System.Drawing.Image)
        Me.PicDeleteAttachment.Location = New System.Drawing.Point(40, 6)
        Me.PicDeleteAttachment.Name = "PicDeleteAttachment"
        Me.PicDeleteAttachment.Size = New System.Drawing.Size(28, 26)
        Me.PicDeleteAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteAttachment.TabIndex = 427
        Me.PicDeleteAttachment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteAttachment, "Delete Selected Attachment")
        '
        'PicAddAttachment
        '
        Me.PicAddAttachment.Image = CType(resources.GetObject("PicAddAttachment.Image"), System.Drawing.Image)
        Me.PicAddAttachment.Location = New System.Drawing.Point(6, 6)
        Me.PicAddAttachment.Name = "PicAddAttachment"
        Me.PicAddAttachment.Size = New System.Drawing.Size(28, 26)
        Me.PicAddAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddAttachment.TabIndex = 424
        Me.PicAddAttachment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddAttachment, "Add New Attachment")
        '
        'TblScbaPackInventoryDataGridView
        '
        Me.TblScbaPackInventoryDataGridView.AllowUserToAddRows = False
        Me.TblScbaPackInventoryDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaPackInventoryDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaPackInventoryDataGridView.AllowUserToResizeRows = False
        Me.TblScbaPackInventoryDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TblScbaPackInventoryDataGridView.AutoGenerateColumns = False
        Me.TblScbaPackInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblScbaPackInventoryDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaPackInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaPackInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PackNumberDataGridViewTextBoxColumn, Me.LoacationDataGridViewTextBoxColumn})
        Me.TblScbaPackInventoryDataGridView.DataSource = Me.ScbaPackInventoryBindingSource
        Me.TblScbaPackInventoryDataGridView.Location = New System.Drawing.Point(12, 65)
        Me.TblScbaPackInventoryDataGridView.MultiSelect = False
        Me.TblScbaPackInventoryDataGridView.Name = "TblScbaPackInventoryDataGridView"
        Me.TblScbaPackInventoryDataGridView.ReadOnly = True
        Me.TblScbaPackInventoryDataGridView.RowHeadersVisible = False
        Me.TblScbaPackInventoryDataGridView.RowHeadersWidth = 25
        Me.TblScbaPackInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaPackInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaPackInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaPackInventoryDataGridView.Size = New System.Drawing.Size(258, 694)
        Me.TblScbaPackInventoryDataGridView.TabIndex = 0
        '
        'PackNumberDataGridViewTextBoxColumn
        '
        Me.PackNumberDataGridViewTextBoxColumn.DataPropertyName = "PackNumber"
        Me.PackNumberDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.PackNumberDataGridViewTextBoxColumn.Name = "PackNumberDataGridViewTextBoxColumn"
        Me.PackNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.PackNumberDataGridViewTextBoxColumn.Width = 75
        '
        'LoacationDataGridViewTextBoxColumn
        '
        Me.LoacationDataGridViewTextBoxColumn.DataPropertyName = "Loacation"
        Me.LoacationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LoacationDataGridViewTextBoxColumn.Name = "LoacationDataGridViewTextBoxColumn"
        Me.LoacationDataGridViewTextBoxColumn.ReadOnly = True
        Me.LoacationDataGridViewTextBoxColumn.Width = 200
        '
        'ScbaPackInventoryBindingSource
        '
        Me.ScbaPackInventoryBindingSource.DataMember = "ScbaPackInventory"
        Me.ScbaPackInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ID_NumberTextBox
        '
        Me.ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "PackNumber", True))
        Me.ID_NumberTextBox.Location = New System.Drawing.Point(501, 65)
        Me.ID_NumberTextBox.Name = "ID_NumberTextBox"
        Me.ID_NumberTextBox.ReadOnly = True
        Me.ID_NumberTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ID_NumberTextBox.TabIndex = 1
        '
        'ManufacturerComboBox
        '
        Me.ManufacturerComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufacturerComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufacturerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerComboBox.FormattingEnabled = True
        Me.ManufacturerComboBox.Location = New System.Drawing.Point(501, 124)
        Me.ManufacturerComboBox.Name = "ManufacturerComboBox"
        Me.ManufacturerComboBox.Size = New System.Drawing.Size(218, 24)
        Me.ManufacturerComboBox.TabIndex = 3
        '
        'ModelComboBox
        '
        Me.ModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "Model", True))
        Me.ModelComboBox.FormattingEnabled = True
        Me.ModelComboBox.Location = New System.Drawing.Point(501, 154)
        Me.ModelComboBox.Name = "ModelComboBox"
        Me.ModelComboBox.Size = New System.Drawing.Size(218, 24)
        Me.ModelComboBox.TabIndex = 4
        '
        'Serial_NumberTextBox
        '
        Me.Serial_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "SerialNumber", True))
        Me.Serial_NumberTextBox.Location = New System.Drawing.Point(501, 184)
        Me.Serial_NumberTextBox.Name = "Serial_NumberTextBox"
        Me.Serial_NumberTextBox.Size = New System.Drawing.Size(218, 23)
        Me.Serial_NumberTextBox.TabIndex = 5
        '
        'LoacationComboBox
        '
        Me.LoacationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LoacationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LoacationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "Loacation", True))
        Me.LoacationComboBox.FormattingEnabled = True
        Me.LoacationComboBox.Location = New System.Drawing.Point(501, 94)
        Me.LoacationComboBox.Name = "LoacationComboBox"
        Me.LoacationComboBox.Size = New System.Drawing.Size(218, 24)
        Me.LoacationComboBox.TabIndex = 2
        '
        'Inservice_DateDateTimePicker
        '
        Me.Inservice_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaPackInventoryBindingSource, "InserviceDate", True)
        Me.Inservice_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Inservice_DateDateTimePicker.Location = New System.Drawing.Point(1009, 63)
        Me.Inservice_DateDateTimePicker.Name = "Inservice_DateDateTimePicker"
        Me.Inservice_DateDateTimePicker.Size = New System.Drawing.Size(110, 23)
        Me.Inservice_DateDateTimePicker.TabIndex = 6
        '
        'Scheduled_Retire_DateDateTimePicker
        '
        Me.Scheduled_Retire_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaPackInventoryBindingSource, "ScheduledRetireDate", True)
        Me.Scheduled_Retire_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Scheduled_Retire_DateDateTimePicker.Location = New System.Drawing.Point(1009, 96)
        Me.Scheduled_Retire_DateDateTimePicker.Name = "Scheduled_Retire_DateDateTimePicker"
        Me.Scheduled_Retire_DateDateTimePicker.Size = New System.Drawing.Size(110, 23)
        Me.Scheduled_Retire_DateDateTimePicker.TabIndex = 7
        '
        'TblScbaPackMaintDataGridView
        '
        Me.TblScbaPackMaintDataGridView.AllowUserToAddRows = False
        Me.TblScbaPackMaintDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaPackMaintDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaPackMaintDataGridView.AllowUserToResizeRows = False
        Me.TblScbaPackMaintDataGridView.AutoGenerateColumns = False
        Me.TblScbaPackMaintDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblScbaPackMaintDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaPackMaintDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaPackMaintDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LogDateDataGridViewTextBoxColumn, Me.MaintItemDataGridViewTextBoxColumn, Me.WorkCompletedByDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn1})
        Me.TblScbaPackMaintDataGridView.DataSource = Me.ScbaPackMaintBindingSource
        Me.TblScbaPackMaintDataGridView.Location = New System.Drawing.Point(6, 63)
        Me.TblScbaPackMaintDataGridView.MultiSelect = False
        Me.TblScbaPackMaintDataGridView.Name = "TblScbaPackMaintDataGridView"
        Me.TblScbaPackMaintDataGridView.ReadOnly = True
        Me.TblScbaPackMaintDataGridView.RowHeadersVisible = False
        Me.TblScbaPackMaintDataGridView.RowHeadersWidth = 25
        Me.TblScbaPackMaintDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaPackMaintDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaPackMaintDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaPackMaintDataGridView.Size = New System.Drawing.Size(1016, 376)
        Me.TblScbaPackMaintDataGridView.TabIndex = 130
        Me.TblScbaPackMaintDataGridView.TabStop = False
        '
        'LogDateDataGridViewTextBoxColumn
        '
        Me.LogDateDataGridViewTextBoxColumn.DataPropertyName = "LogDate"
        Me.LogDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.LogDateDataGridViewTextBoxColumn.Name = "LogDateDataGridViewTextBoxColumn"
        Me.LogDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.LogDateDataGridViewTextBoxColumn.Width = 125
        '
        'MaintItemDataGridViewTextBoxColumn
        '
        Me.MaintItemDataGridViewTextBoxColumn.DataPropertyName = "MaintItem"
        Me.MaintItemDataGridViewTextBoxColumn.HeaderText = "Maint Item"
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
        Me.WorkCompletedByDataGridViewTextBoxColumn.Width = 250
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn.Width = 270
        '
        'CostDataGridViewTextBoxColumn1
        '
        Me.CostDataGridViewTextBoxColumn1.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn1.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn1.Name = "CostDataGridViewTextBoxColumn1"
        Me.CostDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ScbaPackMaintBindingSource
        '
        Me.ScbaPackMaintBindingSource.DataMember = "ScbaPackMaint"
        Me.ScbaPackMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'OpenCylindersButton
        '
        Me.OpenCylindersButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.OpenCylindersButton.Location = New System.Drawing.Point(1212, 200)
        Me.OpenCylindersButton.Name = "OpenCylindersButton"
        Me.OpenCylindersButton.Size = New System.Drawing.Size(124, 28)
        Me.OpenCylindersButton.TabIndex = 395
        Me.OpenCylindersButton.TabStop = False
        Me.OpenCylindersButton.Text = "Edit Air Cylinders"
        Me.OpenCylindersButton.UseVisualStyleBackColor = False
        '
        'OpenFaceMaskButton
        '
        Me.OpenFaceMaskButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.OpenFaceMaskButton.Location = New System.Drawing.Point(1212, 225)
        Me.OpenFaceMaskButton.Name = "OpenFaceMaskButton"
        Me.OpenFaceMaskButton.Size = New System.Drawing.Size(124, 28)
        Me.OpenFaceMaskButton.TabIndex = 396
        Me.OpenFaceMaskButton.TabStop = False
        Me.OpenFaceMaskButton.Text = "Edit Face Masks"
        Me.OpenFaceMaskButton.UseVisualStyleBackColor = False
        '
        'LogNumberTextBox
        '
        Me.LogNumberTextBox.Location = New System.Drawing.Point(528, 667)
        Me.LogNumberTextBox.Name = "LogNumberTextBox"
        Me.LogNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LogNumberTextBox.TabIndex = 398
        '
        'PackLabel
        '
        Me.PackLabel.AutoSize = True
        Me.PackLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackLabel.Location = New System.Drawing.Point(565, 8)
        Me.PackLabel.Name = "PackLabel"
        Me.PackLabel.Size = New System.Drawing.Size(424, 29)
        Me.PackLabel.TabIndex = 399
        Me.PackLabel.Text = "SCBA Pack Inventory and Maintenance"
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(151, 40)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 417
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(104, 40)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 416
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(64, 40)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 415
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(17, 40)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 414
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteMaintenance
        '
        Me.lblDeleteMaintenance.AutoSize = True
        Me.lblDeleteMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteMaintenance.Location = New System.Drawing.Point(34, 35)
        Me.lblDeleteMaintenance.Name = "lblDeleteMaintenance"
        Me.lblDeleteMaintenance.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteMaintenance.TabIndex = 420
        Me.lblDeleteMaintenance.Text = "Delete"
        Me.lblDeleteMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddMaintenance
        '
        Me.lblAddMaintenance.AutoSize = True
        Me.lblAddMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblAddMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblAddMaintenance.Location = New System.Drawing.Point(8, 35)
        Me.lblAddMaintenance.Name = "lblAddMaintenance"
        Me.lblAddMaintenance.Size = New System.Drawing.Size(26, 13)
        Me.lblAddMaintenance.TabIndex = 419
        Me.lblAddMaintenance.Text = "Add"
        Me.lblAddMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrintMantenance
        '
        Me.lblPrintMantenance.AutoSize = True
        Me.lblPrintMantenance.BackColor = System.Drawing.Color.Transparent
        Me.lblPrintMantenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintMantenance.ForeColor = System.Drawing.Color.Black
        Me.lblPrintMantenance.Location = New System.Drawing.Point(70, 34)
        Me.lblPrintMantenance.Name = "lblPrintMantenance"
        Me.lblPrintMantenance.Size = New System.Drawing.Size(29, 13)
        Me.lblPrintMantenance.TabIndex = 422
        Me.lblPrintMantenance.Text = "Print"
        Me.lblPrintMantenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StationComboBox
        '
        Me.StationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "Station", True))
        Me.StationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationComboBox.FormattingEnabled = True
        Me.StationComboBox.Location = New System.Drawing.Point(962, 128)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(157, 24)
        Me.StationComboBox.TabIndex = 8
        '
        'ScbaPackInventoryTableAdapter
        '
        Me.ScbaPackInventoryTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Me.ScbaPackInventoryTableAdapter
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Me.ScbaPackMaintTableAdapter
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
        'ScbaPackMaintTableAdapter
        '
        Me.ScbaPackMaintTableAdapter.ClearBeforeFill = True
        '
        'ScbaPackLogIDTextBox
        '
        Me.ScbaPackLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "ScbaPackLogID", True))
        Me.ScbaPackLogIDTextBox.Location = New System.Drawing.Point(946, 655)
        Me.ScbaPackLogIDTextBox.Name = "ScbaPackLogIDTextBox"
        Me.ScbaPackLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaPackLogIDTextBox.TabIndex = 429
        '
        'ScbaPackInventory_ScbaPackIDTextBox
        '
        Me.ScbaPackInventory_ScbaPackIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "ScbaPackInventory_ScbaPackID", True))
        Me.ScbaPackInventory_ScbaPackIDTextBox.Location = New System.Drawing.Point(946, 626)
        Me.ScbaPackInventory_ScbaPackIDTextBox.Name = "ScbaPackInventory_ScbaPackIDTextBox"
        Me.ScbaPackInventory_ScbaPackIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaPackInventory_ScbaPackIDTextBox.TabIndex = 430
        '
        'ScbaPackIDTextBox
        '
        Me.ScbaPackIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "ScbaPackID", True))
        Me.ScbaPackIDTextBox.Location = New System.Drawing.Point(528, 609)
        Me.ScbaPackIDTextBox.Name = "ScbaPackIDTextBox"
        Me.ScbaPackIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaPackIDTextBox.TabIndex = 432
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "Barcode", True))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(962, 161)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(216, 23)
        Me.BarcodeTextBox.TabIndex = 9
        '
        'PicMsaPack
        '
        Me.PicMsaPack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicMsaPack.Image = CType(resources.GetObject("PicMsaPack.Image"), System.Drawing.Image)
        Me.PicMsaPack.Location = New System.Drawing.Point(1212, 12)
        Me.PicMsaPack.Name = "PicMsaPack"
        Me.PicMsaPack.Size = New System.Drawing.Size(124, 182)
        Me.PicMsaPack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMsaPack.TabIndex = 394
        Me.PicMsaPack.TabStop = False
        '
        'PicScottPack
        '
        Me.PicScottPack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicScottPack.Image = CType(resources.GetObject("PicScottPack.Image"), System.Drawing.Image)
        Me.PicScottPack.Location = New System.Drawing.Point(1212, 12)
        Me.PicScottPack.Name = "PicScottPack"
        Me.PicScottPack.Size = New System.Drawing.Size(124, 182)
        Me.PicScottPack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicScottPack.TabIndex = 427
        Me.PicScottPack.TabStop = False
        Me.PicScottPack.Visible = False
        '
        'OpenBatteryButton
        '
        Me.OpenBatteryButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.OpenBatteryButton.Location = New System.Drawing.Point(1212, 251)
        Me.OpenBatteryButton.Name = "OpenBatteryButton"
        Me.OpenBatteryButton.Size = New System.Drawing.Size(124, 28)
        Me.OpenBatteryButton.TabIndex = 396
        Me.OpenBatteryButton.TabStop = False
        Me.OpenBatteryButton.Text = "Edit Batteries"
        Me.OpenBatteryButton.UseVisualStyleBackColor = False
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackInventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(528, 638)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 433
        '
        'ScbaTabControl
        '
        Me.ScbaTabControl.Controls.Add(Me.TabPage1)
        Me.ScbaTabControl.Controls.Add(Me.TabPage2)
        Me.ScbaTabControl.Location = New System.Drawing.Point(289, 285)
        Me.ScbaTabControl.Name = "ScbaTabControl"
        Me.ScbaTabControl.SelectedIndex = 0
        Me.ScbaTabControl.Size = New System.Drawing.Size(1047, 474)
        Me.ScbaTabControl.TabIndex = 434
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PicAddMaintenance)
        Me.TabPage1.Controls.Add(Me.PicDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.lblAddMaintenance)
        Me.TabPage1.Controls.Add(Me.TblScbaPackMaintDataGridView)
        Me.TabPage1.Controls.Add(Me.lblDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.PicPrintMaintenance)
        Me.TabPage1.Controls.Add(Me.lblPrintMantenance)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1039, 445)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Maintenance"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.AttachmentsListBox)
        Me.TabPage2.Controls.Add(Me.PicDeleteAttachment)
        Me.TabPage2.Controls.Add(Me.PicAddAttachment)
        Me.TabPage2.Controls.Add(Me.lblDeleteAttachment)
        Me.TabPage2.Controls.Add(Me.lblAddAttachment)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1039, 489)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Attachments"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'AttachmentsListBox
        '
        Me.AttachmentsListBox.AllowDrop = True
        Me.AttachmentsListBox.ContextMenuStrip = Me.AttachmentsContextMenuStrip
        Me.AttachmentsListBox.FormattingEnabled = True
        Me.AttachmentsListBox.ItemHeight = 16
        Me.AttachmentsListBox.Location = New System.Drawing.Point(6, 64)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(1027, 420)
        Me.AttachmentsListBox.TabIndex = 428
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
        'lblDeleteAttachment
        '
        Me.lblDeleteAttachment.AutoSize = True
        Me.lblDeleteAttachment.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteAttachment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteAttachment.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteAttachment.Location = New System.Drawing.Point(34, 32)
        Me.lblDeleteAttachment.Name = "lblDeleteAttachment"
        Me.lblDeleteAttachment.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteAttachment.TabIndex = 426
        Me.lblDeleteAttachment.Text = "Delete"
        Me.lblDeleteAttachment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddAttachment
        '
        Me.lblAddAttachment.AutoSize = True
        Me.lblAddAttachment.BackColor = System.Drawing.Color.Transparent
        Me.lblAddAttachment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddAttachment.ForeColor = System.Drawing.Color.Black
        Me.lblAddAttachment.Location = New System.Drawing.Point(8, 32)
        Me.lblAddAttachment.Name = "lblAddAttachment"
        Me.lblAddAttachment.Size = New System.Drawing.Size(26, 13)
        Me.lblAddAttachment.TabIndex = 425
        Me.lblAddAttachment.Text = "Add"
        Me.lblAddAttachment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 16)
        Me.Label2.TabIndex = 423
        Me.Label2.Text = "Double click file to view"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'frmScbaPack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1344, 771)
        Me.Controls.Add(Me.TblScbaPackInventoryDataGridView)
        Me.Controls.Add(Me.ScbaTabControl)
        Me.Controls.Add(BarcodeLabel)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel1)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaPackIDLabel)
        Me.Controls.Add(Me.ScbaPackIDTextBox)
        Me.Controls.Add(ScbaPackInventory_ScbaPackIDLabel)
        Me.Controls.Add(Me.ScbaPackInventory_ScbaPackIDTextBox)
        Me.Controls.Add(ScbaPackLogIDLabel)
        Me.Controls.Add(Me.ScbaPackLogIDTextBox)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(Me.StationComboBox)
        Me.Controls.Add(lblStation)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PackLabel)
        Me.Controls.Add(Me.OpenBatteryButton)
        Me.Controls.Add(Me.OpenFaceMaskButton)
        Me.Controls.Add(Me.OpenCylindersButton)
        Me.Controls.Add(Me.PicMsaPack)
        Me.Controls.Add(Me.EditPackNumberPic)
        Me.Controls.Add(Me.PicEditModelList)
        Me.Controls.Add(Me.PicEditManufacturerList)
        Me.Controls.Add(Me.PicEditLocationList)
        Me.Controls.Add(Scheduled_Retire_DateLabel)
        Me.Controls.Add(Me.Scheduled_Retire_DateDateTimePicker)
        Me.Controls.Add(Inservice_DateLabel)
        Me.Controls.Add(Me.Inservice_DateDateTimePicker)
        Me.Controls.Add(LoacationLabel)
        Me.Controls.Add(Me.LoacationComboBox)
        Me.Controls.Add(Serial_NumberLabel)
        Me.Controls.Add(Me.Serial_NumberTextBox)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelComboBox)
        Me.Controls.Add(ManufacturerLabel)
        Me.Controls.Add(Me.ManufacturerComboBox)
        Me.Controls.Add(ID_NumberLabel)
        Me.Controls.Add(Me.ID_NumberTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(LogNumberLabel)
        Me.Controls.Add(Me.LogNumberTextBox)
        Me.Controls.Add(Me.PicScottPack)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScbaPack"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SCBA Pack Inventory and Maintenance"
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditPackNumberPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditLocationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaPackInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaPackInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaPackMaintDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaPackMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMsaPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicScottPack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScbaTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents TblScbaPackInventoryDataGridView As DataGridView
    Friend WithEvents ID_NumberTextBox As TextBox
    Friend WithEvents ManufacturerComboBox As ComboBox
    Friend WithEvents ModelComboBox As ComboBox
    Friend WithEvents Serial_NumberTextBox As TextBox
    Friend WithEvents LoacationComboBox As ComboBox
    Friend WithEvents Inservice_DateDateTimePicker As DateTimePicker
    Friend WithEvents Scheduled_Retire_DateDateTimePicker As DateTimePicker
    Friend WithEvents TblScbaPackMaintDataGridView As DataGridView
    Friend WithEvents PicAddMaintenance As PictureBox
    Friend WithEvents PicDeleteMaintenance As PictureBox
    Friend WithEvents PicEditLocationList As PictureBox
    Friend WithEvents PicEditManufacturerList As PictureBox
    Friend WithEvents PicEditModelList As PictureBox
    Friend WithEvents EditPackNumberPic As PictureBox
    Friend WithEvents OpenCylindersButton As Button
    Friend WithEvents OpenFaceMaskButton As Button
    Friend WithEvents PicMsaPack As PictureBox
    Friend WithEvents LogNumberTextBox As TextBox
    Friend WithEvents PackLabel As Label
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents lblPrint As Label
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents lblDeleteMaintenance As Label
    Friend WithEvents lblAddMaintenance As Label
    Friend WithEvents PicPrintMaintenance As PictureBox
    Friend WithEvents lblPrintMantenance As Label
    Friend WithEvents PicEditStationList As PictureBox
    Friend WithEvents StationComboBox As ComboBox
    Friend WithEvents PicScottPack As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ScbaPackInventoryBindingSource As BindingSource
    Friend WithEvents ScbaPackInventoryTableAdapter As DataDemonDataSetTableAdapters.ScbaPackInventoryTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaPackMaintTableAdapter As DataDemonDataSetTableAdapters.ScbaPackMaintTableAdapter
    Friend WithEvents ScbaPackMaintBindingSource As BindingSource
    Friend WithEvents ScbaPackLogIDTextBox As TextBox
    Friend WithEvents ScbaPackInventory_ScbaPackIDTextBox As TextBox
    Friend WithEvents ScbaPackIDTextBox As TextBox
    Friend WithEvents LoadTimer As Timer
    Friend WithEvents PackNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LoacationDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LogDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MaintItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WorkCompletedByDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents OpenBatteryButton As Button
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents ScbaTabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents PicDeleteAttachment As PictureBox
    Friend WithEvents PicAddAttachment As PictureBox
    Friend WithEvents lblDeleteAttachment As Label
    Friend WithEvents lblAddAttachment As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents AttachmentsListBox As ListBox
    Friend WithEvents AttachmentsContextMenuStrip As ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Paste_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Public WithEvents OpenFileDialog As OpenFileDialog
End Class
