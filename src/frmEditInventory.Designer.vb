<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditInventory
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
        Dim Inventory_NumberLabel As System.Windows.Forms.Label
        Dim Inventory_ItemLabel1 As System.Windows.Forms.Label
        Dim ManufactureLabel As System.Windows.Forms.Label
        Dim Model_NumberLabel As System.Windows.Forms.Label
        Dim Serial_NumberLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim Date_ManufacturedLabel As System.Windows.Forms.Label
        Dim Expiration_DateLabel As System.Windows.Forms.Label
        Dim QuantityLabel As System.Windows.Forms.Label
        Dim DisableAlarmLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim EquipmentIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim EquipmentLocation_LocationIDLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditInventory))
        Me.Inventory_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Inventory_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.ManufactureComboBox = New System.Windows.Forms.ComboBox()
        Me.ModelComboBox = New System.Windows.Forms.ComboBox()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.InserviceDate = New System.Windows.Forms.DateTimePicker()
        Me.SizeComboBox = New System.Windows.Forms.ComboBox()
        Me.DateManufactured = New System.Windows.Forms.DateTimePicker()
        Me.ExpirationDate = New System.Windows.Forms.DateTimePicker()
        Me.PicSaveInventory = New System.Windows.Forms.PictureBox()
        Me.CompartmentComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditCompartmentList = New System.Windows.Forms.PictureBox()
        Me.PicEditModelList = New System.Windows.Forms.PictureBox()
        Me.PucEditItemList = New System.Windows.Forms.PictureBox()
        Me.PicEditManufactureList = New System.Windows.Forms.PictureBox()
        Me.PicSizeList = New System.Windows.Forms.PictureBox()
        Me.lblCompartment = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DeleteManufacturedDate = New System.Windows.Forms.PictureBox()
        Me.DeleteInserviceDate = New System.Windows.Forms.PictureBox()
        Me.DeleteExporationDate = New System.Windows.Forms.PictureBox()
        Me.PicAddInventory = New System.Windows.Forms.PictureBox()
        Me.QuantityNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DateManufacturedTextBox = New System.Windows.Forms.TextBox()
        Me.InserviceDateTextBox = New System.Windows.Forms.TextBox()
        Me.ExpirationDateTextBox = New System.Windows.Forms.TextBox()
        Me.lblAddInventory = New System.Windows.Forms.Label()
        Me.lblSaveLocation = New System.Windows.Forms.Label()
        Me.DisableAlarmCheckBox = New System.Windows.Forms.CheckBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.PersonalInventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.EquipmentLocationIDTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Inventory_NumberLabel = New System.Windows.Forms.Label()
        Inventory_ItemLabel1 = New System.Windows.Forms.Label()
        ManufactureLabel = New System.Windows.Forms.Label()
        Model_NumberLabel = New System.Windows.Forms.Label()
        Serial_NumberLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        Date_ManufacturedLabel = New System.Windows.Forms.Label()
        Expiration_DateLabel = New System.Windows.Forms.Label()
        QuantityLabel = New System.Windows.Forms.Label()
        DisableAlarmLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        EquipmentIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        EquipmentLocation_LocationIDLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCompartmentList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PucEditItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditManufactureList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSizeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteManufacturedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteInserviceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteExporationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuantityNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Inventory_NumberLabel
        '
        Inventory_NumberLabel.AutoSize = True
        Inventory_NumberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Inventory_NumberLabel.Location = New System.Drawing.Point(10, 116)
        Inventory_NumberLabel.Name = "Inventory_NumberLabel"
        Inventory_NumberLabel.Size = New System.Drawing.Size(174, 16)
        Inventory_NumberLabel.TabIndex = 5
        Inventory_NumberLabel.Text = "Inventory Number / Barcode:"
        '
        'Inventory_ItemLabel1
        '
        Inventory_ItemLabel1.AutoSize = True
        Inventory_ItemLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Inventory_ItemLabel1.Location = New System.Drawing.Point(88, 145)
        Inventory_ItemLabel1.Name = "Inventory_ItemLabel1"
        Inventory_ItemLabel1.Size = New System.Drawing.Size(96, 16)
        Inventory_ItemLabel1.TabIndex = 7
        Inventory_ItemLabel1.Text = "Inventory Item:"
        '
        'ManufactureLabel
        '
        ManufactureLabel.AutoSize = True
        ManufactureLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ManufactureLabel.Location = New System.Drawing.Point(98, 175)
        ManufactureLabel.Name = "ManufactureLabel"
        ManufactureLabel.Size = New System.Drawing.Size(84, 16)
        ManufactureLabel.TabIndex = 8
        ManufactureLabel.Text = "Manufacture:"
        '
        'Model_NumberLabel
        '
        Model_NumberLabel.AutoSize = True
        Model_NumberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Model_NumberLabel.Location = New System.Drawing.Point(132, 205)
        Model_NumberLabel.Name = "Model_NumberLabel"
        Model_NumberLabel.Size = New System.Drawing.Size(47, 16)
        Model_NumberLabel.TabIndex = 9
        Model_NumberLabel.Text = "Model:"
        '
        'Serial_NumberLabel
        '
        Serial_NumberLabel.AutoSize = True
        Serial_NumberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Serial_NumberLabel.Location = New System.Drawing.Point(86, 235)
        Serial_NumberLabel.Name = "Serial_NumberLabel"
        Serial_NumberLabel.Size = New System.Drawing.Size(95, 16)
        Serial_NumberLabel.TabIndex = 10
        Serial_NumberLabel.Text = "Serial Number:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Inservice_DateLabel.Location = New System.Drawing.Point(85, 374)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 12
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SizeLabel.Location = New System.Drawing.Point(144, 264)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(37, 16)
        SizeLabel.TabIndex = 14
        SizeLabel.Text = "Size:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CostLabel.Location = New System.Drawing.Point(143, 296)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(49, 16)
        CostLabel.TabIndex = 16
        CostLabel.Text = "Cost: $"
        '
        'Date_ManufacturedLabel
        '
        Date_ManufacturedLabel.AutoSize = True
        Date_ManufacturedLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Date_ManufacturedLabel.Location = New System.Drawing.Point(58, 403)
        Date_ManufacturedLabel.Name = "Date_ManufacturedLabel"
        Date_ManufacturedLabel.Size = New System.Drawing.Size(121, 16)
        Date_ManufacturedLabel.TabIndex = 18
        Date_ManufacturedLabel.Text = "Date Manufactured:"
        '
        'Expiration_DateLabel
        '
        Expiration_DateLabel.AutoSize = True
        Expiration_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Expiration_DateLabel.Location = New System.Drawing.Point(80, 432)
        Expiration_DateLabel.Name = "Expiration_DateLabel"
        Expiration_DateLabel.Size = New System.Drawing.Size(99, 16)
        Expiration_DateLabel.TabIndex = 20
        Expiration_DateLabel.Text = "Expiration Date:"
        '
        'QuantityLabel
        '
        QuantityLabel.AutoSize = True
        QuantityLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        QuantityLabel.Location = New System.Drawing.Point(120, 324)
        QuantityLabel.Name = "QuantityLabel"
        QuantityLabel.Size = New System.Drawing.Size(60, 16)
        QuantityLabel.TabIndex = 306
        QuantityLabel.Text = "Quantity:"
        '
        'DisableAlarmLabel
        '
        DisableAlarmLabel.AutoSize = True
        DisableAlarmLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DisableAlarmLabel.Location = New System.Drawing.Point(86, 546)
        DisableAlarmLabel.Name = "DisableAlarmLabel"
        DisableAlarmLabel.Size = New System.Drawing.Size(91, 16)
        DisableAlarmLabel.TabIndex = 425
        DisableAlarmLabel.Text = "Disable Alerts:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(68, 665)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 427
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'EquipmentIDLabel
        '
        EquipmentIDLabel.AutoSize = True
        EquipmentIDLabel.Location = New System.Drawing.Point(114, 639)
        EquipmentIDLabel.Name = "EquipmentIDLabel"
        EquipmentIDLabel.Size = New System.Drawing.Size(74, 13)
        EquipmentIDLabel.TabIndex = 428
        EquipmentIDLabel.Text = "Equipment ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(30, 691)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(158, 13)
        MemberInformation_MemberIDLabel.TabIndex = 429
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(68, 726)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(119, 16)
        Label1.TabIndex = 431
        Label1.Text = "Personal Inventory:"
        '
        'EquipmentLocation_LocationIDLabel
        '
        EquipmentLocation_LocationIDLabel.AutoSize = True
        EquipmentLocation_LocationIDLabel.Location = New System.Drawing.Point(26, 613)
        EquipmentLocation_LocationIDLabel.Name = "EquipmentLocation_LocationIDLabel"
        EquipmentLocation_LocationIDLabel.Size = New System.Drawing.Size(162, 13)
        EquipmentLocation_LocationIDLabel.TabIndex = 433
        EquipmentLocation_LocationIDLabel.Text = "Equipment Location Location ID:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.Location = New System.Drawing.Point(103, 466)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(74, 16)
        NotesLabel.TabIndex = 434
        NotesLabel.Text = "Comments:"
        '
        'Inventory_NumberTextBox
        '
        Me.Inventory_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryNumber", True))
        Me.Inventory_NumberTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inventory_NumberTextBox.Location = New System.Drawing.Point(190, 113)
        Me.Inventory_NumberTextBox.Name = "Inventory_NumberTextBox"
        Me.Inventory_NumberTextBox.Size = New System.Drawing.Size(197, 23)
        Me.Inventory_NumberTextBox.TabIndex = 1
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Inventory_ItemComboBox
        '
        Me.Inventory_ItemComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Inventory_ItemComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Inventory_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryItem", True))
        Me.Inventory_ItemComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inventory_ItemComboBox.FormattingEnabled = True
        Me.Inventory_ItemComboBox.Location = New System.Drawing.Point(190, 142)
        Me.Inventory_ItemComboBox.Name = "Inventory_ItemComboBox"
        Me.Inventory_ItemComboBox.Size = New System.Drawing.Size(197, 24)
        Me.Inventory_ItemComboBox.TabIndex = 2
        '
        'ManufactureComboBox
        '
        Me.ManufactureComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufactureComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufactureComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Manufacturer", True))
        Me.ManufactureComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufactureComboBox.FormattingEnabled = True
        Me.ManufactureComboBox.Location = New System.Drawing.Point(190, 172)
        Me.ManufactureComboBox.Name = "ManufactureComboBox"
        Me.ManufactureComboBox.Size = New System.Drawing.Size(197, 24)
        Me.ManufactureComboBox.TabIndex = 3
        '
        'ModelComboBox
        '
        Me.ModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ModelNumber", True))
        Me.ModelComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelComboBox.FormattingEnabled = True
        Me.ModelComboBox.Location = New System.Drawing.Point(190, 202)
        Me.ModelComboBox.Name = "ModelComboBox"
        Me.ModelComboBox.Size = New System.Drawing.Size(197, 24)
        Me.ModelComboBox.TabIndex = 4
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(190, 232)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(197, 23)
        Me.SerialNumberTextBox.TabIndex = 5
        '
        'InserviceDate
        '
        Me.InserviceDate.DataBindings.Add("Value", Me.InventoryBindingSource, "InserviceDate", True)
        Me.InserviceDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InserviceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.InserviceDate.Location = New System.Drawing.Point(190, 369)
        Me.InserviceDate.Name = "InserviceDate"
        Me.InserviceDate.Size = New System.Drawing.Size(114, 23)
        Me.InserviceDate.TabIndex = 10
        '
        'SizeComboBox
        '
        Me.SizeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SizeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SizeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Size", True))
        Me.SizeComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeComboBox.FormattingEnabled = True
        Me.SizeComboBox.Location = New System.Drawing.Point(190, 261)
        Me.SizeComboBox.Name = "SizeComboBox"
        Me.SizeComboBox.Size = New System.Drawing.Size(197, 24)
        Me.SizeComboBox.TabIndex = 6
        '
        'DateManufactured
        '
        Me.DateManufactured.DataBindings.Add("Value", Me.InventoryBindingSource, "DateManufactured", True)
        Me.DateManufactured.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateManufactured.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateManufactured.Location = New System.Drawing.Point(190, 398)
        Me.DateManufactured.Name = "DateManufactured"
        Me.DateManufactured.Size = New System.Drawing.Size(114, 23)
        Me.DateManufactured.TabIndex = 9
        '
        'ExpirationDate
        '
        Me.ExpirationDate.DataBindings.Add("Value", Me.InventoryBindingSource, "ExpirationDate", True)
        Me.ExpirationDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpirationDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExpirationDate.Location = New System.Drawing.Point(190, 427)
        Me.ExpirationDate.Name = "ExpirationDate"
        Me.ExpirationDate.Size = New System.Drawing.Size(114, 23)
        Me.ExpirationDate.TabIndex = 11
        '
        'PicSaveInventory
        '
        Me.PicSaveInventory.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSaveInventory.Location = New System.Drawing.Point(8, 5)
        Me.PicSaveInventory.Name = "PicSaveInventory"
        Me.PicSaveInventory.Size = New System.Drawing.Size(28, 28)
        Me.PicSaveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveInventory.TabIndex = 304
        Me.PicSaveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveInventory, "Save Changes")
        '
        'CompartmentComboBox
        '
        Me.CompartmentComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CompartmentComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CompartmentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Compartment", True))
        Me.CompartmentComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompartmentComboBox.FormattingEnabled = True
        Me.CompartmentComboBox.Location = New System.Drawing.Point(190, 83)
        Me.CompartmentComboBox.Name = "CompartmentComboBox"
        Me.CompartmentComboBox.Size = New System.Drawing.Size(197, 24)
        Me.CompartmentComboBox.TabIndex = 0
        Me.CompartmentComboBox.Visible = False
        '
        'PicEditCompartmentList
        '
        Me.PicEditCompartmentList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditCompartmentList.Location = New System.Drawing.Point(393, 83)
        Me.PicEditCompartmentList.Name = "PicEditCompartmentList"
        Me.PicEditCompartmentList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCompartmentList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCompartmentList.TabIndex = 309
        Me.PicEditCompartmentList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditCompartmentList, "Edit Compartment List")
        '
        'PicEditModelList
        '
        Me.PicEditModelList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditModelList.Location = New System.Drawing.Point(393, 202)
        Me.PicEditModelList.Name = "PicEditModelList"
        Me.PicEditModelList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditModelList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditModelList.TabIndex = 310
        Me.PicEditModelList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditModelList, "Edit Model Number List")
        '
        'PucEditItemList
        '
        Me.PucEditItemList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PucEditItemList.Location = New System.Drawing.Point(393, 142)
        Me.PucEditItemList.Name = "PucEditItemList"
        Me.PucEditItemList.Size = New System.Drawing.Size(25, 24)
        Me.PucEditItemList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PucEditItemList.TabIndex = 311
        Me.PucEditItemList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PucEditItemList, "Edit Inventory List")
        '
        'PicEditManufactureList
        '
        Me.PicEditManufactureList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditManufactureList.Location = New System.Drawing.Point(393, 172)
        Me.PicEditManufactureList.Name = "PicEditManufactureList"
        Me.PicEditManufactureList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditManufactureList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditManufactureList.TabIndex = 312
        Me.PicEditManufactureList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditManufactureList, "Edit Manufacture List")
        '
        'PicSizeList
        '
        Me.PicSizeList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicSizeList.Location = New System.Drawing.Point(393, 261)
        Me.PicSizeList.Name = "PicSizeList"
        Me.PicSizeList.Size = New System.Drawing.Size(25, 24)
        Me.PicSizeList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSizeList.TabIndex = 313
        Me.PicSizeList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSizeList, "Edit Size List")
        '
        'lblCompartment
        '
        Me.lblCompartment.AutoSize = True
        Me.lblCompartment.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompartment.Location = New System.Drawing.Point(93, 86)
        Me.lblCompartment.Name = "lblCompartment"
        Me.lblCompartment.Size = New System.Drawing.Size(91, 16)
        Me.lblCompartment.TabIndex = 382
        Me.lblCompartment.Text = "Compartment:"
        Me.lblCompartment.Visible = False
        '
        'DeleteManufacturedDate
        '
        Me.DeleteManufacturedDate.Image = CType(resources.GetObject("DeleteManufacturedDate.Image"), System.Drawing.Image)
        Me.DeleteManufacturedDate.Location = New System.Drawing.Point(310, 400)
        Me.DeleteManufacturedDate.Name = "DeleteManufacturedDate"
        Me.DeleteManufacturedDate.Size = New System.Drawing.Size(20, 21)
        Me.DeleteManufacturedDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteManufacturedDate.TabIndex = 386
        Me.DeleteManufacturedDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DeleteManufacturedDate, "Delete Manufactured Date")
        '
        'DeleteInserviceDate
        '
        Me.DeleteInserviceDate.Image = CType(resources.GetObject("DeleteInserviceDate.Image"), System.Drawing.Image)
        Me.DeleteInserviceDate.Location = New System.Drawing.Point(310, 369)
        Me.DeleteInserviceDate.Name = "DeleteInserviceDate"
        Me.DeleteInserviceDate.Size = New System.Drawing.Size(20, 21)
        Me.DeleteInserviceDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteInserviceDate.TabIndex = 387
        Me.DeleteInserviceDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DeleteInserviceDate, "Delete Inservice Date")
        '
        'DeleteExporationDate
        '
        Me.DeleteExporationDate.Image = CType(resources.GetObject("DeleteExporationDate.Image"), System.Drawing.Image)
        Me.DeleteExporationDate.Location = New System.Drawing.Point(310, 425)
        Me.DeleteExporationDate.Name = "DeleteExporationDate"
        Me.DeleteExporationDate.Size = New System.Drawing.Size(20, 21)
        Me.DeleteExporationDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteExporationDate.TabIndex = 388
        Me.DeleteExporationDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DeleteExporationDate, "Delete Expiration Date")
        '
        'PicAddInventory
        '
        Me.PicAddInventory.Image = CType(resources.GetObject("PicAddInventory.Image"), System.Drawing.Image)
        Me.PicAddInventory.Location = New System.Drawing.Point(42, 5)
        Me.PicAddInventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAddInventory.Name = "PicAddInventory"
        Me.PicAddInventory.Size = New System.Drawing.Size(29, 28)
        Me.PicAddInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddInventory.TabIndex = 420
        Me.PicAddInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddInventory, "Add New Inventory Item")
        Me.PicAddInventory.Visible = False
        '
        'QuantityNumericUpDown
        '
        Me.QuantityNumericUpDown.DataBindings.Add("Value", Me.InventoryBindingSource, "Quantity", True)
        Me.QuantityNumericUpDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityNumericUpDown.Location = New System.Drawing.Point(190, 322)
        Me.QuantityNumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.QuantityNumericUpDown.Name = "QuantityNumericUpDown"
        Me.QuantityNumericUpDown.Size = New System.Drawing.Size(87, 23)
        Me.QuantityNumericUpDown.TabIndex = 8
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.InventoryBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostNumericUpDown.Location = New System.Drawing.Point(190, 294)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CostNumericUpDown.Size = New System.Drawing.Size(87, 23)
        Me.CostNumericUpDown.TabIndex = 7
        Me.CostNumericUpDown.ThousandsSeparator = True
        '
        'DateManufacturedTextBox
        '
        Me.DateManufacturedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "DateManufactured", True))
        Me.DateManufacturedTextBox.Location = New System.Drawing.Point(190, 398)
        Me.DateManufacturedTextBox.Name = "DateManufacturedTextBox"
        Me.DateManufacturedTextBox.Size = New System.Drawing.Size(94, 20)
        Me.DateManufacturedTextBox.TabIndex = 389
        '
        'InserviceDateTextBox
        '
        Me.InserviceDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InserviceDate", True))
        Me.InserviceDateTextBox.Location = New System.Drawing.Point(190, 372)
        Me.InserviceDateTextBox.Name = "InserviceDateTextBox"
        Me.InserviceDateTextBox.Size = New System.Drawing.Size(94, 20)
        Me.InserviceDateTextBox.TabIndex = 390
        '
        'ExpirationDateTextBox
        '
        Me.ExpirationDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ExpirationDate", True))
        Me.ExpirationDateTextBox.Location = New System.Drawing.Point(190, 428)
        Me.ExpirationDateTextBox.Name = "ExpirationDateTextBox"
        Me.ExpirationDateTextBox.Size = New System.Drawing.Size(94, 20)
        Me.ExpirationDateTextBox.TabIndex = 391
        '
        'lblAddInventory
        '
        Me.lblAddInventory.AutoSize = True
        Me.lblAddInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblAddInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddInventory.ForeColor = System.Drawing.Color.Black
        Me.lblAddInventory.Location = New System.Drawing.Point(42, 34)
        Me.lblAddInventory.Name = "lblAddInventory"
        Me.lblAddInventory.Size = New System.Drawing.Size(26, 13)
        Me.lblAddInventory.TabIndex = 421
        Me.lblAddInventory.Text = "Add"
        Me.lblAddInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAddInventory.Visible = False
        '
        'lblSaveLocation
        '
        Me.lblSaveLocation.AutoSize = True
        Me.lblSaveLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveLocation.ForeColor = System.Drawing.Color.Black
        Me.lblSaveLocation.Location = New System.Drawing.Point(5, 34)
        Me.lblSaveLocation.Name = "lblSaveLocation"
        Me.lblSaveLocation.Size = New System.Drawing.Size(31, 13)
        Me.lblSaveLocation.TabIndex = 425
        Me.lblSaveLocation.Text = "Save"
        Me.lblSaveLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DisableAlarmCheckBox
        '
        Me.DisableAlarmCheckBox.DataBindings.Add("Checked", Me.InventoryBindingSource, "DisableAlarm", True)
        Me.DisableAlarmCheckBox.Location = New System.Drawing.Point(188, 543)
        Me.DisableAlarmCheckBox.Name = "DisableAlarmCheckBox"
        Me.DisableAlarmCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.DisableAlarmCheckBox.TabIndex = 426
        Me.DisableAlarmCheckBox.UseVisualStyleBackColor = True
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(194, 662)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 428
        '
        'EquipmentIDTextBox
        '
        Me.EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentID", True))
        Me.EquipmentIDTextBox.Location = New System.Drawing.Point(194, 636)
        Me.EquipmentIDTextBox.Name = "EquipmentIDTextBox"
        Me.EquipmentIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EquipmentIDTextBox.TabIndex = 429
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(194, 688)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 430
        '
        'PersonalInventoryCheckBox
        '
        Me.PersonalInventoryCheckBox.DataBindings.Add("Checked", Me.InventoryBindingSource, "PersonalInventory", True)
        Me.PersonalInventoryCheckBox.Location = New System.Drawing.Point(194, 723)
        Me.PersonalInventoryCheckBox.Name = "PersonalInventoryCheckBox"
        Me.PersonalInventoryCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.PersonalInventoryCheckBox.TabIndex = 432
        Me.PersonalInventoryCheckBox.UseVisualStyleBackColor = True
        '
        'EquipmentLocationIDTextBox
        '
        Me.EquipmentLocationIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentLocation_LocationID", True))
        Me.EquipmentLocationIDTextBox.Location = New System.Drawing.Point(194, 610)
        Me.EquipmentLocationIDTextBox.Name = "EquipmentLocationIDTextBox"
        Me.EquipmentLocationIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EquipmentLocationIDTextBox.TabIndex = 434
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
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
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Notes", True))
        Me.NotesTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.Location = New System.Drawing.Point(190, 466)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(228, 67)
        Me.NotesTextBox.TabIndex = 435
        '
        'frmEditInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(438, 599)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(EquipmentLocation_LocationIDLabel)
        Me.Controls.Add(Me.EquipmentLocationIDTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.PersonalInventoryCheckBox)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(EquipmentIDLabel)
        Me.Controls.Add(Me.EquipmentIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(DisableAlarmLabel)
        Me.Controls.Add(Me.DisableAlarmCheckBox)
        Me.Controls.Add(Me.lblSaveLocation)
        Me.Controls.Add(Me.PicAddInventory)
        Me.Controls.Add(Me.lblAddInventory)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(Me.DeleteExporationDate)
        Me.Controls.Add(Me.DeleteInserviceDate)
        Me.Controls.Add(Me.DeleteManufacturedDate)
        Me.Controls.Add(Me.QuantityNumericUpDown)
        Me.Controls.Add(Me.lblCompartment)
        Me.Controls.Add(Me.PicSizeList)
        Me.Controls.Add(Me.PicEditManufactureList)
        Me.Controls.Add(Me.PucEditItemList)
        Me.Controls.Add(Me.PicEditModelList)
        Me.Controls.Add(Me.PicEditCompartmentList)
        Me.Controls.Add(QuantityLabel)
        Me.Controls.Add(Me.CompartmentComboBox)
        Me.Controls.Add(Me.PicSaveInventory)
        Me.Controls.Add(Expiration_DateLabel)
        Me.Controls.Add(Me.ExpirationDate)
        Me.Controls.Add(Date_ManufacturedLabel)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(SizeLabel)
        Me.Controls.Add(Me.SizeComboBox)
        Me.Controls.Add(Inservice_DateLabel)
        Me.Controls.Add(Me.InserviceDate)
        Me.Controls.Add(Serial_NumberLabel)
        Me.Controls.Add(Me.SerialNumberTextBox)
        Me.Controls.Add(Model_NumberLabel)
        Me.Controls.Add(Me.ModelComboBox)
        Me.Controls.Add(ManufactureLabel)
        Me.Controls.Add(Me.ManufactureComboBox)
        Me.Controls.Add(Inventory_ItemLabel1)
        Me.Controls.Add(Me.Inventory_ItemComboBox)
        Me.Controls.Add(Inventory_NumberLabel)
        Me.Controls.Add(Me.Inventory_NumberTextBox)
        Me.Controls.Add(Me.InserviceDateTextBox)
        Me.Controls.Add(Me.ExpirationDateTextBox)
        Me.Controls.Add(Me.DateManufactured)
        Me.Controls.Add(Me.DateManufacturedTextBox)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Inventory"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCompartmentList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PucEditItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditManufactureList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSizeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteManufacturedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteInserviceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteExporationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Inventory_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Inventory_ItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ManufactureComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InserviceDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents SizeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateManufactured As System.Windows.Forms.DateTimePicker
    Friend WithEvents ExpirationDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents PicSaveInventory As System.Windows.Forms.PictureBox
    Friend WithEvents CompartmentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PicEditCompartmentList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditModelList As System.Windows.Forms.PictureBox
    Friend WithEvents PucEditItemList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditManufactureList As System.Windows.Forms.PictureBox
    Friend WithEvents PicSizeList As System.Windows.Forms.PictureBox
    Friend WithEvents lblCompartment As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents QuantityNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CostNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeleteManufacturedDate As System.Windows.Forms.PictureBox
    Friend WithEvents DeleteInserviceDate As System.Windows.Forms.PictureBox
    Friend WithEvents DeleteExporationDate As System.Windows.Forms.PictureBox
    Friend WithEvents DateManufacturedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InserviceDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpirationDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PicAddInventory As System.Windows.Forms.PictureBox
    Friend WithEvents lblAddInventory As Label
    Friend WithEvents lblSaveLocation As Label
    Friend WithEvents DisableAlarmCheckBox As CheckBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents InventoryTableAdapter As DataDemonDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents EquipmentIDTextBox As TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
    Friend WithEvents PersonalInventoryCheckBox As CheckBox
    Friend WithEvents EquipmentLocationIDTextBox As TextBox
    Friend WithEvents NotesTextBox As TextBox
End Class
