<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScbaMask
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
        Dim ID_NumberLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim LoacationLabel As System.Windows.Forms.Label
        Dim Serial_NumberLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim Scheduled_Retire_DateLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim LogNumberLabel As System.Windows.Forms.Label
        Dim AmpLabel As System.Windows.Forms.Label
        Dim RegulatorLabel As System.Windows.Forms.Label
        Dim lblStation As System.Windows.Forms.Label
        Dim ScbaMaskIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim ScbaMaskLogIDLabel As System.Windows.Forms.Label
        Dim ScbaMaskInventory_ScbaMaskIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel1 As System.Windows.Forms.Label
        Dim BarcodeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScbaMask))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditSizeList = New System.Windows.Forms.PictureBox()
        Me.EditMaskNumberPic = New System.Windows.Forms.PictureBox()
        Me.PicEditModelList = New System.Windows.Forms.PictureBox()
        Me.PicEditManufacturerList = New System.Windows.Forms.PictureBox()
        Me.PicAddMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicPrintMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.MaskLabel = New System.Windows.Forms.Label()
        Me.TblScbaMaskInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.MaskNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoacationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaMaskInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.TblScbaMaskMaintDataGridView = New System.Windows.Forms.DataGridView()
        Me.LogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaintItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkCompletedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaMaskMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ID_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerComboBox = New System.Windows.Forms.ComboBox()
        Me.ModelComboBox = New System.Windows.Forms.ComboBox()
        Me.LoacationComboBox = New System.Windows.Forms.ComboBox()
        Me.Serial_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.Inservice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Scheduled_Retire_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SizeComboBox = New System.Windows.Forms.ComboBox()
        Me.CloseMaskButton = New System.Windows.Forms.Button()
        Me.PicMsaMask = New System.Windows.Forms.PictureBox()
        Me.LogNumberTextBox = New System.Windows.Forms.TextBox()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.lblDeleteMaintenance = New System.Windows.Forms.Label()
        Me.lblAddMaintenance = New System.Windows.Forms.Label()
        Me.lblPrintMantenance = New System.Windows.Forms.Label()
        Me.AmplifierTextBox = New System.Windows.Forms.TextBox()
        Me.HeadsUpDisplayTextBox = New System.Windows.Forms.TextBox()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.PicScottMask = New System.Windows.Forms.PictureBox()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScbaMaskInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaMaskInventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaMaskMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaMaskMaintTableAdapter()
        Me.ScbaMaskIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaMaskLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaMaskInventory_ScbaMaskIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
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
        ID_NumberLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        LoacationLabel = New System.Windows.Forms.Label()
        Serial_NumberLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        Scheduled_Retire_DateLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        LogNumberLabel = New System.Windows.Forms.Label()
        AmpLabel = New System.Windows.Forms.Label()
        RegulatorLabel = New System.Windows.Forms.Label()
        lblStation = New System.Windows.Forms.Label()
        ScbaMaskIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        ScbaMaskLogIDLabel = New System.Windows.Forms.Label()
        ScbaMaskInventory_ScbaMaskIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel1 = New System.Windows.Forms.Label()
        BarcodeLabel = New System.Windows.Forms.Label()
        CType(Me.PicEditSizeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditMaskNumberPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaMaskInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaMaskInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaMaskMaintDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaMaskMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMsaMask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicScottMask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScbaTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(409, 54)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 410
        ID_NumberLabel.Text = "ID Number:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(394, 115)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(89, 16)
        ManufacturerLabel.TabIndex = 411
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(436, 145)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(47, 16)
        ModelLabel.TabIndex = 412
        ModelLabel.Text = "Model:"
        '
        'LoacationLabel
        '
        LoacationLabel.AutoSize = True
        LoacationLabel.Location = New System.Drawing.Point(423, 84)
        LoacationLabel.Name = "LoacationLabel"
        LoacationLabel.Size = New System.Drawing.Size(60, 16)
        LoacationLabel.TabIndex = 413
        LoacationLabel.Text = "Location:"
        '
        'Serial_NumberLabel
        '
        Serial_NumberLabel.AutoSize = True
        Serial_NumberLabel.Location = New System.Drawing.Point(388, 175)
        Serial_NumberLabel.Name = "Serial_NumberLabel"
        Serial_NumberLabel.Size = New System.Drawing.Size(95, 16)
        Serial_NumberLabel.TabIndex = 414
        Serial_NumberLabel.Text = "Serial Number:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Location = New System.Drawing.Point(883, 88)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 415
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'Scheduled_Retire_DateLabel
        '
        Scheduled_Retire_DateLabel.AutoSize = True
        Scheduled_Retire_DateLabel.Location = New System.Drawing.Point(837, 117)
        Scheduled_Retire_DateLabel.Name = "Scheduled_Retire_DateLabel"
        Scheduled_Retire_DateLabel.Size = New System.Drawing.Size(140, 16)
        Scheduled_Retire_DateLabel.TabIndex = 416
        Scheduled_Retire_DateLabel.Text = "Scheduled Retire Date:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Location = New System.Drawing.Point(940, 57)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(37, 16)
        SizeLabel.TabIndex = 417
        SizeLabel.Text = "Size:"
        '
        'LogNumberLabel
        '
        LogNumberLabel.AutoSize = True
        LogNumberLabel.Location = New System.Drawing.Point(836, 567)
        LogNumberLabel.Name = "LogNumberLabel"
        LogNumberLabel.Size = New System.Drawing.Size(82, 16)
        LogNumberLabel.TabIndex = 427
        LogNumberLabel.Text = "Log Number:"
        '
        'AmpLabel
        '
        AmpLabel.AutoSize = True
        AmpLabel.Location = New System.Drawing.Point(810, 178)
        AmpLabel.Name = "AmpLabel"
        AmpLabel.Size = New System.Drawing.Size(99, 16)
        AmpLabel.TabIndex = 440
        AmpLabel.Text = "Voice Amplifier:"
        '
        'RegulatorLabel
        '
        RegulatorLabel.AutoSize = True
        RegulatorLabel.Location = New System.Drawing.Point(841, 208)
        RegulatorLabel.Name = "RegulatorLabel"
        RegulatorLabel.Size = New System.Drawing.Size(68, 16)
        RegulatorLabel.TabIndex = 442
        RegulatorLabel.Text = "Regulator:"
        '
        'lblStation
        '
        lblStation.AutoSize = True
        lblStation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStation.Location = New System.Drawing.Point(856, 148)
        lblStation.Name = "lblStation"
        lblStation.Size = New System.Drawing.Size(53, 16)
        lblStation.TabIndex = 444
        lblStation.Text = "Station:"
        '
        'ScbaMaskIDLabel
        '
        ScbaMaskIDLabel.AutoSize = True
        ScbaMaskIDLabel.Location = New System.Drawing.Point(828, 598)
        ScbaMaskIDLabel.Name = "ScbaMaskIDLabel"
        ScbaMaskIDLabel.Size = New System.Drawing.Size(90, 16)
        ScbaMaskIDLabel.TabIndex = 448
        ScbaMaskIDLabel.Text = "Scba Mask ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(769, 627)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 449
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'ScbaMaskLogIDLabel
        '
        ScbaMaskLogIDLabel.AutoSize = True
        ScbaMaskLogIDLabel.Location = New System.Drawing.Point(523, 567)
        ScbaMaskLogIDLabel.Name = "ScbaMaskLogIDLabel"
        ScbaMaskLogIDLabel.Size = New System.Drawing.Size(114, 16)
        ScbaMaskLogIDLabel.TabIndex = 451
        ScbaMaskLogIDLabel.Text = "Scba Mask Log ID:"
        '
        'ScbaMaskInventory_ScbaMaskIDLabel
        '
        ScbaMaskInventory_ScbaMaskIDLabel.AutoSize = True
        ScbaMaskInventory_ScbaMaskIDLabel.Location = New System.Drawing.Point(425, 595)
        ScbaMaskInventory_ScbaMaskIDLabel.Name = "ScbaMaskInventory_ScbaMaskIDLabel"
        ScbaMaskInventory_ScbaMaskIDLabel.Size = New System.Drawing.Size(212, 16)
        ScbaMaskInventory_ScbaMaskIDLabel.TabIndex = 452
        ScbaMaskInventory_ScbaMaskIDLabel.Text = "Scba Mask Inventory Scba Mask ID:"
        '
        'Customers_CustomerIDLabel1
        '
        Customers_CustomerIDLabel1.AutoSize = True
        Customers_CustomerIDLabel1.Location = New System.Drawing.Point(486, 624)
        Customers_CustomerIDLabel1.Name = "Customers_CustomerIDLabel1"
        Customers_CustomerIDLabel1.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel1.TabIndex = 453
        Customers_CustomerIDLabel1.Text = "Customers Customer ID:"
        '
        'BarcodeLabel
        '
        BarcodeLabel.AutoSize = True
        BarcodeLabel.Location = New System.Drawing.Point(850, 237)
        BarcodeLabel.Name = "BarcodeLabel"
        BarcodeLabel.Size = New System.Drawing.Size(59, 16)
        BarcodeLabel.TabIndex = 454
        BarcodeLabel.Text = "Barcode:"
        '
        'PicEditSizeList
        '
        Me.PicEditSizeList.Image = My.Resources.Resources.edit5
        Me.PicEditSizeList.Location = New System.Drawing.Point(1111, 53)
        Me.PicEditSizeList.Name = "PicEditSizeList"
        Me.PicEditSizeList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditSizeList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditSizeList.TabIndex = 424
        Me.PicEditSizeList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditSizeList, "Edit Mask Size List")
        '
        'EditMaskNumberPic
        '
        Me.EditMaskNumberPic.Image = My.Resources.Resources.edit5
        Me.EditMaskNumberPic.Location = New System.Drawing.Point(582, 51)
        Me.EditMaskNumberPic.Name = "EditMaskNumberPic"
        Me.EditMaskNumberPic.Size = New System.Drawing.Size(25, 24)
        Me.EditMaskNumberPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditMaskNumberPic.TabIndex = 422
        Me.EditMaskNumberPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.EditMaskNumberPic, "Edit Mask Number")
        '
        'PicEditModelList
        '
        Me.PicEditModelList.Image = My.Resources.Resources.edit5
        Me.PicEditModelList.Location = New System.Drawing.Point(724, 140)
        Me.PicEditModelList.Name = "PicEditModelList"
        Me.PicEditModelList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditModelList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditModelList.TabIndex = 421
        Me.PicEditModelList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditModelList, "Edit Mask Model List")
        '
        'PicEditManufacturerList
        '
        Me.PicEditManufacturerList.Image = My.Resources.Resources.edit5
        Me.PicEditManufacturerList.Location = New System.Drawing.Point(724, 110)
        Me.PicEditManufacturerList.Name = "PicEditManufacturerList"
        Me.PicEditManufacturerList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditManufacturerList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditManufacturerList.TabIndex = 420
        Me.PicEditManufacturerList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditManufacturerList, "Edit Mask Manufacturer List")
        '
        'PicAddMaintenance
        '
        Me.PicAddMaintenance.Image = CType(resources.GetObject("PicAddMaintenance.Image"), System.Drawing.Image)
        Me.PicAddMaintenance.Location = New System.Drawing.Point(6, 6)
        Me.PicAddMaintenance.Name = "PicAddMaintenance"
        Me.PicAddMaintenance.Size = New System.Drawing.Size(28, 26)
        Me.PicAddMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddMaintenance.TabIndex = 409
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
        Me.PicDeleteMaintenance.TabIndex = 407
        Me.PicDeleteMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteMaintenance, "Delete Selected Maintenance Item")
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(57, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 402
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Mask")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(102, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 401
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Mask")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(12, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 400
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(147, 3)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 429
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Mask Inventory")
        '
        'PicPrintMaintenance
        '
        Me.PicPrintMaintenance.Image = CType(resources.GetObject("PicPrintMaintenance.Image"), System.Drawing.Image)
        Me.PicPrintMaintenance.Location = New System.Drawing.Point(70, 6)
        Me.PicPrintMaintenance.Name = "PicPrintMaintenance"
        Me.PicPrintMaintenance.Size = New System.Drawing.Size(26, 26)
        Me.PicPrintMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintMaintenance.TabIndex = 437
        Me.PicPrintMaintenance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrintMaintenance, "Print Mask Maintenance")
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(1111, 145)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 445
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Station List")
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
        'MaskLabel
        '
        Me.MaskLabel.AutoSize = True
        Me.MaskLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLabel.Location = New System.Drawing.Point(515, 8)
        Me.MaskLabel.Name = "MaskLabel"
        Me.MaskLabel.Size = New System.Drawing.Size(430, 29)
        Me.MaskLabel.TabIndex = 403
        Me.MaskLabel.Text = "SCBA Mask Inventory and Maintenance"
        '
        'TblScbaMaskInventoryDataGridView
        '
        Me.TblScbaMaskInventoryDataGridView.AllowUserToAddRows = False
        Me.TblScbaMaskInventoryDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaMaskInventoryDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaMaskInventoryDataGridView.AllowUserToResizeRows = False
        Me.TblScbaMaskInventoryDataGridView.AutoGenerateColumns = False
        Me.TblScbaMaskInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblScbaMaskInventoryDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaMaskInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaMaskInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MaskNumberDataGridViewTextBoxColumn, Me.LoacationDataGridViewTextBoxColumn})
        Me.TblScbaMaskInventoryDataGridView.DataSource = Me.ScbaMaskInventoryBindingSource
        Me.TblScbaMaskInventoryDataGridView.Location = New System.Drawing.Point(15, 73)
        Me.TblScbaMaskInventoryDataGridView.MultiSelect = False
        Me.TblScbaMaskInventoryDataGridView.Name = "TblScbaMaskInventoryDataGridView"
        Me.TblScbaMaskInventoryDataGridView.ReadOnly = True
        Me.TblScbaMaskInventoryDataGridView.RowHeadersVisible = False
        Me.TblScbaMaskInventoryDataGridView.RowHeadersWidth = 25
        Me.TblScbaMaskInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaMaskInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaMaskInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaMaskInventoryDataGridView.Size = New System.Drawing.Size(281, 686)
        Me.TblScbaMaskInventoryDataGridView.TabIndex = 0
        '
        'MaskNumberDataGridViewTextBoxColumn
        '
        Me.MaskNumberDataGridViewTextBoxColumn.DataPropertyName = "MaskNumber"
        Me.MaskNumberDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.MaskNumberDataGridViewTextBoxColumn.Name = "MaskNumberDataGridViewTextBoxColumn"
        Me.MaskNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaskNumberDataGridViewTextBoxColumn.Width = 75
        '
        'LoacationDataGridViewTextBoxColumn
        '
        Me.LoacationDataGridViewTextBoxColumn.DataPropertyName = "Loacation"
        Me.LoacationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LoacationDataGridViewTextBoxColumn.Name = "LoacationDataGridViewTextBoxColumn"
        Me.LoacationDataGridViewTextBoxColumn.ReadOnly = True
        Me.LoacationDataGridViewTextBoxColumn.Width = 200
        '
        'ScbaMaskInventoryBindingSource
        '
        Me.ScbaMaskInventoryBindingSource.DataMember = "ScbaMaskInventory"
        Me.ScbaMaskInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblScbaMaskMaintDataGridView
        '
        Me.TblScbaMaskMaintDataGridView.AllowUserToAddRows = False
        Me.TblScbaMaskMaintDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaMaskMaintDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaMaskMaintDataGridView.AllowUserToResizeRows = False
        Me.TblScbaMaskMaintDataGridView.AutoGenerateColumns = False
        Me.TblScbaMaskMaintDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblScbaMaskMaintDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaMaskMaintDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaMaskMaintDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LogDateDataGridViewTextBoxColumn, Me.MaintItemDataGridViewTextBoxColumn, Me.WorkCompletedByDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn})
        Me.TblScbaMaskMaintDataGridView.DataSource = Me.ScbaMaskMaintBindingSource
        Me.TblScbaMaskMaintDataGridView.Location = New System.Drawing.Point(6, 60)
        Me.TblScbaMaskMaintDataGridView.Name = "TblScbaMaskMaintDataGridView"
        Me.TblScbaMaskMaintDataGridView.ReadOnly = True
        Me.TblScbaMaskMaintDataGridView.RowHeadersVisible = False
        Me.TblScbaMaskMaintDataGridView.RowHeadersWidth = 25
        Me.TblScbaMaskMaintDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaMaskMaintDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaMaskMaintDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaMaskMaintDataGridView.Size = New System.Drawing.Size(1013, 395)
        Me.TblScbaMaskMaintDataGridView.TabIndex = 410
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
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ScbaMaskMaintBindingSource
        '
        Me.ScbaMaskMaintBindingSource.DataSource = Me.ScbaMaskInventoryBindingSource
        Me.ScbaMaskMaintBindingSource.DataMember = "fk_ScbaMaskInventory_ScbaMaskID"
        '
        'ID_NumberTextBox
        '
        Me.ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "MaskNumber", True))
        Me.ID_NumberTextBox.Location = New System.Drawing.Point(489, 51)
        Me.ID_NumberTextBox.Name = "ID_NumberTextBox"
        Me.ID_NumberTextBox.Size = New System.Drawing.Size(83, 23)
        Me.ID_NumberTextBox.TabIndex = 1
        '
        'ManufacturerComboBox
        '
        Me.ManufacturerComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufacturerComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufacturerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerComboBox.FormattingEnabled = True
        Me.ManufacturerComboBox.Location = New System.Drawing.Point(489, 112)
        Me.ManufacturerComboBox.Name = "ManufacturerComboBox"
        Me.ManufacturerComboBox.Size = New System.Drawing.Size(226, 24)
        Me.ManufacturerComboBox.TabIndex = 3
        '
        'ModelComboBox
        '
        Me.ModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Model", True))
        Me.ModelComboBox.FormattingEnabled = True
        Me.ModelComboBox.Location = New System.Drawing.Point(489, 142)
        Me.ModelComboBox.Name = "ModelComboBox"
        Me.ModelComboBox.Size = New System.Drawing.Size(226, 24)
        Me.ModelComboBox.TabIndex = 4
        '
        'LoacationComboBox
        '
        Me.LoacationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LoacationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LoacationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Loacation", True))
        Me.LoacationComboBox.FormattingEnabled = True
        Me.LoacationComboBox.Location = New System.Drawing.Point(489, 80)
        Me.LoacationComboBox.Name = "LoacationComboBox"
        Me.LoacationComboBox.Size = New System.Drawing.Size(226, 24)
        Me.LoacationComboBox.TabIndex = 2
        '
        'Serial_NumberTextBox
        '
        Me.Serial_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "SerialNumber", True))
        Me.Serial_NumberTextBox.Location = New System.Drawing.Point(489, 172)
        Me.Serial_NumberTextBox.Name = "Serial_NumberTextBox"
        Me.Serial_NumberTextBox.Size = New System.Drawing.Size(226, 23)
        Me.Serial_NumberTextBox.TabIndex = 5
        '
        'Inservice_DateDateTimePicker
        '
        Me.Inservice_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaMaskInventoryBindingSource, "InserviceDate", True)
        Me.Inservice_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Inservice_DateDateTimePicker.Location = New System.Drawing.Point(983, 84)
        Me.Inservice_DateDateTimePicker.Name = "Inservice_DateDateTimePicker"
        Me.Inservice_DateDateTimePicker.Size = New System.Drawing.Size(122, 23)
        Me.Inservice_DateDateTimePicker.TabIndex = 7
        '
        'Scheduled_Retire_DateDateTimePicker
        '
        Me.Scheduled_Retire_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaMaskInventoryBindingSource, "ScheduledRetireDate", True)
        Me.Scheduled_Retire_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Scheduled_Retire_DateDateTimePicker.Location = New System.Drawing.Point(983, 113)
        Me.Scheduled_Retire_DateDateTimePicker.Name = "Scheduled_Retire_DateDateTimePicker"
        Me.Scheduled_Retire_DateDateTimePicker.Size = New System.Drawing.Size(122, 23)
        Me.Scheduled_Retire_DateDateTimePicker.TabIndex = 8
        '
        'SizeComboBox
        '
        Me.SizeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SizeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SizeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Size", True))
        Me.SizeComboBox.FormattingEnabled = True
        Me.SizeComboBox.Location = New System.Drawing.Point(983, 54)
        Me.SizeComboBox.Name = "SizeComboBox"
        Me.SizeComboBox.Size = New System.Drawing.Size(122, 24)
        Me.SizeComboBox.TabIndex = 6
        '
        'CloseMaskButton
        '
        Me.CloseMaskButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CloseMaskButton.Location = New System.Drawing.Point(1198, 189)
        Me.CloseMaskButton.Name = "CloseMaskButton"
        Me.CloseMaskButton.Size = New System.Drawing.Size(137, 28)
        Me.CloseMaskButton.TabIndex = 427
        Me.CloseMaskButton.TabStop = False
        Me.CloseMaskButton.Text = "Return to Air Packs"
        Me.CloseMaskButton.UseVisualStyleBackColor = False
        '
        'PicMsaMask
        '
        Me.PicMsaMask.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicMsaMask.Image = CType(resources.GetObject("PicMsaMask.Image"), System.Drawing.Image)
        Me.PicMsaMask.Location = New System.Drawing.Point(1198, 26)
        Me.PicMsaMask.Name = "PicMsaMask"
        Me.PicMsaMask.Size = New System.Drawing.Size(137, 157)
        Me.PicMsaMask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMsaMask.TabIndex = 404
        Me.PicMsaMask.TabStop = False
        '
        'LogNumberTextBox
        '
        Me.LogNumberTextBox.Location = New System.Drawing.Point(924, 564)
        Me.LogNumberTextBox.Name = "LogNumberTextBox"
        Me.LogNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LogNumberTextBox.TabIndex = 428
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(151, 38)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 433
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(104, 38)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 432
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(64, 38)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 431
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(17, 38)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 430
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteMaintenance
        '
        Me.lblDeleteMaintenance.AutoSize = True
        Me.lblDeleteMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteMaintenance.Location = New System.Drawing.Point(33, 33)
        Me.lblDeleteMaintenance.Name = "lblDeleteMaintenance"
        Me.lblDeleteMaintenance.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteMaintenance.TabIndex = 436
        Me.lblDeleteMaintenance.Text = "Delete"
        Me.lblDeleteMaintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddMaintenance
        '
        Me.lblAddMaintenance.AutoSize = True
        Me.lblAddMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblAddMaintenance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddMaintenance.ForeColor = System.Drawing.Color.Black
        Me.lblAddMaintenance.Location = New System.Drawing.Point(7, 33)
        Me.lblAddMaintenance.Name = "lblAddMaintenance"
        Me.lblAddMaintenance.Size = New System.Drawing.Size(26, 13)
        Me.lblAddMaintenance.TabIndex = 435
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
        Me.lblPrintMantenance.TabIndex = 438
        Me.lblPrintMantenance.Text = "Print"
        Me.lblPrintMantenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AmplifierTextBox
        '
        Me.AmplifierTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Amplifier", True))
        Me.AmplifierTextBox.Location = New System.Drawing.Point(915, 175)
        Me.AmplifierTextBox.Name = "AmplifierTextBox"
        Me.AmplifierTextBox.Size = New System.Drawing.Size(190, 23)
        Me.AmplifierTextBox.TabIndex = 10
        '
        'HeadsUpDisplayTextBox
        '
        Me.HeadsUpDisplayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "HeadsUpDisplay", True))
        Me.HeadsUpDisplayTextBox.Location = New System.Drawing.Point(915, 205)
        Me.HeadsUpDisplayTextBox.Name = "HeadsUpDisplayTextBox"
        Me.HeadsUpDisplayTextBox.Size = New System.Drawing.Size(190, 23)
        Me.HeadsUpDisplayTextBox.TabIndex = 11
        '
        'StationComboBox
        '
        Me.StationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Station", True))
        Me.StationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationComboBox.FormattingEnabled = True
        Me.StationComboBox.Location = New System.Drawing.Point(915, 145)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(190, 24)
        Me.StationComboBox.TabIndex = 9
        '
        'PicScottMask
        '
        Me.PicScottMask.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicScottMask.Image = CType(resources.GetObject("PicScottMask.Image"), System.Drawing.Image)
        Me.PicScottMask.Location = New System.Drawing.Point(1198, 26)
        Me.PicScottMask.Name = "PicScottMask"
        Me.PicScottMask.Size = New System.Drawing.Size(137, 157)
        Me.PicScottMask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicScottMask.TabIndex = 446
        Me.PicScottMask.TabStop = False
        Me.PicScottMask.Visible = False
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'ScbaMaskInventoryTableAdapter
        '
        Me.ScbaMaskInventoryTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Me.ScbaMaskInventoryTableAdapter
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Me.ScbaMaskMaintTableAdapter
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
        'ScbaMaskMaintTableAdapter
        '
        Me.ScbaMaskMaintTableAdapter.ClearBeforeFill = True
        '
        'ScbaMaskIDTextBox
        '
        Me.ScbaMaskIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "ScbaMaskID", True))
        Me.ScbaMaskIDTextBox.Location = New System.Drawing.Point(924, 595)
        Me.ScbaMaskIDTextBox.Name = "ScbaMaskIDTextBox"
        Me.ScbaMaskIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaMaskIDTextBox.TabIndex = 449
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(924, 624)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 450
        '
        'ScbaMaskLogIDTextBox
        '
        Me.ScbaMaskLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "ScbaMaskLogID", True))
        Me.ScbaMaskLogIDTextBox.Location = New System.Drawing.Point(643, 564)
        Me.ScbaMaskLogIDTextBox.Name = "ScbaMaskLogIDTextBox"
        Me.ScbaMaskLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaMaskLogIDTextBox.TabIndex = 452
        '
        'ScbaMaskInventory_ScbaMaskIDTextBox
        '
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "ScbaMaskInventory_ScbaMaskID", True))
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.Location = New System.Drawing.Point(643, 592)
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.Name = "ScbaMaskInventory_ScbaMaskIDTextBox"
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.TabIndex = 453
        '
        'Customers_CustomerIDTextBox1
        '
        Me.Customers_CustomerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox1.Location = New System.Drawing.Point(643, 621)
        Me.Customers_CustomerIDTextBox1.Name = "Customers_CustomerIDTextBox1"
        Me.Customers_CustomerIDTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox1.TabIndex = 454
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskInventoryBindingSource, "Barcode", True))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(915, 234)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(246, 23)
        Me.BarcodeTextBox.TabIndex = 12
        '
        'ScbaTabControl
        '
        Me.ScbaTabControl.Controls.Add(Me.TabPage1)
        Me.ScbaTabControl.Controls.Add(Me.TabPage2)
        Me.ScbaTabControl.Location = New System.Drawing.Point(302, 269)
        Me.ScbaTabControl.Name = "ScbaTabControl"
        Me.ScbaTabControl.SelectedIndex = 0
        Me.ScbaTabControl.Size = New System.Drawing.Size(1033, 490)
        Me.ScbaTabControl.TabIndex = 455
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TblScbaMaskMaintDataGridView)
        Me.TabPage1.Controls.Add(Me.PicAddMaintenance)
        Me.TabPage1.Controls.Add(Me.lblAddMaintenance)
        Me.TabPage1.Controls.Add(Me.lblDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.PicDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.PicPrintMaintenance)
        Me.TabPage1.Controls.Add(Me.lblPrintMantenance)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1025, 461)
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
        Me.TabPage2.Size = New System.Drawing.Size(1025, 461)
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
        Me.AttachmentsListBox.Location = New System.Drawing.Point(6, 65)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(1030, 388)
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
        'frmScbaMask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1344, 771)
        Me.Controls.Add(Me.ScbaTabControl)
        Me.Controls.Add(BarcodeLabel)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.TblScbaMaskInventoryDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel1)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox1)
        Me.Controls.Add(ScbaMaskInventory_ScbaMaskIDLabel)
        Me.Controls.Add(Me.ScbaMaskInventory_ScbaMaskIDTextBox)
        Me.Controls.Add(ScbaMaskLogIDLabel)
        Me.Controls.Add(Me.ScbaMaskLogIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaMaskIDLabel)
        Me.Controls.Add(Me.ScbaMaskIDTextBox)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(Me.StationComboBox)
        Me.Controls.Add(lblStation)
        Me.Controls.Add(RegulatorLabel)
        Me.Controls.Add(Me.HeadsUpDisplayTextBox)
        Me.Controls.Add(AmpLabel)
        Me.Controls.Add(Me.AmplifierTextBox)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.CloseMaskButton)
        Me.Controls.Add(Me.PicEditSizeList)
        Me.Controls.Add(Me.EditMaskNumberPic)
        Me.Controls.Add(Me.PicEditModelList)
        Me.Controls.Add(Me.PicEditManufacturerList)
        Me.Controls.Add(SizeLabel)
        Me.Controls.Add(Me.SizeComboBox)
        Me.Controls.Add(Scheduled_Retire_DateLabel)
        Me.Controls.Add(Me.Scheduled_Retire_DateDateTimePicker)
        Me.Controls.Add(Inservice_DateLabel)
        Me.Controls.Add(Me.Inservice_DateDateTimePicker)
        Me.Controls.Add(Serial_NumberLabel)
        Me.Controls.Add(Me.Serial_NumberTextBox)
        Me.Controls.Add(LoacationLabel)
        Me.Controls.Add(Me.LoacationComboBox)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelComboBox)
        Me.Controls.Add(ManufacturerLabel)
        Me.Controls.Add(Me.ManufacturerComboBox)
        Me.Controls.Add(ID_NumberLabel)
        Me.Controls.Add(Me.ID_NumberTextBox)
        Me.Controls.Add(Me.PicMsaMask)
        Me.Controls.Add(Me.MaskLabel)
        Me.Controls.Add(LogNumberLabel)
        Me.Controls.Add(Me.LogNumberTextBox)
        Me.Controls.Add(Me.PicScottMask)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScbaMask"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SCBA Mask Inventory and Maintenance"
        CType(Me.PicEditSizeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditMaskNumberPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaMaskInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaMaskInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaMaskMaintDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaMaskMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMsaMask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicScottMask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScbaTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MaskLabel As System.Windows.Forms.Label
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents PicMsaMask As System.Windows.Forms.PictureBox
    Friend WithEvents PicAddMaintenance As System.Windows.Forms.PictureBox
    Friend WithEvents PicDeleteMaintenance As System.Windows.Forms.PictureBox
    Friend WithEvents TblScbaMaskInventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblScbaMaskMaintDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManufacturerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LoacationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Serial_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Inservice_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Scheduled_Retire_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SizeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EditMaskNumberPic As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditModelList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditManufacturerList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditSizeList As System.Windows.Forms.PictureBox
    Friend WithEvents CloseMaskButton As System.Windows.Forms.Button
    Friend WithEvents LogNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PicPrint As System.Windows.Forms.PictureBox
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents lblDelete As System.Windows.Forms.Label
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents lblDeleteMaintenance As System.Windows.Forms.Label
    Friend WithEvents lblAddMaintenance As System.Windows.Forms.Label
    Friend WithEvents lblPrintMantenance As System.Windows.Forms.Label
    Friend WithEvents PicPrintMaintenance As System.Windows.Forms.PictureBox
    Friend WithEvents AmplifierTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeadsUpDisplayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PicEditStationList As System.Windows.Forms.PictureBox
    Friend WithEvents StationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PicScottMask As System.Windows.Forms.PictureBox
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents ScbaMaskInventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScbaMaskInventoryTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.ScbaMaskInventoryTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaMaskIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScbaMaskMaintTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.ScbaMaskMaintTableAdapter
    Friend WithEvents ScbaMaskMaintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScbaMaskLogIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScbaMaskInventory_ScbaMaskIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Customers_CustomerIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MaskNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoacationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaintItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkCompletedByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScbaTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents AttachmentsListBox As System.Windows.Forms.ListBox
    Friend WithEvents PicDeleteAttachment As System.Windows.Forms.PictureBox
    Friend WithEvents PicAddAttachment As System.Windows.Forms.PictureBox
    Friend WithEvents lblDeleteAttachment As System.Windows.Forms.Label
    Friend WithEvents lblAddAttachment As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AttachmentsContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Paste_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
