<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditIncidentAttendance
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
        Dim ApparatusLabel As System.Windows.Forms.Label
        Dim PossitionLabel As System.Windows.Forms.Label
        Dim Last_NameLabel As System.Windows.Forms.Label
        Dim First_NameLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditIncidentAttendance))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSaveInventory = New System.Windows.Forms.PictureBox()
        Me.RankListPic = New System.Windows.Forms.PictureBox()
        Me.OmitFromLosapCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncidentAttendanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ApparatusComboBox = New System.Windows.Forms.ComboBox()
        Me.PossitionComboBox = New System.Windows.Forms.ComboBox()
        Me.Last_NameTextBox = New System.Windows.Forms.TextBox()
        Me.First_NameTextBox = New System.Windows.Forms.TextBox()
        Me.IDNumberTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.IncidentAttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        ID_NumberLabel = New System.Windows.Forms.Label()
        ApparatusLabel = New System.Windows.Forms.Label()
        PossitionLabel = New System.Windows.Forms.Label()
        Last_NameLabel = New System.Windows.Forms.Label()
        First_NameLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankListPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(5, 56)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 309
        ID_NumberLabel.Text = "ID Number:"
        '
        'ApparatusLabel
        '
        ApparatusLabel.AutoSize = True
        ApparatusLabel.Location = New System.Drawing.Point(8, 111)
        ApparatusLabel.Name = "ApparatusLabel"
        ApparatusLabel.Size = New System.Drawing.Size(71, 16)
        ApparatusLabel.TabIndex = 310
        ApparatusLabel.Text = "Apparatus:"
        '
        'PossitionLabel
        '
        PossitionLabel.AutoSize = True
        PossitionLabel.Location = New System.Drawing.Point(41, 141)
        PossitionLabel.Name = "PossitionLabel"
        PossitionLabel.Size = New System.Drawing.Size(38, 16)
        PossitionLabel.TabIndex = 311
        PossitionLabel.Text = "Duty:"
        '
        'Last_NameLabel
        '
        Last_NameLabel.AutoSize = True
        Last_NameLabel.Location = New System.Drawing.Point(188, 56)
        Last_NameLabel.Name = "Last_NameLabel"
        Last_NameLabel.Size = New System.Drawing.Size(73, 16)
        Last_NameLabel.TabIndex = 314
        Last_NameLabel.Text = "Last Name:"
        '
        'First_NameLabel
        '
        First_NameLabel.AutoSize = True
        First_NameLabel.Location = New System.Drawing.Point(432, 56)
        First_NameLabel.Name = "First_NameLabel"
        First_NameLabel.Size = New System.Drawing.Size(75, 16)
        First_NameLabel.TabIndex = 315
        First_NameLabel.Text = "First Name:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(116, 341)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 326
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(264, 111)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(264, 16)
        Label1.TabIndex = 310
        Label1.Text = "Apparatus list is eddited in the NERIS Station"
        '
        'PicSaveInventory
        '
        Me.PicSaveInventory.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveInventory.Location = New System.Drawing.Point(7, 3)
        Me.PicSaveInventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicSaveInventory.Name = "PicSaveInventory"
        Me.PicSaveInventory.Size = New System.Drawing.Size(30, 32)
        Me.PicSaveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveInventory.TabIndex = 305
        Me.PicSaveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveInventory, "Save Changes")
        '
        'RankListPic
        '
        Me.RankListPic.Image = My.Resources.Resources.edit5
        Me.RankListPic.Location = New System.Drawing.Point(243, 138)
        Me.RankListPic.Name = "RankListPic"
        Me.RankListPic.Size = New System.Drawing.Size(25, 24)
        Me.RankListPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RankListPic.TabIndex = 319
        Me.RankListPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RankListPic, "Edit Duty List")
        '
        'OmitFromLosapCheckBox
        '
        Me.OmitFromLosapCheckBox.DataBindings.Add("CheckState", Me.IncidentAttendanceBindingSource, "OmitFromLosap", True)
        Me.OmitFromLosapCheckBox.Location = New System.Drawing.Point(85, 168)
        Me.OmitFromLosapCheckBox.Name = "OmitFromLosapCheckBox"
        Me.OmitFromLosapCheckBox.Size = New System.Drawing.Size(152, 24)
        Me.OmitFromLosapCheckBox.TabIndex = 3
        Me.OmitFromLosapCheckBox.Text = "Omit from LOSAP"
        Me.OmitFromLosapCheckBox.UseVisualStyleBackColor = True
        '
        'IncidentAttendanceBindingSource
        '
        Me.IncidentAttendanceBindingSource.DataMember = "IncidentAttendance"
        Me.IncidentAttendanceBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApparatusComboBox
        '
        Me.ApparatusComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ApparatusComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ApparatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "ApparatusName", True))
        Me.ApparatusComboBox.FormattingEnabled = True
        Me.ApparatusComboBox.Location = New System.Drawing.Point(85, 108)
        Me.ApparatusComboBox.Name = "ApparatusComboBox"
        Me.ApparatusComboBox.Size = New System.Drawing.Size(152, 24)
        Me.ApparatusComboBox.TabIndex = 1
        '
        'PossitionComboBox
        '
        Me.PossitionComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PossitionComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PossitionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "Position", True))
        Me.PossitionComboBox.FormattingEnabled = True
        Me.PossitionComboBox.Location = New System.Drawing.Point(85, 138)
        Me.PossitionComboBox.Name = "PossitionComboBox"
        Me.PossitionComboBox.Size = New System.Drawing.Size(152, 24)
        Me.PossitionComboBox.TabIndex = 2
        '
        'Last_NameTextBox
        '
        Me.Last_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "LastName", True))
        Me.Last_NameTextBox.Location = New System.Drawing.Point(267, 53)
        Me.Last_NameTextBox.Name = "Last_NameTextBox"
        Me.Last_NameTextBox.ReadOnly = True
        Me.Last_NameTextBox.Size = New System.Drawing.Size(142, 23)
        Me.Last_NameTextBox.TabIndex = 315
        Me.Last_NameTextBox.TabStop = False
        '
        'First_NameTextBox
        '
        Me.First_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "FirstName", True))
        Me.First_NameTextBox.Location = New System.Drawing.Point(513, 53)
        Me.First_NameTextBox.Name = "First_NameTextBox"
        Me.First_NameTextBox.ReadOnly = True
        Me.First_NameTextBox.Size = New System.Drawing.Size(142, 23)
        Me.First_NameTextBox.TabIndex = 316
        Me.First_NameTextBox.TabStop = False
        '
        'IDNumberTextBox
        '
        Me.IDNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "IDNumber", True))
        Me.IDNumberTextBox.Location = New System.Drawing.Point(85, 53)
        Me.IDNumberTextBox.Name = "IDNumberTextBox"
        Me.IDNumberTextBox.Size = New System.Drawing.Size(73, 23)
        Me.IDNumberTextBox.TabIndex = 325
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(319, 338)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 327
        '
        'IncidentAttendanceTableAdapter
        '
        Me.IncidentAttendanceTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.NERIS_core_mod_entity_fdTableAdapter = Nothing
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
        'frmEditIncidentAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(677, 224)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Me.IDNumberTextBox)
        Me.Controls.Add(Me.RankListPic)
        Me.Controls.Add(First_NameLabel)
        Me.Controls.Add(Me.First_NameTextBox)
        Me.Controls.Add(Last_NameLabel)
        Me.Controls.Add(Me.Last_NameTextBox)
        Me.Controls.Add(PossitionLabel)
        Me.Controls.Add(Me.PossitionComboBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(ApparatusLabel)
        Me.Controls.Add(Me.ApparatusComboBox)
        Me.Controls.Add(ID_NumberLabel)
        Me.Controls.Add(Me.OmitFromLosapCheckBox)
        Me.Controls.Add(Me.PicSaveInventory)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditIncidentAttendance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Incident Attendance"
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankListPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicSaveInventory As PictureBox
    Friend WithEvents OmitFromLosapCheckBox As CheckBox
    Friend WithEvents ApparatusComboBox As ComboBox
    Friend WithEvents PossitionComboBox As ComboBox
    Friend WithEvents Last_NameTextBox As TextBox
    Friend WithEvents First_NameTextBox As TextBox
    Friend WithEvents RankListPic As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents IncidentAttendanceBindingSource As BindingSource
    Friend WithEvents IncidentAttendanceTableAdapter As DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDNumberTextBox As TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
End Class
