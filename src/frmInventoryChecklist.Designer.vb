<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventoryChecklist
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventoryChecklist))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.Checked = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersCustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManufacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModelNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.lblItemCount = New System.Windows.Forms.Label()
        Me.CompartmentComboBox = New System.Windows.Forms.ComboBox()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.lblCompartment = New System.Windows.Forms.Label()
        Me.MemberComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.NewChecklistComboBox = New System.Windows.Forms.ComboBox()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScannedInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScannedInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScannedInventoryTableAdapter()
        Me.lblTimeStamp = New System.Windows.Forms.Label()
        Me.FocusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ScanResultTextBox = New System.Windows.Forms.TextBox()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScannedInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LocationComboBox
        '
        Me.LocationComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationComboBox.FormattingEnabled = True
        Me.LocationComboBox.Location = New System.Drawing.Point(539, 27)
        Me.LocationComboBox.Name = "LocationComboBox"
        Me.LocationComboBox.Size = New System.Drawing.Size(170, 26)
        Me.LocationComboBox.TabIndex = 1
        '
        'TypeComboBox
        '
        Me.TypeComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.TypeComboBox.FormattingEnabled = True
        Me.TypeComboBox.Items.AddRange(New Object() {"Equipment Inventory", "Member Inventory"})
        Me.TypeComboBox.Location = New System.Drawing.Point(251, 26)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Size = New System.Drawing.Size(176, 26)
        Me.TypeComboBox.TabIndex = 0
        Me.TypeComboBox.TabStop = False
        Me.TypeComboBox.Text = "Equipment Inventory"
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AllowUserToResizeColumns = False
        Me.InventoryDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InventoryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.InventoryDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.InventoryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InventoryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.InventoryDataGridView.ColumnHeadersHeight = 30
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Checked, Me.Column1, Me.CustomersCustomerIDDataGridViewTextBoxColumn, Me.EquipmentIDDataGridViewTextBoxColumn, Me.MemberInformationMemberIDDataGridViewTextBoxColumn, Me.InventoryItemDataGridViewTextBoxColumn, Me.InventoryNumberDataGridViewTextBoxColumn, Me.ManufacturerDataGridViewTextBoxColumn, Me.ModelNumberDataGridViewTextBoxColumn, Me.Comments})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.InventoryDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.InventoryDataGridView.EnableHeadersVisualStyles = False
        Me.InventoryDataGridView.GridColor = System.Drawing.Color.DarkGray
        Me.InventoryDataGridView.Location = New System.Drawing.Point(12, 92)
        Me.InventoryDataGridView.MultiSelect = False
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InventoryDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.InventoryDataGridView.RowHeadersVisible = False
        Me.InventoryDataGridView.RowTemplate.Height = 40
        Me.InventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.InventoryDataGridView.ShowCellErrors = False
        Me.InventoryDataGridView.ShowCellToolTips = False
        Me.InventoryDataGridView.ShowEditingIcon = False
        Me.InventoryDataGridView.ShowRowErrors = False
        Me.InventoryDataGridView.Size = New System.Drawing.Size(1480, 543)
        Me.InventoryDataGridView.TabIndex = 14
        Me.InventoryDataGridView.TabStop = False
        '
        'Checked
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.NullValue = CType(resources.GetObject("DataGridViewCellStyle3.NullValue"), Object)
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(5)
        Me.Checked.DefaultCellStyle = DataGridViewCellStyle11
        Me.Checked.HeaderText = "Checked"
        Me.Checked.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.Checked.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Checked.Name = "Checked"
        Me.Checked.ReadOnly = True
        Me.Checked.Width = 75
        '
        'Column1
        '
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 120
        '
        'CustomersCustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.DataPropertyName = "Customers_CustomerID"
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.HeaderText = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Name = "CustomersCustomerIDDataGridViewTextBoxColumn"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Visible = False
        '
        'EquipmentIDDataGridViewTextBoxColumn
        '
        Me.EquipmentIDDataGridViewTextBoxColumn.DataPropertyName = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn.HeaderText = "EquipmentID"
        Me.EquipmentIDDataGridViewTextBoxColumn.Name = "EquipmentIDDataGridViewTextBoxColumn"
        Me.EquipmentIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.EquipmentIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EquipmentIDDataGridViewTextBoxColumn.Visible = False
        Me.EquipmentIDDataGridViewTextBoxColumn.Width = 150
        '
        'MemberInformationMemberIDDataGridViewTextBoxColumn
        '
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.HeaderText = "MemberInformation_MemberID"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.Name = "MemberInformationMemberIDDataGridViewTextBoxColumn"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.Visible = False
        '
        'InventoryItemDataGridViewTextBoxColumn
        '
        Me.InventoryItemDataGridViewTextBoxColumn.DataPropertyName = "InventoryItem"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryItemDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.InventoryItemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.InventoryItemDataGridViewTextBoxColumn.Name = "InventoryItemDataGridViewTextBoxColumn"
        Me.InventoryItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.InventoryItemDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.InventoryItemDataGridViewTextBoxColumn.Width = 300
        '
        'InventoryNumberDataGridViewTextBoxColumn
        '
        Me.InventoryNumberDataGridViewTextBoxColumn.DataPropertyName = "InventoryNumber"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.InventoryNumberDataGridViewTextBoxColumn.HeaderText = "Inventory Number"
        Me.InventoryNumberDataGridViewTextBoxColumn.Name = "InventoryNumberDataGridViewTextBoxColumn"
        Me.InventoryNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.InventoryNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.InventoryNumberDataGridViewTextBoxColumn.Width = 160
        '
        'ManufacturerDataGridViewTextBoxColumn
        '
        Me.ManufacturerDataGridViewTextBoxColumn.DataPropertyName = "Manufacturer"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufacturerDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ManufacturerDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.Name = "ManufacturerDataGridViewTextBoxColumn"
        Me.ManufacturerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ManufacturerDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ManufacturerDataGridViewTextBoxColumn.Width = 150
        '
        'ModelNumberDataGridViewTextBoxColumn
        '
        Me.ModelNumberDataGridViewTextBoxColumn.DataPropertyName = "ModelNumber"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ModelNumberDataGridViewTextBoxColumn.HeaderText = "Model"
        Me.ModelNumberDataGridViewTextBoxColumn.Name = "ModelNumberDataGridViewTextBoxColumn"
        Me.ModelNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.ModelNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ModelNumberDataGridViewTextBoxColumn.Width = 150
        '
        'Comments
        '
        Me.Comments.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Blue
        Me.Comments.DefaultCellStyle = DataGridViewCellStyle7
        Me.Comments.HeaderText = "Comments"
        Me.Comments.MinimumWidth = 500
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.NullValue = CType(resources.GetObject("DataGridViewCellStyle13.NullValue"), Object)
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewImageColumn1.HeaderText = "Checked"
        Me.DataGridViewImageColumn1.Image = Global.Data_Demon.My.Resources.Resources.Green_Checkmark2
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 75
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.BackColor = System.Drawing.Color.LawnGreen
        Me.SaveButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(31, 678)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(222, 40)
        Me.SaveButton.TabIndex = 17
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "Save && Start next location"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'lblItemCount
        '
        Me.lblItemCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemCount.AutoSize = True
        Me.lblItemCount.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemCount.ForeColor = System.Drawing.Color.Black
        Me.lblItemCount.Location = New System.Drawing.Point(303, 688)
        Me.lblItemCount.Name = "lblItemCount"
        Me.lblItemCount.Size = New System.Drawing.Size(122, 19)
        Me.lblItemCount.TabIndex = 15
        Me.lblItemCount.Text = "Item Count: 0"
        '
        'CompartmentComboBox
        '
        Me.CompartmentComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompartmentComboBox.ForeColor = System.Drawing.Color.Black
        Me.CompartmentComboBox.FormattingEnabled = True
        Me.CompartmentComboBox.Location = New System.Drawing.Point(851, 26)
        Me.CompartmentComboBox.Name = "CompartmentComboBox"
        Me.CompartmentComboBox.Size = New System.Drawing.Size(187, 26)
        Me.CompartmentComboBox.TabIndex = 1
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.ForeColor = System.Drawing.Color.Black
        Me.lblLocation.Location = New System.Drawing.Point(473, 30)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(66, 18)
        Me.lblLocation.TabIndex = 9
        Me.lblLocation.Text = "Location:"
        '
        'lblCompartment
        '
        Me.lblCompartment.AutoSize = True
        Me.lblCompartment.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompartment.ForeColor = System.Drawing.Color.Black
        Me.lblCompartment.Location = New System.Drawing.Point(742, 29)
        Me.lblCompartment.Name = "lblCompartment"
        Me.lblCompartment.Size = New System.Drawing.Size(103, 18)
        Me.lblCompartment.TabIndex = 9
        Me.lblCompartment.Text = "Compartment:"
        '
        'MemberComboBox2
        '
        Me.MemberComboBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MemberComboBox2.DropDownWidth = 200
        Me.MemberComboBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberComboBox2.ForeColor = System.Drawing.Color.Black
        Me.MemberComboBox2.FormattingEnabled = True
        Me.MemberComboBox2.Location = New System.Drawing.Point(539, 26)
        Me.MemberComboBox2.Name = "MemberComboBox2"
        Me.MemberComboBox2.Size = New System.Drawing.Size(170, 27)
        Me.MemberComboBox2.TabIndex = 0
        '
        'lblMemberName
        '
        Me.lblMemberName.AutoSize = True
        Me.lblMemberName.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemberName.Location = New System.Drawing.Point(1075, 26)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(134, 23)
        Me.lblMemberName.TabIndex = 9
        Me.lblMemberName.Text = "Member Name"
        Me.lblMemberName.Visible = False
        '
        'lblUser
        '
        Me.lblUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUser.AutoSize = True
        Me.lblUser.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.Black
        Me.lblUser.Location = New System.Drawing.Point(818, 688)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(52, 19)
        Me.lblUser.TabIndex = 16
        Me.lblUser.Text = "User:"
        '
        'NewChecklistComboBox
        '
        Me.NewChecklistComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewChecklistComboBox.ForeColor = System.Drawing.Color.Black
        Me.NewChecklistComboBox.FormattingEnabled = True
        Me.NewChecklistComboBox.Items.AddRange(New Object() {"Start new checklist", "Open last checklist"})
        Me.NewChecklistComboBox.Location = New System.Drawing.Point(15, 26)
        Me.NewChecklistComboBox.Name = "NewChecklistComboBox"
        Me.NewChecklistComboBox.Size = New System.Drawing.Size(176, 26)
        Me.NewChecklistComboBox.TabIndex = 18
        Me.NewChecklistComboBox.TabStop = False
        Me.NewChecklistComboBox.Text = "Start new checklist"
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
        Me.TableAdapterManager.CompletedChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.CompletedEquipmentCkecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeficientEquipmentChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionTemplateListTableAdapter = Nothing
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
        Me.TableAdapterManager.NERIS_core_mod_incidentTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_civic_locationTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_emerging_hazardTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_fireTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_hazardTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_location_useTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_medicalTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_parcelTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_rescue_ffTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_rescue_nonffTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_risk_reductionTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_tactic_timestampsTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_unit_responseTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_rel_dept_ems_servTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_rel_dept_fd_servTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_rev_dept_invest_servTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_stationTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_TypeListTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_UnitTableAdapter = Nothing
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
        'ScannedInventoryBindingSource
        '
        Me.ScannedInventoryBindingSource.DataMember = "ScannedInventory"
        Me.ScannedInventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'ScannedInventoryTableAdapter
        '
        Me.ScannedInventoryTableAdapter.ClearBeforeFill = True
        '
        'lblTimeStamp
        '
        Me.lblTimeStamp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeStamp.AutoSize = True
        Me.lblTimeStamp.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeStamp.ForeColor = System.Drawing.Color.Black
        Me.lblTimeStamp.Location = New System.Drawing.Point(1100, 688)
        Me.lblTimeStamp.Name = "lblTimeStamp"
        Me.lblTimeStamp.Size = New System.Drawing.Size(106, 19)
        Me.lblTimeStamp.TabIndex = 16
        Me.lblTimeStamp.Text = "Timestamp:"
        '
        'FocusTimer
        '
        Me.FocusTimer.Interval = 1000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(12, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Double click on row to add/edit comments"
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.Location = New System.Drawing.Point(255, 135)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(257, 23)
        Me.BarcodeTextBox.TabIndex = 24
        Me.BarcodeTextBox.TabStop = False
        '
        'ScanResultTextBox
        '
        Me.ScanResultTextBox.Location = New System.Drawing.Point(31, 135)
        Me.ScanResultTextBox.Multiline = True
        Me.ScanResultTextBox.Name = "ScanResultTextBox"
        Me.ScanResultTextBox.Size = New System.Drawing.Size(207, 23)
        Me.ScanResultTextBox.TabIndex = 25
        Me.ScanResultTextBox.TabStop = False
        '
        'frmInventoryChecklist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1504, 734)
        Me.Controls.Add(Me.InventoryDataGridView)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.ScanResultTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NewChecklistComboBox)
        Me.Controls.Add(Me.MemberComboBox2)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.lblTimeStamp)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblItemCount)
        Me.Controls.Add(Me.lblMemberName)
        Me.Controls.Add(Me.lblCompartment)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.CompartmentComboBox)
        Me.Controls.Add(Me.LocationComboBox)
        Me.Controls.Add(Me.TypeComboBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmInventoryChecklist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Inventory Checklist"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScannedInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LocationComboBox As ComboBox
    Friend WithEvents TypeComboBox As ComboBox
    Friend WithEvents InventoryDataGridView As DataGridView
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents InventoryTableAdapter As DataDemonDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScannedInventoryBindingSource As BindingSource
    Friend WithEvents ScannedInventoryTableAdapter As DataDemonDataSetTableAdapters.ScannedInventoryTableAdapter
    Friend WithEvents SaveButton As Button
    Friend WithEvents lblItemCount As Label
    Friend WithEvents CompartmentComboBox As ComboBox
    Friend WithEvents lblLocation As Label
    Friend WithEvents lblCompartment As Label
    Friend WithEvents MemberComboBox As ComboBox
    Friend WithEvents MemberComboBox2 As ComboBox
    Friend WithEvents lblMemberName As Label
    Friend WithEvents lblUser As Label
    Friend WithEvents NewChecklistComboBox As ComboBox
    Friend WithEvents lblTimeStamp As Label
    Friend WithEvents FocusTimer As Timer
    Friend WithEvents Label4 As Label
    Friend WithEvents Checked As DataGridViewImageColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents CustomersCustomerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MemberInformationMemberIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InventoryItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InventoryNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ManufacturerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ModelNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Comments As DataGridViewTextBoxColumn
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents ScanResultTextBox As TextBox
End Class
