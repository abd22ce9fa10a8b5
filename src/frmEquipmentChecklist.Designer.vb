<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEquipmentChecklist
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEquipmentChecklist))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ChecklistComboBox = New System.Windows.Forms.ComboBox()
        Me.EquipmentTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.lblItemCount = New System.Windows.Forms.Label()
        Me.lbChecklist = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.NewChecklistComboBox = New System.Windows.Forms.ComboBox()
        Me.lblTimeStamp = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ScanResultTextBox = New System.Windows.Forms.TextBox()
        Me.InspectionDataGridView = New System.Windows.Forms.DataGridView()
        Me.Checked = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InspectionIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersCustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InspectionItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemplateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentInspectionTemplateListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.EquipmentInspectionTemplateListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.EquipmentInspectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentInspectionsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionsTableAdapter()
        Me.EditTemplateButton = New System.Windows.Forms.Button()
        CType(Me.InspectionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChecklistComboBox
        '
        Me.ChecklistComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChecklistComboBox.FormattingEnabled = True
        Me.ChecklistComboBox.Location = New System.Drawing.Point(711, 26)
        Me.ChecklistComboBox.Name = "ChecklistComboBox"
        Me.ChecklistComboBox.Size = New System.Drawing.Size(217, 26)
        Me.ChecklistComboBox.TabIndex = 1
        '
        'EquipmentTypeComboBox
        '
        Me.EquipmentTypeComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentTypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.EquipmentTypeComboBox.FormattingEnabled = True
        Me.EquipmentTypeComboBox.Location = New System.Drawing.Point(307, 26)
        Me.EquipmentTypeComboBox.Name = "EquipmentTypeComboBox"
        Me.EquipmentTypeComboBox.Size = New System.Drawing.Size(205, 26)
        Me.EquipmentTypeComboBox.TabIndex = 0
        Me.EquipmentTypeComboBox.TabStop = False
        Me.EquipmentTypeComboBox.Text = "Select equipment type"
        '
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = CType(resources.GetObject("DataGridViewCellStyle1.NullValue"), Object)
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(5)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewImageColumn1.HeaderText = "Checked"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.Green_Checkmark2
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
        Me.SaveButton.Location = New System.Drawing.Point(31, 686)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(222, 40)
        Me.SaveButton.TabIndex = 17
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "Save && Start next Inspection"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'lblItemCount
        '
        Me.lblItemCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemCount.AutoSize = True
        Me.lblItemCount.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemCount.ForeColor = System.Drawing.Color.Black
        Me.lblItemCount.Location = New System.Drawing.Point(303, 696)
        Me.lblItemCount.Name = "lblItemCount"
        Me.lblItemCount.Size = New System.Drawing.Size(122, 19)
        Me.lblItemCount.TabIndex = 15
        Me.lblItemCount.Text = "Item Count: 0"
        '
        'lbChecklist
        '
        Me.lbChecklist.AutoSize = True
        Me.lbChecklist.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbChecklist.ForeColor = System.Drawing.Color.Black
        Me.lbChecklist.Location = New System.Drawing.Point(594, 30)
        Me.lbChecklist.Name = "lbChecklist"
        Me.lbChecklist.Size = New System.Drawing.Size(111, 18)
        Me.lbChecklist.TabIndex = 9
        Me.lbChecklist.Text = "Select Checklist:"
        '
        'lblUser
        '
        Me.lblUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUser.AutoSize = True
        Me.lblUser.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.Black
        Me.lblUser.Location = New System.Drawing.Point(834, 696)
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
        'lblTimeStamp
        '
        Me.lblTimeStamp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeStamp.AutoSize = True
        Me.lblTimeStamp.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeStamp.ForeColor = System.Drawing.Color.Black
        Me.lblTimeStamp.Location = New System.Drawing.Point(1116, 696)
        Me.lblTimeStamp.Name = "lblTimeStamp"
        Me.lblTimeStamp.Size = New System.Drawing.Size(106, 19)
        Me.lblTimeStamp.TabIndex = 16
        Me.lblTimeStamp.Text = "Timestamp:"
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
        'InspectionDataGridView
        '
        Me.InspectionDataGridView.AllowUserToAddRows = False
        Me.InspectionDataGridView.AllowUserToDeleteRows = False
        Me.InspectionDataGridView.AllowUserToResizeColumns = False
        Me.InspectionDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InspectionDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.InspectionDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InspectionDataGridView.AutoGenerateColumns = False
        Me.InspectionDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.InspectionDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InspectionDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.InspectionDataGridView.ColumnHeadersHeight = 30
        Me.InspectionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.InspectionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Checked, Me.Column1, Me.InspectionIDDataGridViewTextBoxColumn, Me.CustomersCustomerIDDataGridViewTextBoxColumn, Me.InspectionItemDataGridViewTextBoxColumn, Me.Comments, Me.StationDataGridViewTextBoxColumn, Me.TemplateDataGridViewTextBoxColumn})
        Me.InspectionDataGridView.DataSource = Me.EquipmentInspectionTemplateListBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.InspectionDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.InspectionDataGridView.EnableHeadersVisualStyles = False
        Me.InspectionDataGridView.GridColor = System.Drawing.Color.DarkGray
        Me.InspectionDataGridView.Location = New System.Drawing.Point(15, 92)
        Me.InspectionDataGridView.MultiSelect = False
        Me.InspectionDataGridView.Name = "InspectionDataGridView"
        Me.InspectionDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InspectionDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.InspectionDataGridView.RowHeadersVisible = False
        Me.InspectionDataGridView.RowTemplate.Height = 40
        Me.InspectionDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InspectionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.InspectionDataGridView.ShowCellErrors = False
        Me.InspectionDataGridView.ShowCellToolTips = False
        Me.InspectionDataGridView.ShowEditingIcon = False
        Me.InspectionDataGridView.ShowRowErrors = False
        Me.InspectionDataGridView.Size = New System.Drawing.Size(1496, 577)
        Me.InspectionDataGridView.TabIndex = 14
        Me.InspectionDataGridView.TabStop = False
        '
        'Checked
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = CType(resources.GetObject("DataGridViewCellStyle4.NullValue"), Object)
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(5)
        Me.Checked.DefaultCellStyle = DataGridViewCellStyle4
        Me.Checked.HeaderText = "Checked"
        Me.Checked.Image = My.Resources.Resources.delete
        Me.Checked.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Checked.Name = "Checked"
        Me.Checked.ReadOnly = True
        Me.Checked.Width = 75
        '
        'Column1
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 120
        '
        'InspectionIDDataGridViewTextBoxColumn
        '
        Me.InspectionIDDataGridViewTextBoxColumn.DataPropertyName = "InspectionID"
        Me.InspectionIDDataGridViewTextBoxColumn.HeaderText = "InspectionID"
        Me.InspectionIDDataGridViewTextBoxColumn.Name = "InspectionIDDataGridViewTextBoxColumn"
        Me.InspectionIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.InspectionIDDataGridViewTextBoxColumn.Visible = False
        '
        'CustomersCustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.DataPropertyName = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.HeaderText = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Name = "CustomersCustomerIDDataGridViewTextBoxColumn"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Visible = False
        '
        'InspectionItemDataGridViewTextBoxColumn
        '
        Me.InspectionItemDataGridViewTextBoxColumn.DataPropertyName = "InspectionItem"
        Me.InspectionItemDataGridViewTextBoxColumn.HeaderText = "Inspection Item"
        Me.InspectionItemDataGridViewTextBoxColumn.Name = "InspectionItemDataGridViewTextBoxColumn"
        Me.InspectionItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.InspectionItemDataGridViewTextBoxColumn.Width = 400
        '
        'Comments
        '
        Me.Comments.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Blue
        Me.Comments.DefaultCellStyle = DataGridViewCellStyle8
        Me.Comments.HeaderText = "Comments"
        Me.Comments.MinimumWidth = 500
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StationDataGridViewTextBoxColumn
        '
        Me.StationDataGridViewTextBoxColumn.DataPropertyName = "Station"
        Me.StationDataGridViewTextBoxColumn.HeaderText = "Station"
        Me.StationDataGridViewTextBoxColumn.Name = "StationDataGridViewTextBoxColumn"
        Me.StationDataGridViewTextBoxColumn.ReadOnly = True
        Me.StationDataGridViewTextBoxColumn.Visible = False
        '
        'TemplateDataGridViewTextBoxColumn
        '
        Me.TemplateDataGridViewTextBoxColumn.DataPropertyName = "Template"
        Me.TemplateDataGridViewTextBoxColumn.HeaderText = "Template"
        Me.TemplateDataGridViewTextBoxColumn.Name = "TemplateDataGridViewTextBoxColumn"
        Me.TemplateDataGridViewTextBoxColumn.ReadOnly = True
        Me.TemplateDataGridViewTextBoxColumn.Visible = False
        '
        'EquipmentInspectionTemplateListBindingSource
        '
        Me.EquipmentInspectionTemplateListBindingSource.DataMember = "EquipmentInspectionTemplateList"
        Me.EquipmentInspectionTemplateListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EquipmentInspectionTemplateListTableAdapter
        '
        Me.EquipmentInspectionTemplateListTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionTemplateListTableAdapter = Me.EquipmentInspectionTemplateListTableAdapter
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
        'EquipmentInspectionsBindingSource
        '
        Me.EquipmentInspectionsBindingSource.DataMember = "EquipmentInspections"
        Me.EquipmentInspectionsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'EquipmentInspectionsTableAdapter
        '
        Me.EquipmentInspectionsTableAdapter.ClearBeforeFill = True
        '
        'EditTemplateButton
        '
        Me.EditTemplateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditTemplateButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditTemplateButton.Location = New System.Drawing.Point(1213, 22)
        Me.EditTemplateButton.Name = "EditTemplateButton"
        Me.EditTemplateButton.Size = New System.Drawing.Size(135, 30)
        Me.EditTemplateButton.TabIndex = 26
        Me.EditTemplateButton.TabStop = False
        Me.EditTemplateButton.Text = "Edit Templates"
        Me.EditTemplateButton.UseVisualStyleBackColor = True
        Me.EditTemplateButton.Visible = False
        '
        'frmEquipmentChecklist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1520, 742)
        Me.Controls.Add(Me.EditTemplateButton)
        Me.Controls.Add(Me.InspectionDataGridView)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.ScanResultTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NewChecklistComboBox)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.lblTimeStamp)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblItemCount)
        Me.Controls.Add(Me.lbChecklist)
        Me.Controls.Add(Me.ChecklistComboBox)
        Me.Controls.Add(Me.EquipmentTypeComboBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmEquipmentChecklist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Equipment Checklist"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.InspectionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ChecklistComboBox As ComboBox
    Friend WithEvents EquipmentTypeComboBox As ComboBox
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents SaveButton As Button
    Friend WithEvents lblItemCount As Label
    Friend WithEvents lbChecklist As Label
    Friend WithEvents MemberComboBox As ComboBox
    Friend WithEvents lblUser As Label
    Friend WithEvents NewChecklistComboBox As ComboBox
    Friend WithEvents lblTimeStamp As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents ScanResultTextBox As TextBox
    Friend WithEvents EquipmentInspectionTemplateListBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionTemplateListTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InspectionDataGridView As DataGridView
    Friend WithEvents EquipmentInspectionsBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionsTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionsTableAdapter
    Friend WithEvents Checked As DataGridViewImageColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents InspectionIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CustomersCustomerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InspectionItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Comments As DataGridViewTextBoxColumn
    Friend WithEvents StationDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemplateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EditTemplateButton As Button
End Class
