<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventoryCheck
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
        Dim InventoryItemLabel As System.Windows.Forms.Label
        Dim InventoryNumberLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventoryCheck))
        Me.ScanResultTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.FocusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.lblItemCount = New System.Windows.Forms.Label()
        Me.lblItemsFound = New System.Windows.Forms.Label()
        Me.InventoryTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.InventoryNumberTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryItemTextBox = New System.Windows.Forms.TextBox()
        Me.ScannedInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScannedInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScannedInventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScannedInventoryTableAdapter()
        Me.lblCompartment = New System.Windows.Forms.Label()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.CompartmentTextBox = New System.Windows.Forms.TextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.lblMemberID = New System.Windows.Forms.Label()
        InventoryItemLabel = New System.Windows.Forms.Label()
        InventoryNumberLabel = New System.Windows.Forms.Label()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InventoryTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ScannedInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScannedInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InventoryItemLabel
        '
        InventoryItemLabel.AutoSize = True
        InventoryItemLabel.Location = New System.Drawing.Point(413, 47)
        InventoryItemLabel.Name = "InventoryItemLabel"
        InventoryItemLabel.Size = New System.Drawing.Size(96, 16)
        InventoryItemLabel.TabIndex = 1
        InventoryItemLabel.Text = "Inventory Item:"
        '
        'InventoryNumberLabel
        '
        InventoryNumberLabel.AutoSize = True
        InventoryNumberLabel.Location = New System.Drawing.Point(46, 47)
        InventoryNumberLabel.Name = "InventoryNumberLabel"
        InventoryNumberLabel.Size = New System.Drawing.Size(115, 16)
        InventoryNumberLabel.TabIndex = 3
        InventoryNumberLabel.Text = "Inventory Number:"
        '
        'ScanResultTextBox
        '
        Me.ScanResultTextBox.Location = New System.Drawing.Point(1010, 33)
        Me.ScanResultTextBox.Multiline = True
        Me.ScanResultTextBox.Name = "ScanResultTextBox"
        Me.ScanResultTextBox.Size = New System.Drawing.Size(66, 23)
        Me.ScanResultTextBox.TabIndex = 0
        Me.ScanResultTextBox.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(924, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Scan Result:"
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.Location = New System.Drawing.Point(1010, 33)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(257, 23)
        Me.BarcodeTextBox.TabIndex = 0
        Me.BarcodeTextBox.TabStop = False
        '
        'FocusTimer
        '
        Me.FocusTimer.Interval = 1000
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AllowUserToOrderColumns = True
        Me.InventoryDataGridView.AllowUserToResizeColumns = False
        Me.InventoryDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InventoryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.InventoryDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.BackgroundColor = System.Drawing.Color.DarkGray
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.Comments, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.GridColor = System.Drawing.Color.BlanchedAlmond
        Me.InventoryDataGridView.Location = New System.Drawing.Point(23, 44)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 30
        Me.InventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InventoryDataGridView.Size = New System.Drawing.Size(1201, 421)
        Me.InventoryDataGridView.TabIndex = 9
        Me.InventoryDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "InventoryNumber"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Inventory Number / Barcode"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "InventoryItem"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Inventory Item"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 360
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Manufacturer"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 160
        '
        'Comments
        '
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.Width = 350
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "EquipmentLocation_LocationID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "EquipmentLocation_LocationID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "EquipmentID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "EquipmentID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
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
        'lblItemCount
        '
        Me.lblItemCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemCount.AutoSize = True
        Me.lblItemCount.Location = New System.Drawing.Point(35, 489)
        Me.lblItemCount.Name = "lblItemCount"
        Me.lblItemCount.Size = New System.Drawing.Size(87, 16)
        Me.lblItemCount.TabIndex = 10
        Me.lblItemCount.Text = "Item Count: 0"
        '
        'lblItemsFound
        '
        Me.lblItemsFound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemsFound.AutoSize = True
        Me.lblItemsFound.Location = New System.Drawing.Point(173, 489)
        Me.lblItemsFound.Name = "lblItemsFound"
        Me.lblItemsFound.Size = New System.Drawing.Size(95, 16)
        Me.lblItemsFound.TabIndex = 12
        Me.lblItemsFound.Text = "Items Found: 0"
        '
        'InventoryTabControl
        '
        Me.InventoryTabControl.Controls.Add(Me.TabPage1)
        Me.InventoryTabControl.Controls.Add(Me.TabPage2)
        Me.InventoryTabControl.Location = New System.Drawing.Point(25, 97)
        Me.InventoryTabControl.Name = "InventoryTabControl"
        Me.InventoryTabControl.SelectedIndex = 0
        Me.InventoryTabControl.Size = New System.Drawing.Size(1252, 546)
        Me.InventoryTabControl.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SaveButton)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.InventoryDataGridView)
        Me.TabPage1.Controls.Add(Me.lblItemsFound)
        Me.TabPage1.Controls.Add(Me.lblItemCount)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1244, 517)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Inventory Items"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.LawnGreen
        Me.SaveButton.Location = New System.Drawing.Point(343, 477)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(211, 34)
        Me.SaveButton.TabIndex = 13
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "Save && Start next location"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(20, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(251, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Double click on item to add/edit comments"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(InventoryNumberLabel)
        Me.TabPage2.Controls.Add(Me.InventoryNumberTextBox)
        Me.TabPage2.Controls.Add(InventoryItemLabel)
        Me.TabPage2.Controls.Add(Me.InventoryItemTextBox)
        Me.TabPage2.Controls.Add(Me.ScannedInventoryDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1244, 517)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Scanned Item Report"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'InventoryNumberTextBox
        '
        Me.InventoryNumberTextBox.BackColor = System.Drawing.Color.White
        Me.InventoryNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryNumber", True))
        Me.InventoryNumberTextBox.Location = New System.Drawing.Point(167, 44)
        Me.InventoryNumberTextBox.Name = "InventoryNumberTextBox"
        Me.InventoryNumberTextBox.ReadOnly = True
        Me.InventoryNumberTextBox.Size = New System.Drawing.Size(184, 23)
        Me.InventoryNumberTextBox.TabIndex = 4
        Me.InventoryNumberTextBox.TabStop = False
        '
        'InventoryItemTextBox
        '
        Me.InventoryItemTextBox.BackColor = System.Drawing.Color.White
        Me.InventoryItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryItem", True))
        Me.InventoryItemTextBox.Location = New System.Drawing.Point(515, 44)
        Me.InventoryItemTextBox.Name = "InventoryItemTextBox"
        Me.InventoryItemTextBox.ReadOnly = True
        Me.InventoryItemTextBox.Size = New System.Drawing.Size(404, 23)
        Me.InventoryItemTextBox.TabIndex = 2
        Me.InventoryItemTextBox.TabStop = False
        '
        'ScannedInventoryDataGridView
        '
        Me.ScannedInventoryDataGridView.AllowUserToAddRows = False
        Me.ScannedInventoryDataGridView.AllowUserToDeleteRows = False
        Me.ScannedInventoryDataGridView.AllowUserToOrderColumns = True
        Me.ScannedInventoryDataGridView.AllowUserToResizeColumns = False
        Me.ScannedInventoryDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ScannedInventoryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ScannedInventoryDataGridView.AutoGenerateColumns = False
        Me.ScannedInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScannedInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.ScannedInventoryDataGridView.DataSource = Me.ScannedInventoryBindingSource
        Me.ScannedInventoryDataGridView.Location = New System.Drawing.Point(49, 102)
        Me.ScannedInventoryDataGridView.Name = "ScannedInventoryDataGridView"
        Me.ScannedInventoryDataGridView.ReadOnly = True
        Me.ScannedInventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ScannedInventoryDataGridView.Size = New System.Drawing.Size(1145, 393)
        Me.ScannedInventoryDataGridView.TabIndex = 0
        Me.ScannedInventoryDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LastScanDate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Time Stamp"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 200
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 200
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Comments"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 700
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ScannedInventoryID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ScannedInventoryID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Inventory_EquipmentID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Inventory_EquipmentID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Inventory_InventoryNumber"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Inventory Number"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 150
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
        'lblCompartment
        '
        Me.lblCompartment.AutoSize = True
        Me.lblCompartment.Location = New System.Drawing.Point(471, 36)
        Me.lblCompartment.Name = "lblCompartment"
        Me.lblCompartment.Size = New System.Drawing.Size(131, 16)
        Me.lblCompartment.TabIndex = 4
        Me.lblCompartment.Text = "Compartment / Area:"
        Me.lblCompartment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Location = New System.Drawing.Point(35, 36)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(124, 16)
        Me.lblLocation.TabIndex = 3
        Me.lblLocation.Text = "Equipment Location:"
        '
        'LocationTextBox
        '
        Me.LocationTextBox.Location = New System.Drawing.Point(165, 33)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(230, 23)
        Me.LocationTextBox.TabIndex = 14
        Me.LocationTextBox.TabStop = False
        '
        'CompartmentTextBox
        '
        Me.CompartmentTextBox.Location = New System.Drawing.Point(608, 33)
        Me.CompartmentTextBox.Name = "CompartmentTextBox"
        Me.CompartmentTextBox.Size = New System.Drawing.Size(230, 23)
        Me.CompartmentTextBox.TabIndex = 15
        Me.CompartmentTextBox.TabStop = False
        '
        'lblMemberName
        '
        Me.lblMemberName.AutoSize = True
        Me.lblMemberName.Location = New System.Drawing.Point(505, 36)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(97, 16)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "Member Name:"
        Me.lblMemberName.Visible = False
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(83, 36)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Size = New System.Drawing.Size(76, 16)
        Me.lblMemberID.TabIndex = 16
        Me.lblMemberID.Text = "Member ID:"
        Me.lblMemberID.Visible = False
        '
        'frmInventoryCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1303, 678)
        Me.Controls.Add(Me.CompartmentTextBox)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Me.InventoryTabControl)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblCompartment)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.ScanResultTextBox)
        Me.Controls.Add(Me.lblMemberName)
        Me.Controls.Add(Me.lblMemberID)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmInventoryCheck"
        Me.Text = "Inventory Check"
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InventoryTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ScannedInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScannedInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ScanResultTextBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents FocusTimer As Timer
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents InventoryTableAdapter As DataDemonDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InventoryDataGridView As DataGridView
    Friend WithEvents lblItemCount As Label
    Friend WithEvents lblItemsFound As Label
    Friend WithEvents InventoryTabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents SaveButton As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents ScannedInventoryBindingSource As BindingSource
    Friend WithEvents ScannedInventoryTableAdapter As DataDemonDataSetTableAdapters.ScannedInventoryTableAdapter
    Friend WithEvents ScannedInventoryDataGridView As DataGridView
    Friend WithEvents InventoryItemTextBox As TextBox
    Friend WithEvents InventoryNumberTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents Comments As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents lblCompartment As Label
    Friend WithEvents lblLocation As Label
    Friend WithEvents LocationTextBox As TextBox
    Friend WithEvents CompartmentTextBox As TextBox
    Friend WithEvents lblMemberName As Label
    Friend WithEvents lblMemberID As Label
End Class
