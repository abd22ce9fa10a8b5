<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquipmentTemplateSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEquipmentTemplateSetup))
        Me.SelectGroupComboBox = New System.Windows.Forms.ComboBox()
        Me.lblGroup = New System.Windows.Forms.Label()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.EquipmentInspectionListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentInspectionListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.EquipmentInspectionTemplateListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter()
        Me.EquipmentInspectionListDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicAddLocation = New System.Windows.Forms.PictureBox()
        Me.PicDeleteLocation = New System.Windows.Forms.PictureBox()
        Me.lblDeleteLocation = New System.Windows.Forms.Label()
        Me.lblAddLocation = New System.Windows.Forms.Label()
        Me.EquipmentInspectionTemplateListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentInspectionTemplateListDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PicDeleteListItem = New System.Windows.Forms.PictureBox()
        Me.PicAddListItem = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSaveLocation = New System.Windows.Forms.Label()
        Me.PicSaveLocation = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PicSaveListItem = New System.Windows.Forms.PictureBox()
        Me.EquipmentInventoryLabel = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionTemplateListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteListItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddListItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveListItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SelectGroupComboBox
        '
        Me.SelectGroupComboBox.FormattingEnabled = True
        Me.SelectGroupComboBox.Items.AddRange(New Object() {"Apparatus", "SCBA", "Equipment", "Station", "Miscellaneus"})
        Me.SelectGroupComboBox.Location = New System.Drawing.Point(492, 30)
        Me.SelectGroupComboBox.Name = "SelectGroupComboBox"
        Me.SelectGroupComboBox.Size = New System.Drawing.Size(183, 24)
        Me.SelectGroupComboBox.TabIndex = 0
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(359, 33)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(127, 16)
        Me.lblGroup.TabIndex = 1
        Me.lblGroup.Text = "Inspection Selection:"
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EquipmentInspectionListBindingSource
        '
        Me.EquipmentInspectionListBindingSource.DataMember = "EquipmentInspectionList"
        Me.EquipmentInspectionListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'EquipmentInspectionListTableAdapter
        '
        Me.EquipmentInspectionListTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Me.EquipmentInspectionListTableAdapter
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
        'EquipmentInspectionTemplateListTableAdapter
        '
        Me.EquipmentInspectionTemplateListTableAdapter.ClearBeforeFill = True
        '
        'EquipmentInspectionListDataGridView
        '
        Me.EquipmentInspectionListDataGridView.AllowUserToAddRows = False
        Me.EquipmentInspectionListDataGridView.AllowUserToDeleteRows = False
        Me.EquipmentInspectionListDataGridView.AllowUserToOrderColumns = True
        Me.EquipmentInspectionListDataGridView.AllowUserToResizeColumns = False
        Me.EquipmentInspectionListDataGridView.AllowUserToResizeRows = False
        Me.EquipmentInspectionListDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EquipmentInspectionListDataGridView.AutoGenerateColumns = False
        Me.EquipmentInspectionListDataGridView.ColumnHeadersHeight = 25
        Me.EquipmentInspectionListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.EquipmentInspectionListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4})
        Me.EquipmentInspectionListDataGridView.DataSource = Me.EquipmentInspectionListBindingSource
        Me.EquipmentInspectionListDataGridView.Location = New System.Drawing.Point(44, 149)
        Me.EquipmentInspectionListDataGridView.MultiSelect = False
        Me.EquipmentInspectionListDataGridView.Name = "EquipmentInspectionListDataGridView"
        Me.EquipmentInspectionListDataGridView.ReadOnly = True
        Me.EquipmentInspectionListDataGridView.RowHeadersVisible = False
        Me.EquipmentInspectionListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.EquipmentInspectionListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EquipmentInspectionListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EquipmentInspectionListDataGridView.Size = New System.Drawing.Size(502, 543)
        Me.EquipmentInspectionListDataGridView.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(420, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 438
        Me.Label1.Text = "Double click to edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PicAddLocation
        '
        Me.PicAddLocation.Image = CType(resources.GetObject("PicAddLocation.Image"), System.Drawing.Image)
        Me.PicAddLocation.Location = New System.Drawing.Point(86, 99)
        Me.PicAddLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAddLocation.Name = "PicAddLocation"
        Me.PicAddLocation.Size = New System.Drawing.Size(29, 31)
        Me.PicAddLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddLocation.TabIndex = 434
        Me.PicAddLocation.TabStop = False
        '
        'PicDeleteLocation
        '
        Me.PicDeleteLocation.Image = CType(resources.GetObject("PicDeleteLocation.Image"), System.Drawing.Image)
        Me.PicDeleteLocation.Location = New System.Drawing.Point(122, 99)
        Me.PicDeleteLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicDeleteLocation.Name = "PicDeleteLocation"
        Me.PicDeleteLocation.Size = New System.Drawing.Size(30, 31)
        Me.PicDeleteLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteLocation.TabIndex = 433
        Me.PicDeleteLocation.TabStop = False
        '
        'lblDeleteLocation
        '
        Me.lblDeleteLocation.AutoSize = True
        Me.lblDeleteLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteLocation.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteLocation.Location = New System.Drawing.Point(118, 130)
        Me.lblDeleteLocation.Name = "lblDeleteLocation"
        Me.lblDeleteLocation.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteLocation.TabIndex = 437
        Me.lblDeleteLocation.Text = "Delete"
        Me.lblDeleteLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddLocation
        '
        Me.lblAddLocation.AutoSize = True
        Me.lblAddLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblAddLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddLocation.ForeColor = System.Drawing.Color.Black
        Me.lblAddLocation.Location = New System.Drawing.Point(88, 130)
        Me.lblAddLocation.Name = "lblAddLocation"
        Me.lblAddLocation.Size = New System.Drawing.Size(26, 13)
        Me.lblAddLocation.TabIndex = 436
        Me.lblAddLocation.Text = "Add"
        Me.lblAddLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EquipmentInspectionTemplateListBindingSource
        '
        Me.EquipmentInspectionTemplateListBindingSource.DataMember = "EquipmentInspectionTemplateList"
        Me.EquipmentInspectionTemplateListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'EquipmentInspectionTemplateListDataGridView
        '
        Me.EquipmentInspectionTemplateListDataGridView.AllowDrop = True
        Me.EquipmentInspectionTemplateListDataGridView.AllowUserToAddRows = False
        Me.EquipmentInspectionTemplateListDataGridView.AllowUserToDeleteRows = False
        Me.EquipmentInspectionTemplateListDataGridView.AllowUserToResizeColumns = False
        Me.EquipmentInspectionTemplateListDataGridView.AllowUserToResizeRows = False
        Me.EquipmentInspectionTemplateListDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EquipmentInspectionTemplateListDataGridView.AutoGenerateColumns = False
        Me.EquipmentInspectionTemplateListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.EquipmentInspectionTemplateListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.EquipmentInspectionTemplateListDataGridView.DataSource = Me.EquipmentInspectionTemplateListBindingSource
        Me.EquipmentInspectionTemplateListDataGridView.Location = New System.Drawing.Point(605, 149)
        Me.EquipmentInspectionTemplateListDataGridView.Name = "EquipmentInspectionTemplateListDataGridView"
        Me.EquipmentInspectionTemplateListDataGridView.ReadOnly = True
        Me.EquipmentInspectionTemplateListDataGridView.RowHeadersVisible = False
        Me.EquipmentInspectionTemplateListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.EquipmentInspectionTemplateListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EquipmentInspectionTemplateListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EquipmentInspectionTemplateListDataGridView.Size = New System.Drawing.Size(402, 543)
        Me.EquipmentInspectionTemplateListDataGridView.TabIndex = 439
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(649, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "Add"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(679, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 437
        Me.Label4.Text = "Delete"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PicDeleteListItem
        '
        Me.PicDeleteListItem.Image = CType(resources.GetObject("PicDeleteListItem.Image"), System.Drawing.Image)
        Me.PicDeleteListItem.Location = New System.Drawing.Point(683, 99)
        Me.PicDeleteListItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicDeleteListItem.Name = "PicDeleteListItem"
        Me.PicDeleteListItem.Size = New System.Drawing.Size(30, 31)
        Me.PicDeleteListItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteListItem.TabIndex = 433
        Me.PicDeleteListItem.TabStop = False
        '
        'PicAddListItem
        '
        Me.PicAddListItem.Image = CType(resources.GetObject("PicAddListItem.Image"), System.Drawing.Image)
        Me.PicAddListItem.Location = New System.Drawing.Point(647, 99)
        Me.PicAddListItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAddListItem.Name = "PicAddListItem"
        Me.PicAddListItem.Size = New System.Drawing.Size(29, 31)
        Me.PicAddListItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddListItem.TabIndex = 434
        Me.PicAddListItem.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(878, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 13)
        Me.Label5.TabIndex = 438
        Me.Label5.Text = "Double click to edit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSaveLocation
        '
        Me.lblSaveLocation.AutoSize = True
        Me.lblSaveLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveLocation.ForeColor = System.Drawing.Color.Black
        Me.lblSaveLocation.Location = New System.Drawing.Point(47, 130)
        Me.lblSaveLocation.Name = "lblSaveLocation"
        Me.lblSaveLocation.Size = New System.Drawing.Size(31, 13)
        Me.lblSaveLocation.TabIndex = 435
        Me.lblSaveLocation.Text = "Save"
        Me.lblSaveLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PicSaveLocation
        '
        Me.PicSaveLocation.Image = CType(resources.GetObject("PicSaveLocation.Image"), System.Drawing.Image)
        Me.PicSaveLocation.Location = New System.Drawing.Point(44, 99)
        Me.PicSaveLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicSaveLocation.Name = "PicSaveLocation"
        Me.PicSaveLocation.Size = New System.Drawing.Size(35, 31)
        Me.PicSaveLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveLocation.TabIndex = 432
        Me.PicSaveLocation.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(608, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 435
        Me.Label2.Text = "Save"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PicSaveListItem
        '
        Me.PicSaveListItem.Image = CType(resources.GetObject("PicSaveListItem.Image"), System.Drawing.Image)
        Me.PicSaveListItem.Location = New System.Drawing.Point(605, 99)
        Me.PicSaveListItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicSaveListItem.Name = "PicSaveListItem"
        Me.PicSaveListItem.Size = New System.Drawing.Size(35, 31)
        Me.PicSaveListItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveListItem.TabIndex = 432
        Me.PicSaveListItem.TabStop = False
        '
        'EquipmentInventoryLabel
        '
        Me.EquipmentInventoryLabel.AutoSize = True
        Me.EquipmentInventoryLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentInventoryLabel.Location = New System.Drawing.Point(39, 22)
        Me.EquipmentInventoryLabel.Name = "EquipmentInventoryLabel"
        Me.EquipmentInventoryLabel.Size = New System.Drawing.Size(240, 29)
        Me.EquipmentInventoryLabel.TabIndex = 440
        Me.EquipmentInventoryLabel.Text = "Inspection Templates"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Template"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Inspection Template"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "EquipmentDescription"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Apparatus/Equipment Identification"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 300
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "EquipmentType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "EquipmentType"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LocationID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LocationID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "InspectionID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "InspectionID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Customers_CustomerID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Station"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Station"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Template"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Template"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "InspectionItem"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Inspection List"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 400
        '
        'frmEquipmentTemplateSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1051, 727)
        Me.Controls.Add(Me.EquipmentInventoryLabel)
        Me.Controls.Add(Me.EquipmentInspectionTemplateListDataGridView)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicAddListItem)
        Me.Controls.Add(Me.PicAddLocation)
        Me.Controls.Add(Me.PicDeleteListItem)
        Me.Controls.Add(Me.PicDeleteLocation)
        Me.Controls.Add(Me.PicSaveListItem)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PicSaveLocation)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDeleteLocation)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAddLocation)
        Me.Controls.Add(Me.lblSaveLocation)
        Me.Controls.Add(Me.EquipmentInspectionListDataGridView)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.SelectGroupComboBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEquipmentTemplateSetup"
        Me.Text = "Equipment Template Setup"
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionTemplateListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteListItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddListItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveListItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGroup As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents EquipmentInspectionListBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionListTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As Label
    Friend WithEvents PicAddLocation As PictureBox
    Friend WithEvents PicDeleteLocation As PictureBox
    Friend WithEvents lblDeleteLocation As Label
    Friend WithEvents lblAddLocation As Label
    Friend WithEvents EquipmentInspectionTemplateListBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionTemplateListTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PicDeleteListItem As PictureBox
    Friend WithEvents PicAddListItem As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents lblSaveLocation As Label
    Friend WithEvents PicSaveLocation As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PicSaveListItem As PictureBox
    Public WithEvents SelectGroupComboBox As ComboBox
    Friend WithEvents EquipmentInventoryLabel As Label
    Public WithEvents EquipmentInspectionListDataGridView As DataGridView
    Public WithEvents EquipmentInspectionTemplateListDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
End Class
