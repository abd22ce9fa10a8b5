<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_EditUnits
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
        Dim Unit_nuidLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim Unit_nameLabel As System.Windows.Forms.Label
        Dim Unit_typeLabel As System.Windows.Forms.Label
        Dim Unit_descriptionLabel As System.Windows.Forms.Label
        Dim Cad_designation_1Label As System.Windows.Forms.Label
        Dim Cad_designation_2Label As System.Windows.Forms.Label
        Dim Station_nuidLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_EditUnits))
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.NERIS_UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_UnitTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_UnitTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Unit_nuidTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_descriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Cad_designation_1TextBox = New System.Windows.Forms.TextBox()
        Me.Cad_designation_2TextBox = New System.Windows.Forms.TextBox()
        Me.Station_nuidTextBox = New System.Windows.Forms.TextBox()
        Me.SelectButton = New System.Windows.Forms.Button()
        Unit_nuidLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        Unit_nameLabel = New System.Windows.Forms.Label()
        Unit_typeLabel = New System.Windows.Forms.Label()
        Unit_descriptionLabel = New System.Windows.Forms.Label()
        Cad_designation_1Label = New System.Windows.Forms.Label()
        Cad_designation_2Label = New System.Windows.Forms.Label()
        Station_nuidLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Unit_nuidLabel
        '
        Unit_nuidLabel.AutoSize = True
        Unit_nuidLabel.Location = New System.Drawing.Point(101, 364)
        Unit_nuidLabel.Name = "Unit_nuidLabel"
        Unit_nuidLabel.Size = New System.Drawing.Size(63, 16)
        Unit_nuidLabel.TabIndex = 422
        Unit_nuidLabel.Text = "Unit nuid:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(354, 367)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 423
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Unit_nameLabel
        '
        Unit_nameLabel.AutoSize = True
        Unit_nameLabel.Location = New System.Drawing.Point(115, 69)
        Unit_nameLabel.Name = "Unit_nameLabel"
        Unit_nameLabel.Size = New System.Drawing.Size(72, 16)
        Unit_nameLabel.TabIndex = 424
        Unit_nameLabel.Text = "Unit Name:"
        '
        'Unit_typeLabel
        '
        Unit_typeLabel.AutoSize = True
        Unit_typeLabel.Location = New System.Drawing.Point(120, 108)
        Unit_typeLabel.Name = "Unit_typeLabel"
        Unit_typeLabel.Size = New System.Drawing.Size(67, 16)
        Unit_typeLabel.TabIndex = 425
        Unit_typeLabel.Text = "Unit Type:"
        '
        'Unit_descriptionLabel
        '
        Unit_descriptionLabel.AutoSize = True
        Unit_descriptionLabel.Location = New System.Drawing.Point(85, 146)
        Unit_descriptionLabel.Name = "Unit_descriptionLabel"
        Unit_descriptionLabel.Size = New System.Drawing.Size(102, 16)
        Unit_descriptionLabel.TabIndex = 426
        Unit_descriptionLabel.Text = "Unit Description:"
        '
        'Cad_designation_1Label
        '
        Cad_designation_1Label.AutoSize = True
        Cad_designation_1Label.Location = New System.Drawing.Point(69, 188)
        Cad_designation_1Label.Name = "Cad_designation_1Label"
        Cad_designation_1Label.Size = New System.Drawing.Size(118, 16)
        Cad_designation_1Label.TabIndex = 427
        Cad_designation_1Label.Text = "CAD Designation 1:"
        '
        'Cad_designation_2Label
        '
        Cad_designation_2Label.AutoSize = True
        Cad_designation_2Label.Location = New System.Drawing.Point(69, 226)
        Cad_designation_2Label.Name = "Cad_designation_2Label"
        Cad_designation_2Label.Size = New System.Drawing.Size(118, 16)
        Cad_designation_2Label.TabIndex = 428
        Cad_designation_2Label.Text = "CAD Designation 2:"
        '
        'Station_nuidLabel
        '
        Station_nuidLabel.AutoSize = True
        Station_nuidLabel.Location = New System.Drawing.Point(85, 393)
        Station_nuidLabel.Name = "Station_nuidLabel"
        Station_nuidLabel.Size = New System.Drawing.Size(79, 16)
        Station_nuidLabel.TabIndex = 429
        Station_nuidLabel.Text = "station nuid:"
        '
        'PicSave
        '
        Me.PicSave.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(12, 12)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 419
        Me.PicSave.TabStop = False
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(16, 48)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 420
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.NERIS_TypeListTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_UnitTableAdapter = Me.NERIS_UnitTableAdapter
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
        'Unit_nuidTextBox
        '
        Me.Unit_nuidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "Unit_nuid", True))
        Me.Unit_nuidTextBox.Location = New System.Drawing.Point(170, 361)
        Me.Unit_nuidTextBox.Name = "Unit_nuidTextBox"
        Me.Unit_nuidTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Unit_nuidTextBox.TabIndex = 423
        Me.Unit_nuidTextBox.TabStop = False
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(509, 364)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 424
        Me.Customers_CustomerIDTextBox.TabStop = False
        '
        'Unit_nameTextBox
        '
        Me.Unit_nameTextBox.BackColor = System.Drawing.Color.White
        Me.Unit_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "unit_name", True))
        Me.Unit_nameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Unit_nameTextBox.Location = New System.Drawing.Point(193, 66)
        Me.Unit_nameTextBox.Name = "Unit_nameTextBox"
        Me.Unit_nameTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Unit_nameTextBox.TabIndex = 0
        '
        'Unit_typeTextBox
        '
        Me.Unit_typeTextBox.BackColor = System.Drawing.Color.White
        Me.Unit_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "unit_type", True))
        Me.Unit_typeTextBox.ForeColor = System.Drawing.Color.Black
        Me.Unit_typeTextBox.Location = New System.Drawing.Point(193, 105)
        Me.Unit_typeTextBox.Name = "Unit_typeTextBox"
        Me.Unit_typeTextBox.ReadOnly = True
        Me.Unit_typeTextBox.Size = New System.Drawing.Size(212, 23)
        Me.Unit_typeTextBox.TabIndex = 426
        Me.Unit_typeTextBox.TabStop = False
        '
        'Unit_descriptionTextBox
        '
        Me.Unit_descriptionTextBox.BackColor = System.Drawing.Color.White
        Me.Unit_descriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "unit_description", True))
        Me.Unit_descriptionTextBox.ForeColor = System.Drawing.Color.Black
        Me.Unit_descriptionTextBox.Location = New System.Drawing.Point(193, 143)
        Me.Unit_descriptionTextBox.Name = "Unit_descriptionTextBox"
        Me.Unit_descriptionTextBox.ReadOnly = True
        Me.Unit_descriptionTextBox.Size = New System.Drawing.Size(502, 23)
        Me.Unit_descriptionTextBox.TabIndex = 427
        Me.Unit_descriptionTextBox.TabStop = False
        '
        'Cad_designation_1TextBox
        '
        Me.Cad_designation_1TextBox.BackColor = System.Drawing.Color.White
        Me.Cad_designation_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "cad_designation_1", True))
        Me.Cad_designation_1TextBox.ForeColor = System.Drawing.Color.Black
        Me.Cad_designation_1TextBox.Location = New System.Drawing.Point(193, 185)
        Me.Cad_designation_1TextBox.Name = "Cad_designation_1TextBox"
        Me.Cad_designation_1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Cad_designation_1TextBox.TabIndex = 1
        '
        'Cad_designation_2TextBox
        '
        Me.Cad_designation_2TextBox.BackColor = System.Drawing.Color.White
        Me.Cad_designation_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "cad_designation_2", True))
        Me.Cad_designation_2TextBox.ForeColor = System.Drawing.Color.Black
        Me.Cad_designation_2TextBox.Location = New System.Drawing.Point(193, 223)
        Me.Cad_designation_2TextBox.Name = "Cad_designation_2TextBox"
        Me.Cad_designation_2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Cad_designation_2TextBox.TabIndex = 2
        '
        'Station_nuidTextBox
        '
        Me.Station_nuidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_UnitBindingSource, "station_nuid", True))
        Me.Station_nuidTextBox.Location = New System.Drawing.Point(170, 390)
        Me.Station_nuidTextBox.Name = "Station_nuidTextBox"
        Me.Station_nuidTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Station_nuidTextBox.TabIndex = 430
        Me.Station_nuidTextBox.TabStop = False
        '
        'SelectButton
        '
        Me.SelectButton.Location = New System.Drawing.Point(411, 105)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectButton.TabIndex = 431
        Me.SelectButton.Text = "Select"
        Me.SelectButton.UseVisualStyleBackColor = True
        '
        'frmNERIS_EditUnits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 281)
        Me.Controls.Add(Me.SelectButton)
        Me.Controls.Add(Station_nuidLabel)
        Me.Controls.Add(Me.Station_nuidTextBox)
        Me.Controls.Add(Cad_designation_2Label)
        Me.Controls.Add(Me.Cad_designation_2TextBox)
        Me.Controls.Add(Cad_designation_1Label)
        Me.Controls.Add(Me.Cad_designation_1TextBox)
        Me.Controls.Add(Unit_descriptionLabel)
        Me.Controls.Add(Me.Unit_descriptionTextBox)
        Me.Controls.Add(Unit_typeLabel)
        Me.Controls.Add(Me.Unit_typeTextBox)
        Me.Controls.Add(Unit_nameLabel)
        Me.Controls.Add(Me.Unit_nameTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Unit_nuidLabel)
        Me.Controls.Add(Me.Unit_nuidTextBox)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_EditUnits"
        Me.Text = "Edit Units"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents NERIS_UnitBindingSource As BindingSource
    Friend WithEvents NERIS_UnitTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_UnitTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Unit_nuidTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents Unit_nameTextBox As TextBox
    Friend WithEvents Cad_designation_1TextBox As TextBox
    Friend WithEvents Cad_designation_2TextBox As TextBox
    Friend WithEvents Station_nuidTextBox As TextBox
    Friend WithEvents SelectButton As Button
    Public WithEvents Unit_typeTextBox As TextBox
    Public WithEvents Unit_descriptionTextBox As TextBox
End Class
