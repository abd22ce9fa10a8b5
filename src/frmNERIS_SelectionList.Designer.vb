<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_SelectionList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_SelectionList))
        Me.NERIS_TypeListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NERIS_TypeListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NERIS_TypeListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_TypeListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.NERIS_UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_UnitTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_UnitTableAdapter()
        Me.NERIS_rel_dept_fd_servBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_rel_dept_fd_servTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_rel_dept_fd_servTableAdapter()
        Me.NERIS_rel_dept_ems_servBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_rel_dept_ems_servTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_rel_dept_ems_servTableAdapter()
        Me.NERIS_rev_dept_invest_servBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_rev_dept_invest_servTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_rev_dept_invest_servTableAdapter()
        CType(Me.NERIS_TypeListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_TypeListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.NERIS_UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_rel_dept_fd_servBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_rel_dept_ems_servBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_rev_dept_invest_servBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NERIS_TypeListDataGridView
        '
        Me.NERIS_TypeListDataGridView.AllowUserToAddRows = False
        Me.NERIS_TypeListDataGridView.AllowUserToDeleteRows = False
        Me.NERIS_TypeListDataGridView.AllowUserToResizeColumns = False
        Me.NERIS_TypeListDataGridView.AllowUserToResizeRows = False
        Me.NERIS_TypeListDataGridView.AutoGenerateColumns = False
        Me.NERIS_TypeListDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.NERIS_TypeListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NERIS_TypeListDataGridView.ColumnHeadersVisible = False
        Me.NERIS_TypeListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5})
        Me.NERIS_TypeListDataGridView.DataSource = Me.NERIS_TypeListBindingSource
        Me.NERIS_TypeListDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.NERIS_TypeListDataGridView.MultiSelect = False
        Me.NERIS_TypeListDataGridView.Name = "NERIS_TypeListDataGridView"
        Me.NERIS_TypeListDataGridView.ReadOnly = True
        Me.NERIS_TypeListDataGridView.RowHeadersVisible = False
        Me.NERIS_TypeListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.NERIS_TypeListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NERIS_TypeListDataGridView.Size = New System.Drawing.Size(774, 56)
        Me.NERIS_TypeListDataGridView.TabIndex = 2
        Me.NERIS_TypeListDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "value"
        Me.DataGridViewTextBoxColumn2.HeaderText = "value"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "description"
        Me.DataGridViewTextBoxColumn3.HeaderText = "description"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 600
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "type"
        Me.DataGridViewTextBoxColumn4.HeaderText = "type"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "active"
        Me.DataGridViewTextBoxColumn1.HeaderText = "active"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "guid"
        Me.DataGridViewTextBoxColumn5.HeaderText = "guid"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'NERIS_TypeListBindingSource
        '
        Me.NERIS_TypeListBindingSource.DataMember = "NERIS_TypeList"
        Me.NERIS_TypeListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.NERIS_TypeListDataGridView)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 49)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(782, 95)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(604, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 18)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Double click to select"
        '
        'NERIS_TypeListTableAdapter
        '
        Me.NERIS_TypeListTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.NERIS_CloseReportTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_entity_fdTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_incidentTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_dispatch_commentsTableAdapter = Nothing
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
        Me.TableAdapterManager.NERIS_TypeListTableAdapter = Me.NERIS_TypeListTableAdapter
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
        'NERIS_UnitBindingSource
        '
        Me.NERIS_UnitBindingSource.DataMember = "NERIS_Unit"
        Me.NERIS_UnitBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_UnitTableAdapter
        '
        Me.NERIS_UnitTableAdapter.ClearBeforeFill = True
        '
        'NERIS_rel_dept_fd_servBindingSource
        '
        Me.NERIS_rel_dept_fd_servBindingSource.DataMember = "NERIS_rel_dept_fd_serv"
        Me.NERIS_rel_dept_fd_servBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_rel_dept_fd_servTableAdapter
        '
        Me.NERIS_rel_dept_fd_servTableAdapter.ClearBeforeFill = True
        '
        'NERIS_rel_dept_ems_servBindingSource
        '
        Me.NERIS_rel_dept_ems_servBindingSource.DataMember = "NERIS_rel_dept_ems_serv"
        Me.NERIS_rel_dept_ems_servBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_rel_dept_ems_servTableAdapter
        '
        Me.NERIS_rel_dept_ems_servTableAdapter.ClearBeforeFill = True
        '
        'NERIS_rev_dept_invest_servBindingSource
        '
        Me.NERIS_rev_dept_invest_servBindingSource.DataMember = "NERIS_rev_dept_invest_serv"
        Me.NERIS_rev_dept_invest_servBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_rev_dept_invest_servTableAdapter
        '
        Me.NERIS_rev_dept_invest_servTableAdapter.ClearBeforeFill = True
        '
        'frmNERIS_SelectionList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 156)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_SelectionList"
        Me.Text = "NERIS Selection List"
        CType(Me.NERIS_TypeListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_TypeListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.NERIS_UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_rel_dept_fd_servBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_rel_dept_ems_servBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_rev_dept_invest_servBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents NERIS_TypeListBindingSource As BindingSource
    Friend WithEvents NERIS_TypeListTableAdapter As DataDemonDataSetTableAdapters.NERIS_TypeListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NERIS_TypeListDataGridView As DataGridView
    Friend WithEvents NERIS_UnitBindingSource As BindingSource
    Friend WithEvents NERIS_UnitTableAdapter As DataDemonDataSetTableAdapters.NERIS_UnitTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents NERIS_rel_dept_fd_servBindingSource As BindingSource
    Friend WithEvents NERIS_rel_dept_fd_servTableAdapter As DataDemonDataSetTableAdapters.NERIS_rel_dept_fd_servTableAdapter
    Friend WithEvents NERIS_rel_dept_ems_servBindingSource As BindingSource
    Friend WithEvents NERIS_rel_dept_ems_servTableAdapter As DataDemonDataSetTableAdapters.NERIS_rel_dept_ems_servTableAdapter
    Friend WithEvents NERIS_rev_dept_invest_servBindingSource As BindingSource
    Friend WithEvents NERIS_rev_dept_invest_servTableAdapter As DataDemonDataSetTableAdapters.NERIS_rev_dept_invest_servTableAdapter
End Class
