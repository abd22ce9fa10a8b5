<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScbaCylinder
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
        Dim Serial_NumberLabel As System.Windows.Forms.Label
        Dim Cylinder_TypeLabel As System.Windows.Forms.Label
        Dim Rated_PressureLabel As System.Windows.Forms.Label
        Dim LoacationLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim Scheduled_Retire_DateLabel As System.Windows.Forms.Label
        Dim Hydro_Due_DateLabel As System.Windows.Forms.Label
        Dim LogNumberLabel As System.Windows.Forms.Label
        Dim lblStation As System.Windows.Forms.Label
        Dim ScbaCylinderIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim CylincerMaintLogIDLabel As System.Windows.Forms.Label
        Dim ScbaCylinderInventory_ScbaCylinderIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel1 As System.Windows.Forms.Label
        Dim BarcodeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScbaCylinder))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.EditCylinderNumberPic = New System.Windows.Forms.PictureBox()
        Me.PicEditModelList = New System.Windows.Forms.PictureBox()
        Me.PicEditManufacturerList = New System.Windows.Forms.PictureBox()
        Me.PicEditLocationList = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicAddMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicPrintMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.CylinderLabel = New System.Windows.Forms.Label()
        Me.TblScbaCylinderInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.CylinderNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoacationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaCylinderInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.TblScbaCylinderMaintDataGridView = New System.Windows.Forms.DataGridView()
        Me.LogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaintItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkCompletedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScbaCylinderMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ID_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerComboBox = New System.Windows.Forms.ComboBox()
        Me.ModelComboBox = New System.Windows.Forms.ComboBox()
        Me.Serial_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.Cylinder_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Rated_PressureComboBox = New System.Windows.Forms.ComboBox()
        Me.LoacationComboBox = New System.Windows.Forms.ComboBox()
        Me.Inservice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Scheduled_Retire_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Hydro_Due_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CloseCylindersButton = New System.Windows.Forms.Button()
        Me.AirCylinderPic = New System.Windows.Forms.PictureBox()
        Me.LogNumberTextBox = New System.Windows.Forms.TextBox()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScbaCylinderInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaCylinderInventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaCylinderMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaCylinderMaintTableAdapter()
        Me.ScbaCylinderIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.CylincerMaintLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblAddMaintenance = New System.Windows.Forms.Label()
        Me.lblDeleteMaintenance = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.lblDeleteAttachment = New System.Windows.Forms.Label()
        Me.lblAddAttachment = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        ID_NumberLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        Serial_NumberLabel = New System.Windows.Forms.Label()
        Cylinder_TypeLabel = New System.Windows.Forms.Label()
        Rated_PressureLabel = New System.Windows.Forms.Label()
        LoacationLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        Scheduled_Retire_DateLabel = New System.Windows.Forms.Label()
        Hydro_Due_DateLabel = New System.Windows.Forms.Label()
        LogNumberLabel = New System.Windows.Forms.Label()
        lblStation = New System.Windows.Forms.Label()
        ScbaCylinderIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CylincerMaintLogIDLabel = New System.Windows.Forms.Label()
        ScbaCylinderInventory_ScbaCylinderIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel1 = New System.Windows.Forms.Label()
        BarcodeLabel = New System.Windows.Forms.Label()
        CType(Me.EditCylinderNumberPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditLocationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaCylinderInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaCylinderInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaCylinderMaintDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaCylinderMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        CType(Me.AirCylinderPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScbaTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(428, 63)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 411
        ID_NumberLabel.Text = "ID Number:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(413, 122)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(89, 16)
        ManufacturerLabel.TabIndex = 412
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(455, 152)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(47, 16)
        ModelLabel.TabIndex = 413
        ModelLabel.Text = "Model:"
        '
        'Serial_NumberLabel
        '
        Serial_NumberLabel.AutoSize = True
        Serial_NumberLabel.Location = New System.Drawing.Point(407, 182)
        Serial_NumberLabel.Name = "Serial_NumberLabel"
        Serial_NumberLabel.Size = New System.Drawing.Size(95, 16)
        Serial_NumberLabel.TabIndex = 414
        Serial_NumberLabel.Text = "Serial Number:"
        '
        'Cylinder_TypeLabel
        '
        Cylinder_TypeLabel.AutoSize = True
        Cylinder_TypeLabel.Location = New System.Drawing.Point(877, 63)
        Cylinder_TypeLabel.Name = "Cylinder_TypeLabel"
        Cylinder_TypeLabel.Size = New System.Drawing.Size(91, 16)
        Cylinder_TypeLabel.TabIndex = 415
        Cylinder_TypeLabel.Text = "Cylinder Type:"
        '
        'Rated_PressureLabel
        '
        Rated_PressureLabel.AutoSize = True
        Rated_PressureLabel.Location = New System.Drawing.Point(868, 94)
        Rated_PressureLabel.Name = "Rated_PressureLabel"
        Rated_PressureLabel.Size = New System.Drawing.Size(100, 16)
        Rated_PressureLabel.TabIndex = 416
        Rated_PressureLabel.Text = "Rated Pressure:"
        '
        'LoacationLabel
        '
        LoacationLabel.AutoSize = True
        LoacationLabel.Location = New System.Drawing.Point(442, 94)
        LoacationLabel.Name = "LoacationLabel"
        LoacationLabel.Size = New System.Drawing.Size(60, 16)
        LoacationLabel.TabIndex = 417
        LoacationLabel.Text = "Location:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Location = New System.Drawing.Point(874, 125)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 418
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'Scheduled_Retire_DateLabel
        '
        Scheduled_Retire_DateLabel.AutoSize = True
        Scheduled_Retire_DateLabel.Location = New System.Drawing.Point(828, 183)
        Scheduled_Retire_DateLabel.Name = "Scheduled_Retire_DateLabel"
        Scheduled_Retire_DateLabel.Size = New System.Drawing.Size(140, 16)
        Scheduled_Retire_DateLabel.TabIndex = 419
        Scheduled_Retire_DateLabel.Text = "Scheduled Retire Date:"
        '
        'Hydro_Due_DateLabel
        '
        Hydro_Due_DateLabel.AutoSize = True
        Hydro_Due_DateLabel.Location = New System.Drawing.Point(866, 154)
        Hydro_Due_DateLabel.Name = "Hydro_Due_DateLabel"
        Hydro_Due_DateLabel.Size = New System.Drawing.Size(102, 16)
        Hydro_Due_DateLabel.TabIndex = 420
        Hydro_Due_DateLabel.Text = "Hydro Due Date:"
        '
        'LogNumberLabel
        '
        LogNumberLabel.AutoSize = True
        LogNumberLabel.Location = New System.Drawing.Point(972, 562)
        LogNumberLabel.Name = "LogNumberLabel"
        LogNumberLabel.Size = New System.Drawing.Size(82, 16)
        LogNumberLabel.TabIndex = 426
        LogNumberLabel.Text = "Log Number:"
        '
        'lblStation
        '
        lblStation.AutoSize = True
        lblStation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStation.Location = New System.Drawing.Point(879, 212)
        lblStation.Name = "lblStation"
        lblStation.Size = New System.Drawing.Size(53, 16)
        lblStation.TabIndex = 439
        lblStation.Text = "Station:"
        '
        'ScbaCylinderIDLabel
        '
        ScbaCylinderIDLabel.AutoSize = True
        ScbaCylinderIDLabel.Location = New System.Drawing.Point(947, 598)
        ScbaCylinderIDLabel.Name = "ScbaCylinderIDLabel"
        ScbaCylinderIDLabel.Size = New System.Drawing.Size(107, 16)
        ScbaCylinderIDLabel.TabIndex = 442
        ScbaCylinderIDLabel.Text = "Scba Cylinder ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(905, 627)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 443
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'CylincerMaintLogIDLabel
        '
        CylincerMaintLogIDLabel.AutoSize = True
        CylincerMaintLogIDLabel.Location = New System.Drawing.Point(628, 566)
        CylincerMaintLogIDLabel.Name = "CylincerMaintLogIDLabel"
        CylincerMaintLogIDLabel.Size = New System.Drawing.Size(133, 16)
        CylincerMaintLogIDLabel.TabIndex = 445
        CylincerMaintLogIDLabel.Text = "Cylincer Maint Log ID:"
        '
        'ScbaCylinderInventory_ScbaCylinderIDLabel
        '
        ScbaCylinderInventory_ScbaCylinderIDLabel.AutoSize = True
        ScbaCylinderInventory_ScbaCylinderIDLabel.Location = New System.Drawing.Point(515, 595)
        ScbaCylinderInventory_ScbaCylinderIDLabel.Name = "ScbaCylinderInventory_ScbaCylinderIDLabel"
        ScbaCylinderInventory_ScbaCylinderIDLabel.Size = New System.Drawing.Size(246, 16)
        ScbaCylinderInventory_ScbaCylinderIDLabel.TabIndex = 446
        ScbaCylinderInventory_ScbaCylinderIDLabel.Text = "Scba Cylinder Inventory Scba Cylinder ID:"
        '
        'Customers_CustomerIDLabel1
        '
        Customers_CustomerIDLabel1.AutoSize = True
        Customers_CustomerIDLabel1.Location = New System.Drawing.Point(612, 624)
        Customers_CustomerIDLabel1.Name = "Customers_CustomerIDLabel1"
        Customers_CustomerIDLabel1.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel1.TabIndex = 447
        Customers_CustomerIDLabel1.Text = "Customers Customer ID:"
        '
        'BarcodeLabel
        '
        BarcodeLabel.AutoSize = True
        BarcodeLabel.Location = New System.Drawing.Point(873, 241)
        BarcodeLabel.Name = "BarcodeLabel"
        BarcodeLabel.Size = New System.Drawing.Size(59, 16)
        BarcodeLabel.TabIndex = 448
        BarcodeLabel.Text = "Barcode:"
        '
        'EditCylinderNumberPic
        '
        Me.EditCylinderNumberPic.Image = My.Resources.Resources.edit5
        Me.EditCylinderNumberPic.Location = New System.Drawing.Point(601, 59)
        Me.EditCylinderNumberPic.Name = "EditCylinderNumberPic"
        Me.EditCylinderNumberPic.Size = New System.Drawing.Size(25, 24)
        Me.EditCylinderNumberPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditCylinderNumberPic.TabIndex = 425
        Me.EditCylinderNumberPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.EditCylinderNumberPic, "Edit Cylider Number")
        '
        'PicEditModelList
        '
        Me.PicEditModelList.Image = My.Resources.Resources.edit5
        Me.PicEditModelList.Location = New System.Drawing.Point(718, 149)
        Me.PicEditModelList.Name = "PicEditModelList"
        Me.PicEditModelList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditModelList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditModelList.TabIndex = 424
        Me.PicEditModelList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditModelList, "Edit Cylider Model List")
        '
        'PicEditManufacturerList
        '
        Me.PicEditManufacturerList.Image = My.Resources.Resources.edit5
        Me.PicEditManufacturerList.Location = New System.Drawing.Point(718, 119)
        Me.PicEditManufacturerList.Name = "PicEditManufacturerList"
        Me.PicEditManufacturerList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditManufacturerList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditManufacturerList.TabIndex = 423
        Me.PicEditManufacturerList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditManufacturerList, "Edit Cylider Manufacturer List")
        '
        'PicEditLocationList
        '
        Me.PicEditLocationList.Image = My.Resources.Resources.edit5
        Me.PicEditLocationList.Location = New System.Drawing.Point(718, 88)
        Me.PicEditLocationList.Name = "PicEditLocationList"
        Me.PicEditLocationList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditLocationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditLocationList.TabIndex = 422
        Me.PicEditLocationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditLocationList, "Edit Apparatus List")
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(60, 4)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 402
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Cylinder")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(105, 4)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 401
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Cylinder")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(15, 4)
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
        Me.PicPrint.Location = New System.Drawing.Point(149, 5)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 428
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Air Cylinder Inventory")
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(1101, 208)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 440
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Station List")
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
        'CylinderLabel
        '
        Me.CylinderLabel.AutoSize = True
        Me.CylinderLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CylinderLabel.Location = New System.Drawing.Point(513, 9)
        Me.CylinderLabel.Name = "CylinderLabel"
        Me.CylinderLabel.Size = New System.Drawing.Size(459, 29)
        Me.CylinderLabel.TabIndex = 403
        Me.CylinderLabel.Text = "SCBA Cylinder Inventory and Maintenance"
        '
        'TblScbaCylinderInventoryDataGridView
        '
        Me.TblScbaCylinderInventoryDataGridView.AllowUserToAddRows = False
        Me.TblScbaCylinderInventoryDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaCylinderInventoryDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaCylinderInventoryDataGridView.AllowUserToResizeRows = False
        Me.TblScbaCylinderInventoryDataGridView.AutoGenerateColumns = False
        Me.TblScbaCylinderInventoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblScbaCylinderInventoryDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaCylinderInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaCylinderInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CylinderNumberDataGridViewTextBoxColumn, Me.LoacationDataGridViewTextBoxColumn})
        Me.TblScbaCylinderInventoryDataGridView.DataSource = Me.ScbaCylinderInventoryBindingSource
        Me.TblScbaCylinderInventoryDataGridView.Location = New System.Drawing.Point(15, 70)
        Me.TblScbaCylinderInventoryDataGridView.MultiSelect = False
        Me.TblScbaCylinderInventoryDataGridView.Name = "TblScbaCylinderInventoryDataGridView"
        Me.TblScbaCylinderInventoryDataGridView.ReadOnly = True
        Me.TblScbaCylinderInventoryDataGridView.RowHeadersVisible = False
        Me.TblScbaCylinderInventoryDataGridView.RowHeadersWidth = 25
        Me.TblScbaCylinderInventoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaCylinderInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaCylinderInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaCylinderInventoryDataGridView.Size = New System.Drawing.Size(282, 685)
        Me.TblScbaCylinderInventoryDataGridView.TabIndex = 0
        '
        'CylinderNumberDataGridViewTextBoxColumn
        '
        Me.CylinderNumberDataGridViewTextBoxColumn.DataPropertyName = "CylinderNumber"
        Me.CylinderNumberDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.CylinderNumberDataGridViewTextBoxColumn.Name = "CylinderNumberDataGridViewTextBoxColumn"
        Me.CylinderNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.CylinderNumberDataGridViewTextBoxColumn.Width = 75
        '
        'LoacationDataGridViewTextBoxColumn
        '
        Me.LoacationDataGridViewTextBoxColumn.DataPropertyName = "Loacation"
        Me.LoacationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LoacationDataGridViewTextBoxColumn.Name = "LoacationDataGridViewTextBoxColumn"
        Me.LoacationDataGridViewTextBoxColumn.ReadOnly = True
        Me.LoacationDataGridViewTextBoxColumn.Width = 200
        '
        'ScbaCylinderInventoryBindingSource
        '
        Me.ScbaCylinderInventoryBindingSource.DataMember = "ScbaCylinderInventory"
        Me.ScbaCylinderInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblScbaCylinderMaintDataGridView
        '
        Me.TblScbaCylinderMaintDataGridView.AllowUserToAddRows = False
        Me.TblScbaCylinderMaintDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaCylinderMaintDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaCylinderMaintDataGridView.AllowUserToResizeRows = False
        Me.TblScbaCylinderMaintDataGridView.AutoGenerateColumns = False
        Me.TblScbaCylinderMaintDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblScbaCylinderMaintDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaCylinderMaintDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaCylinderMaintDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LogDateDataGridViewTextBoxColumn, Me.MaintItemDataGridViewTextBoxColumn, Me.WorkCompletedByDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn})
        Me.TblScbaCylinderMaintDataGridView.DataSource = Me.ScbaCylinderMaintBindingSource
        Me.TblScbaCylinderMaintDataGridView.Location = New System.Drawing.Point(6, 65)
        Me.TblScbaCylinderMaintDataGridView.MultiSelect = False
        Me.TblScbaCylinderMaintDataGridView.Name = "TblScbaCylinderMaintDataGridView"
        Me.TblScbaCylinderMaintDataGridView.ReadOnly = True
        Me.TblScbaCylinderMaintDataGridView.RowHeadersVisible = False
        Me.TblScbaCylinderMaintDataGridView.RowHeadersWidth = 25
        Me.TblScbaCylinderMaintDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaCylinderMaintDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaCylinderMaintDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaCylinderMaintDataGridView.Size = New System.Drawing.Size(1027, 392)
        Me.TblScbaCylinderMaintDataGridView.TabIndex = 411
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
        'ScbaCylinderMaintBindingSource
        '
        Me.ScbaCylinderMaintBindingSource.DataSource = Me.ScbaCylinderInventoryBindingSource
        Me.ScbaCylinderMaintBindingSource.DataMember = "fk_ScbaCylinderInventory_ScbaCylinderID"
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
        'ID_NumberTextBox
        '
        Me.ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "CylinderNumber", True))
        Me.ID_NumberTextBox.Location = New System.Drawing.Point(508, 60)
        Me.ID_NumberTextBox.Name = "ID_NumberTextBox"
        Me.ID_NumberTextBox.Size = New System.Drawing.Size(87, 23)
        Me.ID_NumberTextBox.TabIndex = 1
        '
        'ManufacturerComboBox
        '
        Me.ManufacturerComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufacturerComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufacturerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "Manufacturer", True))
        Me.ManufacturerComboBox.FormattingEnabled = True
        Me.ManufacturerComboBox.Location = New System.Drawing.Point(508, 119)
        Me.ManufacturerComboBox.Name = "ManufacturerComboBox"
        Me.ManufacturerComboBox.Size = New System.Drawing.Size(204, 24)
        Me.ManufacturerComboBox.TabIndex = 3
        '
        'ModelComboBox
        '
        Me.ModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "Model", True))
        Me.ModelComboBox.FormattingEnabled = True
        Me.ModelComboBox.Location = New System.Drawing.Point(508, 149)
        Me.ModelComboBox.Name = "ModelComboBox"
        Me.ModelComboBox.Size = New System.Drawing.Size(204, 24)
        Me.ModelComboBox.TabIndex = 4
        '
        'Serial_NumberTextBox
        '
        Me.Serial_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "SerialNumber", True))
        Me.Serial_NumberTextBox.Location = New System.Drawing.Point(508, 179)
        Me.Serial_NumberTextBox.Name = "Serial_NumberTextBox"
        Me.Serial_NumberTextBox.Size = New System.Drawing.Size(204, 23)
        Me.Serial_NumberTextBox.TabIndex = 5
        '
        'Cylinder_TypeComboBox
        '
        Me.Cylinder_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "CylinderType", True))
        Me.Cylinder_TypeComboBox.FormattingEnabled = True
        Me.Cylinder_TypeComboBox.Items.AddRange(New Object() {"Steel", "Aluminum", "Carbon Fiber"})
        Me.Cylinder_TypeComboBox.Location = New System.Drawing.Point(974, 60)
        Me.Cylinder_TypeComboBox.Name = "Cylinder_TypeComboBox"
        Me.Cylinder_TypeComboBox.Size = New System.Drawing.Size(121, 24)
        Me.Cylinder_TypeComboBox.TabIndex = 6
        '
        'Rated_PressureComboBox
        '
        Me.Rated_PressureComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "RatedPressure", True))
        Me.Rated_PressureComboBox.FormattingEnabled = True
        Me.Rated_PressureComboBox.Items.AddRange(New Object() {"2000 PSI", "2216 PSI", "4500 PSI", "5500 PSI", "6000 PSI"})
        Me.Rated_PressureComboBox.Location = New System.Drawing.Point(974, 91)
        Me.Rated_PressureComboBox.Name = "Rated_PressureComboBox"
        Me.Rated_PressureComboBox.Size = New System.Drawing.Size(121, 24)
        Me.Rated_PressureComboBox.TabIndex = 7
        '
        'LoacationComboBox
        '
        Me.LoacationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LoacationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LoacationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "Loacation", True))
        Me.LoacationComboBox.FormattingEnabled = True
        Me.LoacationComboBox.Location = New System.Drawing.Point(508, 89)
        Me.LoacationComboBox.Name = "LoacationComboBox"
        Me.LoacationComboBox.Size = New System.Drawing.Size(204, 24)
        Me.LoacationComboBox.TabIndex = 2
        '
        'Inservice_DateDateTimePicker
        '
        Me.Inservice_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaCylinderInventoryBindingSource, "InserviceDate", True)
        Me.Inservice_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Inservice_DateDateTimePicker.Location = New System.Drawing.Point(974, 121)
        Me.Inservice_DateDateTimePicker.Name = "Inservice_DateDateTimePicker"
        Me.Inservice_DateDateTimePicker.Size = New System.Drawing.Size(121, 23)
        Me.Inservice_DateDateTimePicker.TabIndex = 8
        '
        'Scheduled_Retire_DateDateTimePicker
        '
        Me.Scheduled_Retire_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaCylinderInventoryBindingSource, "ScheduledRetireDate", True)
        Me.Scheduled_Retire_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Scheduled_Retire_DateDateTimePicker.Location = New System.Drawing.Point(974, 179)
        Me.Scheduled_Retire_DateDateTimePicker.Name = "Scheduled_Retire_DateDateTimePicker"
        Me.Scheduled_Retire_DateDateTimePicker.Size = New System.Drawing.Size(121, 23)
        Me.Scheduled_Retire_DateDateTimePicker.TabIndex = 10
        '
        'Hydro_Due_DateDateTimePicker
        '
        Me.Hydro_Due_DateDateTimePicker.DataBindings.Add("Value", Me.ScbaCylinderInventoryBindingSource, "HydroDueDate", True)
        Me.Hydro_Due_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Hydro_Due_DateDateTimePicker.Location = New System.Drawing.Point(974, 150)
        Me.Hydro_Due_DateDateTimePicker.Name = "Hydro_Due_DateDateTimePicker"
        Me.Hydro_Due_DateDateTimePicker.Size = New System.Drawing.Size(121, 23)
        Me.Hydro_Due_DateDateTimePicker.TabIndex = 9
        '
        'CloseCylindersButton
        '
        Me.CloseCylindersButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CloseCylindersButton.Location = New System.Drawing.Point(1178, 188)
        Me.CloseCylindersButton.Name = "CloseCylindersButton"
        Me.CloseCylindersButton.Size = New System.Drawing.Size(161, 28)
        Me.CloseCylindersButton.TabIndex = 426
        Me.CloseCylindersButton.TabStop = False
        Me.CloseCylindersButton.Text = "Return to Air Packs"
        Me.CloseCylindersButton.UseVisualStyleBackColor = False
        '
        'AirCylinderPic
        '
        Me.AirCylinderPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AirCylinderPic.Image = CType(resources.GetObject("AirCylinderPic.Image"), System.Drawing.Image)
        Me.AirCylinderPic.Location = New System.Drawing.Point(1178, 25)
        Me.AirCylinderPic.Name = "AirCylinderPic"
        Me.AirCylinderPic.Size = New System.Drawing.Size(161, 161)
        Me.AirCylinderPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AirCylinderPic.TabIndex = 404
        Me.AirCylinderPic.TabStop = False
        '
        'LogNumberTextBox
        '
        Me.LogNumberTextBox.Location = New System.Drawing.Point(1060, 559)
        Me.LogNumberTextBox.Name = "LogNumberTextBox"
        Me.LogNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LogNumberTextBox.TabIndex = 427
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(153, 40)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 432
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(106, 40)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 431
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
        Me.lblAdd.TabIndex = 430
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
        Me.lblSave.TabIndex = 429
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StationComboBox
        '
        Me.StationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "Station", True))
        Me.StationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationComboBox.FormattingEnabled = True
        Me.StationComboBox.ItemHeight = 16
        Me.StationComboBox.Location = New System.Drawing.Point(938, 208)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(157, 24)
        Me.StationComboBox.TabIndex = 11
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 2000
        '
        'ScbaCylinderInventoryTableAdapter
        '
        Me.ScbaCylinderInventoryTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Me.ScbaCylinderInventoryTableAdapter
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Me.ScbaCylinderMaintTableAdapter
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
        'ScbaCylinderMaintTableAdapter
        '
        Me.ScbaCylinderMaintTableAdapter.ClearBeforeFill = True
        '
        'ScbaCylinderIDTextBox
        '
        Me.ScbaCylinderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "ScbaCylinderID", True))
        Me.ScbaCylinderIDTextBox.Location = New System.Drawing.Point(1060, 595)
        Me.ScbaCylinderIDTextBox.Name = "ScbaCylinderIDTextBox"
        Me.ScbaCylinderIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaCylinderIDTextBox.TabIndex = 443
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(1060, 624)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 444
        '
        'CylincerMaintLogIDTextBox
        '
        Me.CylincerMaintLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "CylincerMaintLogID", True))
        Me.CylincerMaintLogIDTextBox.Location = New System.Drawing.Point(767, 563)
        Me.CylincerMaintLogIDTextBox.Name = "CylincerMaintLogIDTextBox"
        Me.CylincerMaintLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CylincerMaintLogIDTextBox.TabIndex = 446
        '
        'ScbaCylinderInventory_ScbaCylinderIDTextBox
        '
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "ScbaCylinderInventory_ScbaCylinderID", True))
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.Location = New System.Drawing.Point(767, 592)
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.Name = "ScbaCylinderInventory_ScbaCylinderIDTextBox"
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.TabIndex = 447
        '
        'Customers_CustomerIDTextBox1
        '
        Me.Customers_CustomerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox1.Location = New System.Drawing.Point(767, 621)
        Me.Customers_CustomerIDTextBox1.Name = "Customers_CustomerIDTextBox1"
        Me.Customers_CustomerIDTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox1.TabIndex = 448
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderInventoryBindingSource, "Barcode", True))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(938, 238)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(222, 23)
        Me.BarcodeTextBox.TabIndex = 12
        '
        'ScbaTabControl
        '
        Me.ScbaTabControl.Controls.Add(Me.TabPage1)
        Me.ScbaTabControl.Controls.Add(Me.TabPage2)
        Me.ScbaTabControl.Location = New System.Drawing.Point(305, 267)
        Me.ScbaTabControl.Name = "ScbaTabControl"
        Me.ScbaTabControl.SelectedIndex = 0
        Me.ScbaTabControl.Size = New System.Drawing.Size(1047, 488)
        Me.ScbaTabControl.TabIndex = 449
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TblScbaCylinderMaintDataGridView)
        Me.TabPage1.Controls.Add(Me.PicAddMaintenance)
        Me.TabPage1.Controls.Add(Me.PicDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.lblAddMaintenance)
        Me.TabPage1.Controls.Add(Me.lblDeleteMaintenance)
        Me.TabPage1.Controls.Add(Me.PicPrintMaintenance)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1039, 459)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Maintenance"
        Me.TabPage1.UseVisualStyleBackColor = True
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(70, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 422
        Me.Label3.Text = "Print"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.TabPage2.Size = New System.Drawing.Size(1039, 459)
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
        'frmScbaCylinder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1364, 771)
        Me.Controls.Add(Me.ScbaTabControl)
        Me.Controls.Add(BarcodeLabel)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel1)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox1)
        Me.Controls.Add(ScbaCylinderInventory_ScbaCylinderIDLabel)
        Me.Controls.Add(Me.ScbaCylinderInventory_ScbaCylinderIDTextBox)
        Me.Controls.Add(CylincerMaintLogIDLabel)
        Me.Controls.Add(Me.CylincerMaintLogIDTextBox)
        Me.Controls.Add(Me.TblScbaCylinderInventoryDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaCylinderIDLabel)
        Me.Controls.Add(Me.ScbaCylinderIDTextBox)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(Me.StationComboBox)
        Me.Controls.Add(lblStation)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.CloseCylindersButton)
        Me.Controls.Add(Me.EditCylinderNumberPic)
        Me.Controls.Add(Me.PicEditModelList)
        Me.Controls.Add(Me.PicEditManufacturerList)
        Me.Controls.Add(Me.PicEditLocationList)
        Me.Controls.Add(Hydro_Due_DateLabel)
        Me.Controls.Add(Me.Hydro_Due_DateDateTimePicker)
        Me.Controls.Add(Scheduled_Retire_DateLabel)
        Me.Controls.Add(Me.Scheduled_Retire_DateDateTimePicker)
        Me.Controls.Add(Inservice_DateLabel)
        Me.Controls.Add(Me.Inservice_DateDateTimePicker)
        Me.Controls.Add(LoacationLabel)
        Me.Controls.Add(Me.LoacationComboBox)
        Me.Controls.Add(Rated_PressureLabel)
        Me.Controls.Add(Me.Rated_PressureComboBox)
        Me.Controls.Add(Cylinder_TypeLabel)
        Me.Controls.Add(Me.Cylinder_TypeComboBox)
        Me.Controls.Add(Serial_NumberLabel)
        Me.Controls.Add(Me.Serial_NumberTextBox)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelComboBox)
        Me.Controls.Add(ManufacturerLabel)
        Me.Controls.Add(Me.ManufacturerComboBox)
        Me.Controls.Add(ID_NumberLabel)
        Me.Controls.Add(Me.ID_NumberTextBox)
        Me.Controls.Add(Me.AirCylinderPic)
        Me.Controls.Add(Me.CylinderLabel)
        Me.Controls.Add(LogNumberLabel)
        Me.Controls.Add(Me.LogNumberTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScbaCylinder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SCBA Cylinder Inventory and Maintenance"
        CType(Me.EditCylinderNumberPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditManufacturerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditLocationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaCylinderInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaCylinderInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaCylinderMaintDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaCylinderMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        CType(Me.AirCylinderPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScbaTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CylinderLabel As Label
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents AirCylinderPic As PictureBox
    Friend WithEvents TblScbaCylinderInventoryDataGridView As DataGridView
    Friend WithEvents TblScbaCylinderMaintDataGridView As DataGridView
    Friend WithEvents ID_NumberTextBox As TextBox
    Friend WithEvents ManufacturerComboBox As ComboBox
    Friend WithEvents ModelComboBox As ComboBox
    Friend WithEvents Serial_NumberTextBox As TextBox
    Friend WithEvents Cylinder_TypeComboBox As ComboBox
    Friend WithEvents Rated_PressureComboBox As ComboBox
    Friend WithEvents LoacationComboBox As ComboBox
    Friend WithEvents Inservice_DateDateTimePicker As DateTimePicker
    Friend WithEvents Scheduled_Retire_DateDateTimePicker As DateTimePicker
    Friend WithEvents Hydro_Due_DateDateTimePicker As DateTimePicker
    Friend WithEvents EditCylinderNumberPic As PictureBox
    Friend WithEvents PicEditModelList As PictureBox
    Friend WithEvents PicEditManufacturerList As PictureBox
    Friend WithEvents PicEditLocationList As PictureBox
    Friend WithEvents CloseCylindersButton As Button
    Friend WithEvents LogNumberTextBox As TextBox
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents lblPrint As Label
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents PicEditStationList As PictureBox
    Friend WithEvents StationComboBox As ComboBox
    Friend WithEvents LoadTimer As Timer
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents ScbaCylinderInventoryBindingSource As BindingSource
    Friend WithEvents ScbaCylinderInventoryTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.ScbaCylinderInventoryTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaCylinderMaintTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.ScbaCylinderMaintTableAdapter
    Friend WithEvents ScbaCylinderIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents ScbaCylinderMaintBindingSource As BindingSource
    Friend WithEvents CylincerMaintLogIDTextBox As TextBox
    Friend WithEvents ScbaCylinderInventory_ScbaCylinderIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox1 As TextBox
    Friend WithEvents CylinderNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LoacationDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LogDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MaintItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WorkCompletedByDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents ScbaTabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents PicAddMaintenance As PictureBox
    Friend WithEvents PicDeleteMaintenance As PictureBox
    Friend WithEvents lblAddMaintenance As Label
    Friend WithEvents lblDeleteMaintenance As Label
    Friend WithEvents PicPrintMaintenance As PictureBox
    Friend WithEvents Label3 As Label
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
End Class
