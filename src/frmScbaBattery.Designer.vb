<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScbaBattery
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
        Dim BarcodeLabel As System.Windows.Forms.Label
        Dim lblStation As System.Windows.Forms.Label
        Dim Scheduled_Retire_DateLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim LoacationLabel As System.Windows.Forms.Label
        Dim Serial_NumberLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim ID_NumberLabel As System.Windows.Forms.Label
        Dim ScbaBatteryIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim ScbaBatteryLogIDLabel As System.Windows.Forms.Label
        Dim ScbaBatteryInventory_ScbaBatteryIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScbaBattery))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicPrintMaintenance = New System.Windows.Forms.PictureBox()
        Me.EditPackNumberPic = New System.Windows.Forms.PictureBox()
        Me.PicEditModelList = New System.Windows.Forms.PictureBox()
        Me.PicEditManufacturerList = New System.Windows.Forms.PictureBox()
        Me.PicAddMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.PackLabel = New System.Windows.Forms.Label()
        Me.ScbaBatteryInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaBatteryInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.Scheduled_Retire_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Inservice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LoacationComboBox = New System.Windows.Forms.ComboBox()
        Me.Serial_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.ModelComboBox = New System.Windows.Forms.ComboBox()
        Me.ManufacturerComboBox = New System.Windows.Forms.ComboBox()
        Me.ID_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.CloseMaskButton = New System.Windows.Forms.Button()
        Me.ScbaBatteryMaintDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaBatteryMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScbaBatteryIDTextBox = New System.Windows.Forms.TextBox()
        Me.lblPrintMantenance = New System.Windows.Forms.Label()
        Me.lblDeleteMaintenance = New System.Windows.Forms.Label()
        Me.lblAddMaintenance = New System.Windows.Forms.Label()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaBatteryInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaBatteryInventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaBatteryMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaBatteryMaintTableAdapter()
        Me.ScbaBatteryLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox = New System.Windows.Forms.TextBox()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        BarcodeLabel = New System.Windows.Forms.Label()
        lblStation = New System.Windows.Forms.Label()
        Scheduled_Retire_DateLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        LoacationLabel = New System.Windows.Forms.Label()
        Serial_NumberLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        ID_NumberLabel = New System.Windows.Forms.Label()
        ScbaBatteryIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        ScbaBatteryLogIDLabel = New System.Windows.Forms.Label()
        ScbaBatteryInventory_ScbaBatteryIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditPackNumberPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaBatteryInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaBatteryInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaBatteryMaintDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaBatteryMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScbaTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarcodeLabel
        '
        BarcodeLabel.AutoSize = True
        BarcodeLabel.Location = New System.Drawing.Point(917, 176)
        BarcodeLabel.Name = "BarcodeLabel"
        BarcodeLabel.Size = New System.Drawing.Size(59, 16)
        BarcodeLabel.TabIndex = 459
        BarcodeLabel.Text = "Barcode:"
        '
        'lblStation
        '
        lblStation.AutoSize = True
        lblStation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStation.Location = New System.Drawing.Point(923, 147)
        lblStation.Name = "lblStation"
        lblStation.Size = New System.Drawing.Size(53, 16)
        lblStation.TabIndex = 457
        lblStation.Text = "Station:"
        '
        'Scheduled_Retire_DateLabel
        '
        Scheduled_Retire_DateLabel.AutoSize = True
        Scheduled_Retire_DateLabel.Location = New System.Drawing.Point(883, 114)
        Scheduled_Retire_DateLabel.Name = "Scheduled_Retire_DateLabel"
        Scheduled_Retire_DateLabel.Size = New System.Drawing.Size(140, 16)
        Scheduled_Retire_DateLabel.TabIndex = 449
        Scheduled_Retire_DateLabel.Text = "Scheduled Retire Date:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Location = New System.Drawing.Point(929, 82)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 448
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'LoacationLabel
        '
        LoacationLabel.AutoSize = True
        LoacationLabel.Location = New System.Drawing.Point(455, 114)
        LoacationLabel.Name = "LoacationLabel"
        LoacationLabel.Size = New System.Drawing.Size(60, 16)
        LoacationLabel.TabIndex = 447
        LoacationLabel.Text = "Location:"
        '
        'Serial_NumberLabel
        '
        Serial_NumberLabel.AutoSize = True
        Serial_NumberLabel.Location = New System.Drawing.Point(420, 206)
        Serial_NumberLabel.Name = "Serial_NumberLabel"
        Serial_NumberLabel.Size = New System.Drawing.Size(95, 16)
        Serial_NumberLabel.TabIndex = 446
        Serial_NumberLabel.Text = "Serial Number:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(468, 176)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(47, 16)
        ModelLabel.TabIndex = 445
        ModelLabel.Text = "Model:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(426, 146)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(89, 16)
        ManufacturerLabel.TabIndex = 444
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(441, 87)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 443
        ID_NumberLabel.Text = "ID Number:"
        '
        'ScbaBatteryIDLabel
        '
        ScbaBatteryIDLabel.AutoSize = True
        ScbaBatteryIDLabel.Location = New System.Drawing.Point(910, 669)
        ScbaBatteryIDLabel.Name = "ScbaBatteryIDLabel"
        ScbaBatteryIDLabel.Size = New System.Drawing.Size(101, 16)
        ScbaBatteryIDLabel.TabIndex = 464
        ScbaBatteryIDLabel.Text = "Scba Battery ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(862, 699)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 469
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'ScbaBatteryLogIDLabel
        '
        ScbaBatteryLogIDLabel.AutoSize = True
        ScbaBatteryLogIDLabel.Location = New System.Drawing.Point(539, 665)
        ScbaBatteryLogIDLabel.Name = "ScbaBatteryLogIDLabel"
        ScbaBatteryLogIDLabel.Size = New System.Drawing.Size(125, 16)
        ScbaBatteryLogIDLabel.TabIndex = 470
        ScbaBatteryLogIDLabel.Text = "Scba Battery Log ID:"
        '
        'ScbaBatteryInventory_ScbaBatteryIDLabel
        '
        ScbaBatteryInventory_ScbaBatteryIDLabel.AutoSize = True
        ScbaBatteryInventory_ScbaBatteryIDLabel.Location = New System.Drawing.Point(430, 699)
        ScbaBatteryInventory_ScbaBatteryIDLabel.Name = "ScbaBatteryInventory_ScbaBatteryIDLabel"
        ScbaBatteryInventory_ScbaBatteryIDLabel.Size = New System.Drawing.Size(234, 16)
        ScbaBatteryInventory_ScbaBatteryIDLabel.TabIndex = 471
        ScbaBatteryInventory_ScbaBatteryIDLabel.Text = "Scba Battery Inventory Scba Battery ID:"
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(144, 7)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 421
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Battery Inventory")
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(54, 7)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 420
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Battery")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(99, 7)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 419
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Battery")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(9, 7)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 418
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(1145, 143)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 458
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Station List")
        '
        'PicPrintMaintenance
        '
        Me.PicPrintMaintenance.Image = CType(resources.GetObject("PicPrintMaintenance.Image"), System.Drawing.Image)
        Me.PicPrintMaintenance.Location = New System.Drawing.Point(74, 6)
        Me.PicPrintMaintenance.Name = "PicPrintMaintenance"
        Me.PicPrintMaintenance.Size = New System.Drawing.Size(26, 26)
        Me.PicPrintMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintMaintenance.TabIndex = 456
        Me.PicPrintMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrintMaintenance, "Print Battery Maintenance")
        '
        'EditPackNumberPic
        '
        Me.EditPackNumberPic.Image = My.Resources.Resources.edit5
        Me.EditPackNumberPic.Location = New System.Drawing.Point(637, 80)
        Me.EditPackNumberPic.Name = "EditPackNumberPic"
        Me.EditPackNumberPic.Size = New System.Drawing.Size(25, 24)
        Me.EditPackNumberPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditPackNumberPic.TabIndex = 455
        Me.EditPackNumberPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.EditPackNumberPic, "Edit Battery Number")
        '
        'PicEditModelList
        '
        Me.PicEditModelList.Image = My.Resources.Resources.edit5
        Me.PicEditModelList.Location = New System.Drawing.Point(745, 169)
        Me.PicEditModelList.Name = "PicEditModelList"
        Me.PicEditModelList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditModelList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditModelList.TabIndex = 454
        Me.PicEditModelList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditModelList, "Edit Battery Model List")
        '
        'PicEditManufacturerList
        '
        Me.PicEditManufacturerList.Image = My.Resources.Resources.edit5
        Me.PicEditManufacturerList.Location = New System.Drawing.Point(745, 139)
        Me.PicEditManufacturerList.Name = "PicEditManufacturerList"
        Me.PicEditManufacturerList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditManufacturerList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditManufacturerList.TabIndex = 453
        Me.PicEditManufacturerList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditManufacturerList, "Edit Battery Manufacturer List")
        '
        'PicAddMaintenance
        '
        Me.PicAddMaintenance.Image = CType(resources.GetObject("PicAddMaintenance.Image"), System.Drawing.Image)
        Me.PicAddMaintenance.Location = New System.Drawing.Point(10, 6)
        Me.PicAddMaintenance.Name = "PicAddMaintenance"
        Me.PicAddMaintenance.Size = New System.Drawing.Size(28, 26)
        Me.PicAddMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddMaintenance.TabIndex = 451
        Me.PicAddMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddMaintenance, "Add New Maintenance Item")
        '
        'PicDeleteMaintenance
        '
        Me.PicDeleteMaintenance.Image = My.Resources.Resources.delete
        Me.PicDeleteMaintenance.Location = New System.Drawing.Point(44, 6)
        Me.PicDeleteMaintenance.Name = "PicDeleteMaintenance"
        Me.PicDeleteMaintenance.Size = New System.Drawing.Size(24, 26)
        Me.PicDeleteMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteMaintenance.TabIndex = 450
        Me.PicDeleteMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteMaintenance, "Delete Selected Maintenance Item")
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
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(148, 42)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 425
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(101, 42)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 424
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(61, 42)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 423
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(14, 42)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 422
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PackLabel
        '
        Me.PackLabel.AutoSize = True
        Me.PackLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackLabel.Location = New System.Drawing.Point(500, 13)
        Me.PackLabel.Name = "PackLabel"
        Me.PackLabel.Size = New System.Drawing.Size(452, 29)
        Me.PackLabel.TabIndex = 426
        Me.PackLabel.Text = "SCBA Battery Inventory and Maintenance"
        '
        'ScbaBatteryInventoryDataGridView
        '
        Me.ScbaBatteryInventoryDataGridView.AllowUserToAddRows = False
        Me.ScbaBatteryInventoryDataGridView.AllowUserToDeleteRows = False
        Me.ScbaBatteryInventoryDataGridView.AllowUserToResizeColumns = False
        Me.ScbaBatteryInventoryDataGridView.AllowUserToResizeRows = False
        Me.ScbaBatteryInventoryDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ScbaBatteryInventoryDataGridView.AutoGenerateColumns = False
        Me.ScbaBatteryInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ScbaBatteryInventoryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.ScbaBatteryInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScbaBatteryInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7})
        Me.ScbaBatteryInventoryDataGridView.DataSource = Me.ScbaBatteryInventoryBindingSource
        Me.ScbaBatteryInventoryDataGridView.Location = New System.Drawing.Point(12, 80)
        Me.ScbaBatteryInventoryDataGridView.Name = "ScbaBatteryInventoryDataGridView"
        Me.ScbaBatteryInventoryDataGridView.ReadOnly = True
        Me.ScbaBatteryInventoryDataGridView.RowHeadersVisible = False
        Me.ScbaBatteryInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ScbaBatteryInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ScbaBatteryInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScbaBatteryInventoryDataGridView.Size = New System.Drawing.Size(294, 675)
        Me.ScbaBatteryInventoryDataGridView.TabIndex = 428
        Me.ScbaBatteryInventoryDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BatteryNumber"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Loacation"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'ScbaBatteryInventoryBindingSource
        '
        Me.ScbaBatteryInventoryBindingSource.DataMember = "ScbaBatteryInventory"
        Me.ScbaBatteryInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "Barcode", True))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(982, 176)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(216, 23)
        Me.BarcodeTextBox.TabIndex = 9
        '
        'StationComboBox
        '
        Me.StationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "Station", True))
        Me.StationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationComboBox.FormattingEnabled = True
        Me.StationComboBox.Location = New System.Drawing.Point(982, 143)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(157, 24)
        Me.StationComboBox.TabIndex = 8
        '
        'Scheduled_Retire_DateDateTimePicker
        '
        Me.Scheduled_Retire_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaBatteryInventoryBindingSource, "ScheduledRetireDate", True)
        Me.Scheduled_Retire_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Scheduled_Retire_DateDateTimePicker.Location = New System.Drawing.Point(1029, 111)
        Me.Scheduled_Retire_DateDateTimePicker.Name = "Scheduled_Retire_DateDateTimePicker"
        Me.Scheduled_Retire_DateDateTimePicker.Size = New System.Drawing.Size(110, 23)
        Me.Scheduled_Retire_DateDateTimePicker.TabIndex = 7
        '
        'Inservice_DateDateTimePicker
        '
        Me.Inservice_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaBatteryInventoryBindingSource, "InserviceDate", True)
        Me.Inservice_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Inservice_DateDateTimePicker.Location = New System.Drawing.Point(1029, 78)
        Me.Inservice_DateDateTimePicker.Name = "Inservice_DateDateTimePicker"
        Me.Inservice_DateDateTimePicker.Size = New System.Drawing.Size(110, 23)
        Me.Inservice_DateDateTimePicker.TabIndex = 6
        '
        'LoacationComboBox
        '
        Me.LoacationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LoacationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LoacationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "Loacation", True))
        Me.LoacationComboBox.FormattingEnabled = True
        Me.LoacationComboBox.Location = New System.Drawing.Point(521, 109)
        Me.LoacationComboBox.Name = "LoacationComboBox"
        Me.LoacationComboBox.Size = New System.Drawing.Size(218, 24)
        Me.LoacationComboBox.TabIndex = 2
        '
        'Serial_NumberTextBox
        '
        Me.Serial_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "SerialNumber", True))
        Me.Serial_NumberTextBox.Location = New System.Drawing.Point(521, 199)
        Me.Serial_NumberTextBox.Name = "Serial_NumberTextBox"
        Me.Serial_NumberTextBox.Size = New System.Drawing.Size(218, 23)
        Me.Serial_NumberTextBox.TabIndex = 5
        '
        'ModelComboBox
        '
        Me.ModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "Model", True))
        Me.ModelComboBox.FormattingEnabled = True
        Me.ModelComboBox.Location = New System.Drawing.Point(521, 169)
        Me.ModelComboBox.Name = "ModelComboBox"
        Me.ModelComboBox.Size = New System.Drawing.Size(218, 24)
        Me.ModelComboBox.TabIndex = 4
        '
        'ManufacturerComboBox
        '
        Me.ManufacturerComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufacturerComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufacturerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerComboBox.FormattingEnabled = True
        Me.ManufacturerComboBox.Location = New System.Drawing.Point(521, 139)
        Me.ManufacturerComboBox.Name = "ManufacturerComboBox"
        Me.ManufacturerComboBox.Size = New System.Drawing.Size(218, 24)
        Me.ManufacturerComboBox.TabIndex = 3
        '
        'ID_NumberTextBox
        '
        Me.ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "BatteryNumber", True))
        Me.ID_NumberTextBox.Location = New System.Drawing.Point(521, 80)
        Me.ID_NumberTextBox.Name = "ID_NumberTextBox"
        Me.ID_NumberTextBox.ReadOnly = True
        Me.ID_NumberTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ID_NumberTextBox.TabIndex = 1
        '
        'CloseMaskButton
        '
        Me.CloseMaskButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CloseMaskButton.Location = New System.Drawing.Point(1195, 34)
        Me.CloseMaskButton.Name = "CloseMaskButton"
        Me.CloseMaskButton.Size = New System.Drawing.Size(137, 28)
        Me.CloseMaskButton.TabIndex = 460
        Me.CloseMaskButton.TabStop = False
        Me.CloseMaskButton.Text = "Return to Air Packs"
        Me.CloseMaskButton.UseVisualStyleBackColor = False
        '
        'ScbaBatteryMaintDataGridView
        '
        Me.ScbaBatteryMaintDataGridView.AllowUserToAddRows = False
        Me.ScbaBatteryMaintDataGridView.AllowUserToDeleteRows = False
        Me.ScbaBatteryMaintDataGridView.AllowUserToResizeColumns = False
        Me.ScbaBatteryMaintDataGridView.AllowUserToResizeRows = False
        Me.ScbaBatteryMaintDataGridView.AutoGenerateColumns = False
        Me.ScbaBatteryMaintDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ScbaBatteryMaintDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScbaBatteryMaintDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4})
        Me.ScbaBatteryMaintDataGridView.DataSource = Me.ScbaBatteryMaintBindingSource
        Me.ScbaBatteryMaintDataGridView.Location = New System.Drawing.Point(6, 61)
        Me.ScbaBatteryMaintDataGridView.MultiSelect = False
        Me.ScbaBatteryMaintDataGridView.Name = "ScbaBatteryMaintDataGridView"
        Me.ScbaBatteryMaintDataGridView.ReadOnly = True
        Me.ScbaBatteryMaintDataGridView.RowHeadersVisible = False
        Me.ScbaBatteryMaintDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ScbaBatteryMaintDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScbaBatteryMaintDataGridView.Size = New System.Drawing.Size(1017, 411)
        Me.ScbaBatteryMaintDataGridView.TabIndex = 462
        Me.ScbaBatteryMaintDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LogDate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MaintItem"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Maint Item"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 250
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "WorkCompletedBy"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Work Completed By"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 250
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Comments"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 270
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Cost"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ScbaBatteryLogID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ScbaBatteryLogID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ScbaBatteryInventory_ScbaBatteryID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ScbaBatteryInventory_ScbaBatteryID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'ScbaBatteryMaintBindingSource
        '
        Me.ScbaBatteryMaintBindingSource.DataMember = "ScbaBatteryMaint"
        Me.ScbaBatteryMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'ScbaBatteryIDTextBox
        '
        Me.ScbaBatteryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "ScbaBatteryID", True))
        Me.ScbaBatteryIDTextBox.Location = New System.Drawing.Point(1017, 666)
        Me.ScbaBatteryIDTextBox.Name = "ScbaBatteryIDTextBox"
        Me.ScbaBatteryIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaBatteryIDTextBox.TabIndex = 465
        '
        'lblPrintMantenance
        '
        Me.lblPrintMantenance.AutoSize = True
        Me.lblPrintMantenance.BackColor = System.Drawing.Color.Transparent
        Me.lblPrintMantenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintMantenance.ForeColor = System.Drawing.Color.Black
        Me.lblPrintMantenance.Location = New System.Drawing.Point(74, 34)
        Me.lblPrintMantenance.Name = "lblPrintMantenance"
        Me.lblPrintMantenance.Size = New System.Drawing.Size(29, 13)
        Me.lblPrintMantenance.TabIndex = 469
        Me.lblPrintMantenance.Text = "Print"
        Me.lblPrintMantenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteMaintenance
        '
        Me.lblDeleteMaintenance.AutoSize = True
        Me.lblDeleteMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteMaintenance.Location = New System.Drawing.Point(38, 35)
        Me.lblDeleteMaintenance.Name = "lblDeleteMaintenance"
        Me.lblDeleteMaintenance.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteMaintenance.TabIndex = 468
        Me.lblDeleteMaintenance.Text = "Delete"
        Me.lblDeleteMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddMaintenance
        '
        Me.lblAddMaintenance.AutoSize = True
        Me.lblAddMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblAddMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblAddMaintenance.Location = New System.Drawing.Point(12, 35)
        Me.lblAddMaintenance.Name = "lblAddMaintenance"
        Me.lblAddMaintenance.Size = New System.Drawing.Size(26, 13)
        Me.lblAddMaintenance.TabIndex = 467
        Me.lblAddMaintenance.Text = "Add"
        Me.lblAddMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryInventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(1017, 696)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 470
        '
        'ScbaBatteryInventoryTableAdapter
        '
        Me.ScbaBatteryInventoryTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ScbaBatteryInventoryTableAdapter = Me.ScbaBatteryInventoryTableAdapter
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
        'ScbaBatteryMaintTableAdapter
        '
        Me.ScbaBatteryMaintTableAdapter.ClearBeforeFill = True
        '
        'ScbaBatteryLogIDTextBox
        '
        Me.ScbaBatteryLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "ScbaBatteryLogID", True))
        Me.ScbaBatteryLogIDTextBox.Location = New System.Drawing.Point(670, 662)
        Me.ScbaBatteryLogIDTextBox.Name = "ScbaBatteryLogIDTextBox"
        Me.ScbaBatteryLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaBatteryLogIDTextBox.TabIndex = 471
        '
        'ScbaBatteryInventory_ScbaBatteryIDTextBox
        '
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaBatteryMaintBindingSource, "ScbaBatteryInventory_ScbaBatteryID", True))
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.Location = New System.Drawing.Point(670, 696)
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.Name = "ScbaBatteryInventory_ScbaBatteryIDTextBox"
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaBatteryInventory_ScbaBatteryIDTextBox.TabIndex = 472
        '
        'ScbaTabControl
        '
        Me.ScbaTabControl.Controls.Add(Me.TabPage1)
        Me.ScbaTabControl.Controls.Add(Me.TabPage2)
        Me.ScbaTabControl.Location = New System.Drawing.Point(312, 252)
        Me.ScbaTabControl.Name = "ScbaTabControl"
        Me.ScbaTabControl.SelectedIndex = 0
        Me.ScbaTabControl.Size = New System.Drawing.Size(1034, 507)
        Me.ScbaTabControl.TabIndex = 473
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ScbaBatteryMaintDataGridView)
        Me.TabPage1.Controls.Add(Me.PicDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.PicAddMaintenance)
        Me.TabPage1.Controls.Add(Me.PicPrintMaintenance)
        Me.TabPage1.Controls.Add(Me.lblAddMaintenance)
        Me.TabPage1.Controls.Add(Me.lblDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.lblPrintMantenance)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1026, 478)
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
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1026, 478)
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
        Me.AttachmentsListBox.Location = New System.Drawing.Point(11, 65)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(1005, 404)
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(150, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 16)
        Me.Label4.TabIndex = 423
        Me.Label4.Text = "Double click file to view"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'frmScbaBattery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1344, 771)
        Me.Controls.Add(Me.ScbaTabControl)
        Me.Controls.Add(ScbaBatteryInventory_ScbaBatteryIDLabel)
        Me.Controls.Add(Me.ScbaBatteryInventory_ScbaBatteryIDTextBox)
        Me.Controls.Add(ScbaBatteryLogIDLabel)
        Me.Controls.Add(Me.ScbaBatteryLogIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaBatteryIDLabel)
        Me.Controls.Add(Me.ScbaBatteryIDTextBox)
        Me.Controls.Add(Me.CloseMaskButton)
        Me.Controls.Add(BarcodeLabel)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(Me.StationComboBox)
        Me.Controls.Add(lblStation)
        Me.Controls.Add(Me.EditPackNumberPic)
        Me.Controls.Add(Me.PicEditModelList)
        Me.Controls.Add(Me.PicEditManufacturerList)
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
        Me.Controls.Add(Me.ScbaBatteryInventoryDataGridView)
        Me.Controls.Add(Me.PackLabel)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmScbaBattery"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SCBA Battery Invenvory and Maintenance"
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditPackNumberPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaBatteryInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaBatteryInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaBatteryMaintDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaBatteryMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LoadTimer As Timer
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents lblPrint As Label
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PackLabel As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ScbaBatteryInventoryBindingSource As BindingSource
    Friend WithEvents ScbaBatteryInventoryTableAdapter As DataDemonDataSetTableAdapters.ScbaBatteryInventoryTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaBatteryInventoryDataGridView As DataGridView
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents PicEditStationList As PictureBox
    Friend WithEvents StationComboBox As ComboBox
    Friend WithEvents PicPrintMaintenance As PictureBox
    Friend WithEvents EditPackNumberPic As PictureBox
    Friend WithEvents PicEditModelList As PictureBox
    Friend WithEvents PicEditManufacturerList As PictureBox
    Friend WithEvents PicAddMaintenance As PictureBox
    Friend WithEvents PicDeleteMaintenance As PictureBox
    Friend WithEvents Scheduled_Retire_DateDateTimePicker As DateTimePicker
    Friend WithEvents Inservice_DateDateTimePicker As DateTimePicker
    Friend WithEvents LoacationComboBox As ComboBox
    Friend WithEvents Serial_NumberTextBox As TextBox
    Friend WithEvents ModelComboBox As ComboBox
    Friend WithEvents ManufacturerComboBox As ComboBox
    Friend WithEvents ID_NumberTextBox As TextBox
    Friend WithEvents CloseMaskButton As Button
    Friend WithEvents ScbaBatteryMaintBindingSource As BindingSource
    Friend WithEvents ScbaBatteryMaintTableAdapter As DataDemonDataSetTableAdapters.ScbaBatteryMaintTableAdapter
    Friend WithEvents ScbaBatteryMaintDataGridView As DataGridView
    Friend WithEvents ScbaBatteryIDTextBox As TextBox
    Friend WithEvents lblPrintMantenance As Label
    Friend WithEvents lblDeleteMaintenance As Label
    Friend WithEvents lblAddMaintenance As Label
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents ScbaBatteryLogIDTextBox As TextBox
    Friend WithEvents ScbaBatteryInventory_ScbaBatteryIDTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents ScbaTabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents AttachmentsListBox As ListBox
    Friend WithEvents PicDeleteAttachment As PictureBox
    Friend WithEvents PicAddAttachment As PictureBox
    Friend WithEvents lblDeleteAttachment As Label
    Friend WithEvents lblAddAttachment As Label
    Friend WithEvents Label4 As Label
    Public WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents AttachmentsContextMenuStrip As ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Paste_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
End Class
