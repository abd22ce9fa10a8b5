<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStation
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
        Dim FDIDLabel As System.Windows.Forms.Label
        Dim StationLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim TownLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipCodeLabel As System.Windows.Forms.Label
        Dim CountyLabel As System.Windows.Forms.Label
        Dim CountyIDLabel As System.Windows.Forms.Label
        Dim PhoneNumberLabel As System.Windows.Forms.Label
        Dim FaxNumberLabel As System.Windows.Forms.Label
        Dim EmailAdderessLabel As System.Windows.Forms.Label
        Dim NFIRSoffsetLabel As System.Windows.Forms.Label
        Dim ApparatusListLabel As System.Windows.Forms.Label
        Dim ApparatusList_2Label As System.Windows.Forms.Label
        Dim Fire_OffsetLabel As System.Windows.Forms.Label
        Dim FireOffset_2Label As System.Windows.Forms.Label
        Dim EmsIDLabel As System.Windows.Forms.Label
        Dim EMS_OffsetLabel As System.Windows.Forms.Label
        Dim EmsApparatusLabel As System.Windows.Forms.Label
        Dim PopEmailFilterLabel As System.Windows.Forms.Label
        Dim PopSubjectFilterLabel As System.Windows.Forms.Label
        Dim PopEmailFilter_2Label As System.Windows.Forms.Label
        Dim PopSubjectFilter_2Label As System.Windows.Forms.Label
        Dim AutoLogoutTimeLabel As System.Windows.Forms.Label
        Dim BackupPathLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStation))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.FireStationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FireStationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.PicStation = New System.Windows.Forms.PictureBox()
        Me.StationLabel = New System.Windows.Forms.Label()
        Me.DepartmentGroupBox = New System.Windows.Forms.GroupBox()
        Me.FDIDTextBox = New System.Windows.Forms.TextBox()
        Me.StationTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.TownTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.ZipCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CountyTextBox = New System.Windows.Forms.TextBox()
        Me.CountyIDTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneNumberTextBox = New System.Windows.Forms.TextBox()
        Me.FaxNumberTextBox = New System.Windows.Forms.TextBox()
        Me.EmailAdderessTextBox = New System.Windows.Forms.TextBox()
        Me.NFIRSoffsetTextBox = New System.Windows.Forms.TextBox()
        Me.ImporterGroupBox = New System.Windows.Forms.GroupBox()
        Me.ApparatusListTextBox = New System.Windows.Forms.TextBox()
        Me.ApparatusList_2TextBox = New System.Windows.Forms.TextBox()
        Me.Fire_OffsetTextBox = New System.Windows.Forms.TextBox()
        Me.FireOffset_2TextBox = New System.Windows.Forms.TextBox()
        Me.EmsIDTextBox = New System.Windows.Forms.TextBox()
        Me.EMS_OffsetTextBox = New System.Windows.Forms.TextBox()
        Me.EmsApparatusTextBox = New System.Windows.Forms.TextBox()
        Me.PopEmailFilterTextBox = New System.Windows.Forms.TextBox()
        Me.PopSubjectFilterTextBox = New System.Windows.Forms.TextBox()
        Me.PopEmailFilter_2TextBox = New System.Windows.Forms.TextBox()
        Me.PopSubjectFilter_2TextBox = New System.Windows.Forms.TextBox()
        Me.AutoLogoutTimeTextBox = New System.Windows.Forms.TextBox()
        Me.BackupPathTextBox = New System.Windows.Forms.TextBox()
        Me.MailSetupButton = New System.Windows.Forms.Button()
        Me.LosapSetupButton = New System.Windows.Forms.Button()
        Me.NerisEntityButton = New System.Windows.Forms.Button()
        FDIDLabel = New System.Windows.Forms.Label()
        StationLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        TownLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        ZipCodeLabel = New System.Windows.Forms.Label()
        CountyLabel = New System.Windows.Forms.Label()
        CountyIDLabel = New System.Windows.Forms.Label()
        PhoneNumberLabel = New System.Windows.Forms.Label()
        FaxNumberLabel = New System.Windows.Forms.Label()
        EmailAdderessLabel = New System.Windows.Forms.Label()
        NFIRSoffsetLabel = New System.Windows.Forms.Label()
        ApparatusListLabel = New System.Windows.Forms.Label()
        ApparatusList_2Label = New System.Windows.Forms.Label()
        Fire_OffsetLabel = New System.Windows.Forms.Label()
        FireOffset_2Label = New System.Windows.Forms.Label()
        EmsIDLabel = New System.Windows.Forms.Label()
        EMS_OffsetLabel = New System.Windows.Forms.Label()
        EmsApparatusLabel = New System.Windows.Forms.Label()
        PopEmailFilterLabel = New System.Windows.Forms.Label()
        PopSubjectFilterLabel = New System.Windows.Forms.Label()
        PopEmailFilter_2Label = New System.Windows.Forms.Label()
        PopSubjectFilter_2Label = New System.Windows.Forms.Label()
        AutoLogoutTimeLabel = New System.Windows.Forms.Label()
        BackupPathLabel = New System.Windows.Forms.Label()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DepartmentGroupBox.SuspendLayout()
        Me.ImporterGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FireStationBindingSource
        '
        Me.FireStationBindingSource.DataMember = "FireStation"
        Me.FireStationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'FireStationTableAdapter
        '
        Me.FireStationTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FireStationTableAdapter = Me.FireStationTableAdapter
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
        'PicSave
        '
        Me.PicSave.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(12, 8)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 0
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.Location = New System.Drawing.Point(16, 44)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(32, 16)
        Me.lblSave.Text = "Save"
        '
        'PicStation
        '
        Me.PicStation.Image = Global.Data_Demon.My.Resources.Resources.firestation
        Me.PicStation.Location = New System.Drawing.Point(640, 8)
        Me.PicStation.Name = "PicStation"
        Me.PicStation.Size = New System.Drawing.Size(100, 70)
        Me.PicStation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicStation.TabIndex = 0
        Me.PicStation.TabStop = False
        '
        'StationLabel
        '
        Me.StationLabel.AutoSize = True
        Me.StationLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationLabel.Location = New System.Drawing.Point(300, 20)
        Me.StationLabel.Name = "StationLabel"
        Me.StationLabel.Size = New System.Drawing.Size(90, 16)
        Me.StationLabel.Text = "Station"
        '
        'FDIDLabel
        '
        FDIDLabel.AutoSize = True
        FDIDLabel.Location = New System.Drawing.Point(10, 29)
        FDIDLabel.Name = "FDIDLabel"
        FDIDLabel.Size = New System.Drawing.Size(40, 16)
        FDIDLabel.Text = "FDID:"
        '
        'FDIDTextBox
        '
        Me.FDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "FDID", True))
        Me.FDIDTextBox.Location = New System.Drawing.Point(130, 26)
        Me.FDIDTextBox.Name = "FDIDTextBox"
        Me.FDIDTextBox.Size = New System.Drawing.Size(220, 23)
        Me.FDIDTextBox.TabIndex = 0
        '
        'StationLabel
        '
        StationLabel.AutoSize = True
        StationLabel.Location = New System.Drawing.Point(375, 29)
        StationLabel.Name = "StationLabel"
        StationLabel.Size = New System.Drawing.Size(64, 16)
        StationLabel.Text = "Station:"
        '
        'StationTextBox
        '
        Me.StationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "Station", True))
        Me.StationTextBox.Location = New System.Drawing.Point(495, 26)
        Me.StationTextBox.Name = "StationTextBox"
        Me.StationTextBox.Size = New System.Drawing.Size(220, 23)
        Me.StationTextBox.TabIndex = 1
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(10, 60)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(64, 16)
        AddressLabel.Text = "Address:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(130, 57)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(220, 23)
        Me.AddressTextBox.TabIndex = 2
        '
        'TownLabel
        '
        TownLabel.AutoSize = True
        TownLabel.Location = New System.Drawing.Point(375, 60)
        TownLabel.Name = "TownLabel"
        TownLabel.Size = New System.Drawing.Size(40, 16)
        TownLabel.Text = "Town:"
        '
        'TownTextBox
        '
        Me.TownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "Town", True))
        Me.TownTextBox.Location = New System.Drawing.Point(495, 57)
        Me.TownTextBox.Name = "TownTextBox"
        Me.TownTextBox.Size = New System.Drawing.Size(220, 23)
        Me.TownTextBox.TabIndex = 3
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(10, 91)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(48, 16)
        StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(130, 88)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(220, 23)
        Me.StateTextBox.TabIndex = 4
        '
        'ZipCodeLabel
        '
        ZipCodeLabel.AutoSize = True
        ZipCodeLabel.Location = New System.Drawing.Point(375, 91)
        ZipCodeLabel.Name = "ZipCodeLabel"
        ZipCodeLabel.Size = New System.Drawing.Size(72, 16)
        ZipCodeLabel.Text = "Zip Code:"
        '
        'ZipCodeTextBox
        '
        Me.ZipCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ZipCode", True))
        Me.ZipCodeTextBox.Location = New System.Drawing.Point(495, 88)
        Me.ZipCodeTextBox.Name = "ZipCodeTextBox"
        Me.ZipCodeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.ZipCodeTextBox.TabIndex = 5
        '
        'CountyLabel
        '
        CountyLabel.AutoSize = True
        CountyLabel.Location = New System.Drawing.Point(10, 122)
        CountyLabel.Name = "CountyLabel"
        CountyLabel.Size = New System.Drawing.Size(56, 16)
        CountyLabel.Text = "County:"
        '
        'CountyTextBox
        '
        Me.CountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "County", True))
        Me.CountyTextBox.Location = New System.Drawing.Point(130, 119)
        Me.CountyTextBox.Name = "CountyTextBox"
        Me.CountyTextBox.Size = New System.Drawing.Size(220, 23)
        Me.CountyTextBox.TabIndex = 6
        '
        'CountyIDLabel
        '
        CountyIDLabel.AutoSize = True
        CountyIDLabel.Location = New System.Drawing.Point(375, 122)
        CountyIDLabel.Name = "CountyIDLabel"
        CountyIDLabel.Size = New System.Drawing.Size(80, 16)
        CountyIDLabel.Text = "County ID:"
        '
        'CountyIDTextBox
        '
        Me.CountyIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "CountyID", True))
        Me.CountyIDTextBox.Location = New System.Drawing.Point(495, 119)
        Me.CountyIDTextBox.Name = "CountyIDTextBox"
        Me.CountyIDTextBox.Size = New System.Drawing.Size(220, 23)
        Me.CountyIDTextBox.TabIndex = 7
        '
        'PhoneNumberLabel
        '
        PhoneNumberLabel.AutoSize = True
        PhoneNumberLabel.Location = New System.Drawing.Point(10, 153)
        PhoneNumberLabel.Name = "PhoneNumberLabel"
        PhoneNumberLabel.Size = New System.Drawing.Size(104, 16)
        PhoneNumberLabel.Text = "Phone Number:"
        '
        'PhoneNumberTextBox
        '
        Me.PhoneNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PhoneNumber", True))
        Me.PhoneNumberTextBox.Location = New System.Drawing.Point(130, 150)
        Me.PhoneNumberTextBox.Name = "PhoneNumberTextBox"
        Me.PhoneNumberTextBox.Size = New System.Drawing.Size(220, 23)
        Me.PhoneNumberTextBox.TabIndex = 8
        '
        'FaxNumberLabel
        '
        FaxNumberLabel.AutoSize = True
        FaxNumberLabel.Location = New System.Drawing.Point(375, 153)
        FaxNumberLabel.Name = "FaxNumberLabel"
        FaxNumberLabel.Size = New System.Drawing.Size(88, 16)
        FaxNumberLabel.Text = "Fax Number:"
        '
        'FaxNumberTextBox
        '
        Me.FaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "FaxNumber", True))
        Me.FaxNumberTextBox.Location = New System.Drawing.Point(495, 150)
        Me.FaxNumberTextBox.Name = "FaxNumberTextBox"
        Me.FaxNumberTextBox.Size = New System.Drawing.Size(220, 23)
        Me.FaxNumberTextBox.TabIndex = 9
        '
        'EmailAdderessLabel
        '
        EmailAdderessLabel.AutoSize = True
        EmailAdderessLabel.Location = New System.Drawing.Point(10, 184)
        EmailAdderessLabel.Name = "EmailAdderessLabel"
        EmailAdderessLabel.Size = New System.Drawing.Size(120, 16)
        EmailAdderessLabel.Text = "E-mail Address:"
        '
        'EmailAdderessTextBox
        '
        Me.EmailAdderessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmailAdderess", True))
        Me.EmailAdderessTextBox.Location = New System.Drawing.Point(130, 181)
        Me.EmailAdderessTextBox.Name = "EmailAdderessTextBox"
        Me.EmailAdderessTextBox.Size = New System.Drawing.Size(220, 23)
        Me.EmailAdderessTextBox.TabIndex = 10
        '
        'NFIRSoffsetLabel
        '
        NFIRSoffsetLabel.AutoSize = True
        NFIRSoffsetLabel.Location = New System.Drawing.Point(375, 184)
        NFIRSoffsetLabel.Name = "NFIRSoffsetLabel"
        NFIRSoffsetLabel.Size = New System.Drawing.Size(104, 16)
        NFIRSoffsetLabel.Text = "NFIRS Offset:"
        '
        'NFIRSoffsetTextBox
        '
        Me.NFIRSoffsetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "NFIRSoffset", True))
        Me.NFIRSoffsetTextBox.Location = New System.Drawing.Point(495, 181)
        Me.NFIRSoffsetTextBox.Name = "NFIRSoffsetTextBox"
        Me.NFIRSoffsetTextBox.Size = New System.Drawing.Size(220, 23)
        Me.NFIRSoffsetTextBox.TabIndex = 11
        '
        'ApparatusListLabel
        '
        ApparatusListLabel.AutoSize = True
        ApparatusListLabel.Location = New System.Drawing.Point(10, 29)
        ApparatusListLabel.Name = "ApparatusListLabel"
        ApparatusListLabel.Size = New System.Drawing.Size(120, 16)
        ApparatusListLabel.Text = "Apparatus List:"
        '
        'ApparatusListTextBox
        '
        Me.ApparatusListTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.ApparatusListTextBox.Location = New System.Drawing.Point(130, 26)
        Me.ApparatusListTextBox.Name = "ApparatusListTextBox"
        Me.ApparatusListTextBox.Size = New System.Drawing.Size(220, 23)
        Me.ApparatusListTextBox.TabIndex = 12
        '
        'ApparatusList_2Label
        '
        ApparatusList_2Label.AutoSize = True
        ApparatusList_2Label.Location = New System.Drawing.Point(375, 29)
        ApparatusList_2Label.Name = "ApparatusList_2Label"
        ApparatusList_2Label.Size = New System.Drawing.Size(136, 16)
        ApparatusList_2Label.Text = "Apparatus List 2:"
        '
        'ApparatusList_2TextBox
        '
        Me.ApparatusList_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList_2", True))
        Me.ApparatusList_2TextBox.Location = New System.Drawing.Point(495, 26)
        Me.ApparatusList_2TextBox.Name = "ApparatusList_2TextBox"
        Me.ApparatusList_2TextBox.Size = New System.Drawing.Size(220, 23)
        Me.ApparatusList_2TextBox.TabIndex = 13
        '
        'Fire_OffsetLabel
        '
        Fire_OffsetLabel.AutoSize = True
        Fire_OffsetLabel.Location = New System.Drawing.Point(10, 60)
        Fire_OffsetLabel.Name = "Fire_OffsetLabel"
        Fire_OffsetLabel.Size = New System.Drawing.Size(96, 16)
        Fire_OffsetLabel.Text = "Fire Offset:"
        '
        'Fire_OffsetTextBox
        '
        Me.Fire_OffsetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "Fire Offset", True))
        Me.Fire_OffsetTextBox.Location = New System.Drawing.Point(130, 57)
        Me.Fire_OffsetTextBox.Name = "Fire_OffsetTextBox"
        Me.Fire_OffsetTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fire_OffsetTextBox.TabIndex = 14
        '
        'FireOffset_2Label
        '
        FireOffset_2Label.AutoSize = True
        FireOffset_2Label.Location = New System.Drawing.Point(375, 60)
        FireOffset_2Label.Name = "FireOffset_2Label"
        FireOffset_2Label.Size = New System.Drawing.Size(112, 16)
        FireOffset_2Label.Text = "Fire Offset 2:"
        '
        'FireOffset_2TextBox
        '
        Me.FireOffset_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "FireOffset_2", True))
        Me.FireOffset_2TextBox.Location = New System.Drawing.Point(495, 57)
        Me.FireOffset_2TextBox.Name = "FireOffset_2TextBox"
        Me.FireOffset_2TextBox.Size = New System.Drawing.Size(220, 23)
        Me.FireOffset_2TextBox.TabIndex = 15
        '
        'EmsIDLabel
        '
        EmsIDLabel.AutoSize = True
        EmsIDLabel.Location = New System.Drawing.Point(10, 91)
        EmsIDLabel.Name = "EmsIDLabel"
        EmsIDLabel.Size = New System.Drawing.Size(56, 16)
        EmsIDLabel.Text = "EMS ID:"
        '
        'EmsIDTextBox
        '
        Me.EmsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmsID", True))
        Me.EmsIDTextBox.Location = New System.Drawing.Point(130, 88)
        Me.EmsIDTextBox.Name = "EmsIDTextBox"
        Me.EmsIDTextBox.Size = New System.Drawing.Size(220, 23)
        Me.EmsIDTextBox.TabIndex = 16
        '
        'EMS_OffsetLabel
        '
        EMS_OffsetLabel.AutoSize = True
        EMS_OffsetLabel.Location = New System.Drawing.Point(375, 91)
        EMS_OffsetLabel.Name = "EMS_OffsetLabel"
        EMS_OffsetLabel.Size = New System.Drawing.Size(88, 16)
        EMS_OffsetLabel.Text = "EMS Offset:"
        '
        'EMS_OffsetTextBox
        '
        Me.EMS_OffsetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EMS Offset", True))
        Me.EMS_OffsetTextBox.Location = New System.Drawing.Point(495, 88)
        Me.EMS_OffsetTextBox.Name = "EMS_OffsetTextBox"
        Me.EMS_OffsetTextBox.Size = New System.Drawing.Size(220, 23)
        Me.EMS_OffsetTextBox.TabIndex = 17
        '
        'EmsApparatusLabel
        '
        EmsApparatusLabel.AutoSize = True
        EmsApparatusLabel.Location = New System.Drawing.Point(10, 122)
        EmsApparatusLabel.Name = "EmsApparatusLabel"
        EmsApparatusLabel.Size = New System.Drawing.Size(112, 16)
        EmsApparatusLabel.Text = "EMS Apparatus:"
        '
        'EmsApparatusTextBox
        '
        Me.EmsApparatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmsApparatus", True))
        Me.EmsApparatusTextBox.Location = New System.Drawing.Point(130, 119)
        Me.EmsApparatusTextBox.Name = "EmsApparatusTextBox"
        Me.EmsApparatusTextBox.Size = New System.Drawing.Size(220, 23)
        Me.EmsApparatusTextBox.TabIndex = 18
        '
        'PopEmailFilterLabel
        '
        PopEmailFilterLabel.AutoSize = True
        PopEmailFilterLabel.Location = New System.Drawing.Point(375, 122)
        PopEmailFilterLabel.Name = "PopEmailFilterLabel"
        PopEmailFilterLabel.Size = New System.Drawing.Size(112, 16)
        PopEmailFilterLabel.Text = "E-mail Filter:"
        '
        'PopEmailFilterTextBox
        '
        Me.PopEmailFilterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.PopEmailFilterTextBox.Location = New System.Drawing.Point(495, 119)
        Me.PopEmailFilterTextBox.Name = "PopEmailFilterTextBox"
        Me.PopEmailFilterTextBox.Size = New System.Drawing.Size(220, 23)
        Me.PopEmailFilterTextBox.TabIndex = 19
        '
        'PopSubjectFilterLabel
        '
        PopSubjectFilterLabel.AutoSize = True
        PopSubjectFilterLabel.Location = New System.Drawing.Point(10, 153)
        PopSubjectFilterLabel.Name = "PopSubjectFilterLabel"
        PopSubjectFilterLabel.Size = New System.Drawing.Size(120, 16)
        PopSubjectFilterLabel.Text = "Subject Filter:"
        '
        'PopSubjectFilterTextBox
        '
        Me.PopSubjectFilterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.PopSubjectFilterTextBox.Location = New System.Drawing.Point(130, 150)
        Me.PopSubjectFilterTextBox.Name = "PopSubjectFilterTextBox"
        Me.PopSubjectFilterTextBox.Size = New System.Drawing.Size(220, 23)
        Me.PopSubjectFilterTextBox.TabIndex = 20
        '
        'PopEmailFilter_2Label
        '
        PopEmailFilter_2Label.AutoSize = True
        PopEmailFilter_2Label.Location = New System.Drawing.Point(375, 153)
        PopEmailFilter_2Label.Name = "PopEmailFilter_2Label"
        PopEmailFilter_2Label.Size = New System.Drawing.Size(128, 16)
        PopEmailFilter_2Label.Text = "E-mail Filter 2:"
        '
        'PopEmailFilter_2TextBox
        '
        Me.PopEmailFilter_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailFilter_2", True))
        Me.PopEmailFilter_2TextBox.Location = New System.Drawing.Point(495, 150)
        Me.PopEmailFilter_2TextBox.Name = "PopEmailFilter_2TextBox"
        Me.PopEmailFilter_2TextBox.Size = New System.Drawing.Size(220, 23)
        Me.PopEmailFilter_2TextBox.TabIndex = 21
        '
        'PopSubjectFilter_2Label
        '
        PopSubjectFilter_2Label.AutoSize = True
        PopSubjectFilter_2Label.Location = New System.Drawing.Point(10, 184)
        PopSubjectFilter_2Label.Name = "PopSubjectFilter_2Label"
        PopSubjectFilter_2Label.Size = New System.Drawing.Size(136, 16)
        PopSubjectFilter_2Label.Text = "Subject Filter 2:"
        '
        'PopSubjectFilter_2TextBox
        '
        Me.PopSubjectFilter_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopSubjectFilter_2", True))
        Me.PopSubjectFilter_2TextBox.Location = New System.Drawing.Point(130, 181)
        Me.PopSubjectFilter_2TextBox.Name = "PopSubjectFilter_2TextBox"
        Me.PopSubjectFilter_2TextBox.Size = New System.Drawing.Size(220, 23)
        Me.PopSubjectFilter_2TextBox.TabIndex = 22
        '
        'AutoLogoutTimeLabel
        '
        AutoLogoutTimeLabel.AutoSize = True
        AutoLogoutTimeLabel.Location = New System.Drawing.Point(22, 512)
        AutoLogoutTimeLabel.Name = "AutoLogoutTimeLabel"
        AutoLogoutTimeLabel.Size = New System.Drawing.Size(144, 16)
        AutoLogoutTimeLabel.Text = "Auto Logout (min):"
        '
        'AutoLogoutTimeTextBox
        '
        Me.AutoLogoutTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "AutoLogoutTime", True))
        Me.AutoLogoutTimeTextBox.Location = New System.Drawing.Point(142, 509)
        Me.AutoLogoutTimeTextBox.Name = "AutoLogoutTimeTextBox"
        Me.AutoLogoutTimeTextBox.Size = New System.Drawing.Size(60, 23)
        Me.AutoLogoutTimeTextBox.TabIndex = 23
        '
        'BackupPathLabel
        '
        BackupPathLabel.AutoSize = True
        BackupPathLabel.Location = New System.Drawing.Point(377, 512)
        BackupPathLabel.Name = "BackupPathLabel"
        BackupPathLabel.Size = New System.Drawing.Size(96, 16)
        BackupPathLabel.Text = "Backup Path:"
        '
        'BackupPathTextBox
        '
        Me.BackupPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "BackupPath", True))
        Me.BackupPathTextBox.Location = New System.Drawing.Point(497, 509)
        Me.BackupPathTextBox.Name = "BackupPathTextBox"
        Me.BackupPathTextBox.Size = New System.Drawing.Size(240, 23)
        Me.BackupPathTextBox.TabIndex = 24
        '
        'MailSetupButton
        '
        Me.MailSetupButton.Location = New System.Drawing.Point(12, 550)
        Me.MailSetupButton.Name = "MailSetupButton"
        Me.MailSetupButton.Size = New System.Drawing.Size(150, 27)
        Me.MailSetupButton.TabIndex = 25
        Me.MailSetupButton.Text = "E-mail Setup"
        Me.MailSetupButton.UseVisualStyleBackColor = True
        '
        'LosapSetupButton
        '
        Me.LosapSetupButton.Location = New System.Drawing.Point(172, 550)
        Me.LosapSetupButton.Name = "LosapSetupButton"
        Me.LosapSetupButton.Size = New System.Drawing.Size(150, 27)
        Me.LosapSetupButton.TabIndex = 26
        Me.LosapSetupButton.Text = "LOSAP Setup"
        Me.LosapSetupButton.UseVisualStyleBackColor = True
        '
        'NerisEntityButton
        '
        Me.NerisEntityButton.Location = New System.Drawing.Point(332, 550)
        Me.NerisEntityButton.Name = "NerisEntityButton"
        Me.NerisEntityButton.Size = New System.Drawing.Size(150, 27)
        Me.NerisEntityButton.TabIndex = 27
        Me.NerisEntityButton.Text = "NERIS Department"
        Me.NerisEntityButton.UseVisualStyleBackColor = True
        '
        'DepartmentGroupBox
        '
        Me.DepartmentGroupBox.Controls.Add(FDIDLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.FDIDTextBox)
        Me.DepartmentGroupBox.Controls.Add(StationLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.StationTextBox)
        Me.DepartmentGroupBox.Controls.Add(AddressLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.AddressTextBox)
        Me.DepartmentGroupBox.Controls.Add(TownLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.TownTextBox)
        Me.DepartmentGroupBox.Controls.Add(StateLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.StateTextBox)
        Me.DepartmentGroupBox.Controls.Add(ZipCodeLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.ZipCodeTextBox)
        Me.DepartmentGroupBox.Controls.Add(CountyLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.CountyTextBox)
        Me.DepartmentGroupBox.Controls.Add(CountyIDLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.CountyIDTextBox)
        Me.DepartmentGroupBox.Controls.Add(PhoneNumberLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.PhoneNumberTextBox)
        Me.DepartmentGroupBox.Controls.Add(FaxNumberLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.FaxNumberTextBox)
        Me.DepartmentGroupBox.Controls.Add(EmailAdderessLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.EmailAdderessTextBox)
        Me.DepartmentGroupBox.Controls.Add(NFIRSoffsetLabel)
        Me.DepartmentGroupBox.Controls.Add(Me.NFIRSoffsetTextBox)
        Me.DepartmentGroupBox.Location = New System.Drawing.Point(12, 84)
        Me.DepartmentGroupBox.Name = "DepartmentGroupBox"
        Me.DepartmentGroupBox.Size = New System.Drawing.Size(736, 220)
        Me.DepartmentGroupBox.TabIndex = 0
        Me.DepartmentGroupBox.TabStop = False
        Me.DepartmentGroupBox.Text = "Department"
        '
        'ImporterGroupBox
        '
        Me.ImporterGroupBox.Controls.Add(ApparatusListLabel)
        Me.ImporterGroupBox.Controls.Add(Me.ApparatusListTextBox)
        Me.ImporterGroupBox.Controls.Add(ApparatusList_2Label)
        Me.ImporterGroupBox.Controls.Add(Me.ApparatusList_2TextBox)
        Me.ImporterGroupBox.Controls.Add(Fire_OffsetLabel)
        Me.ImporterGroupBox.Controls.Add(Me.Fire_OffsetTextBox)
        Me.ImporterGroupBox.Controls.Add(FireOffset_2Label)
        Me.ImporterGroupBox.Controls.Add(Me.FireOffset_2TextBox)
        Me.ImporterGroupBox.Controls.Add(EmsIDLabel)
        Me.ImporterGroupBox.Controls.Add(Me.EmsIDTextBox)
        Me.ImporterGroupBox.Controls.Add(EMS_OffsetLabel)
        Me.ImporterGroupBox.Controls.Add(Me.EMS_OffsetTextBox)
        Me.ImporterGroupBox.Controls.Add(EmsApparatusLabel)
        Me.ImporterGroupBox.Controls.Add(Me.EmsApparatusTextBox)
        Me.ImporterGroupBox.Controls.Add(PopEmailFilterLabel)
        Me.ImporterGroupBox.Controls.Add(Me.PopEmailFilterTextBox)
        Me.ImporterGroupBox.Controls.Add(PopSubjectFilterLabel)
        Me.ImporterGroupBox.Controls.Add(Me.PopSubjectFilterTextBox)
        Me.ImporterGroupBox.Controls.Add(PopEmailFilter_2Label)
        Me.ImporterGroupBox.Controls.Add(Me.PopEmailFilter_2TextBox)
        Me.ImporterGroupBox.Controls.Add(PopSubjectFilter_2Label)
        Me.ImporterGroupBox.Controls.Add(Me.PopSubjectFilter_2TextBox)
        Me.ImporterGroupBox.Location = New System.Drawing.Point(12, 310)
        Me.ImporterGroupBox.Name = "ImporterGroupBox"
        Me.ImporterGroupBox.Size = New System.Drawing.Size(736, 190)
        Me.ImporterGroupBox.TabIndex = 1
        Me.ImporterGroupBox.TabStop = False
        Me.ImporterGroupBox.Text = "Incident Importer"
        '
        'frmStation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 590)
        Me.Controls.Add(Me.NerisEntityButton)
        Me.Controls.Add(Me.LosapSetupButton)
        Me.Controls.Add(Me.MailSetupButton)
        Me.Controls.Add(Me.BackupPathTextBox)
        Me.Controls.Add(BackupPathLabel)
        Me.Controls.Add(Me.AutoLogoutTimeTextBox)
        Me.Controls.Add(AutoLogoutTimeLabel)
        Me.Controls.Add(Me.ImporterGroupBox)
        Me.Controls.Add(Me.DepartmentGroupBox)
        Me.Controls.Add(Me.StationLabel)
        Me.Controls.Add(Me.PicStation)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PicSave)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Station"
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImporterGroupBox.ResumeLayout(False)
        Me.ImporterGroupBox.PerformLayout()
        Me.DepartmentGroupBox.ResumeLayout(False)
        Me.DepartmentGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents FireStationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FireStationTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents PicStation As System.Windows.Forms.PictureBox
    Friend WithEvents StationLabel As System.Windows.Forms.Label
    Friend WithEvents DepartmentGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountyIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailAdderessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NFIRSoffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImporterGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ApparatusListTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApparatusList_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fire_OffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FireOffset_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMS_OffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmsApparatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PopEmailFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PopSubjectFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PopEmailFilter_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PopSubjectFilter_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoLogoutTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BackupPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailSetupButton As System.Windows.Forms.Button
    Friend WithEvents LosapSetupButton As System.Windows.Forms.Button
    Friend WithEvents NerisEntityButton As System.Windows.Forms.Button
End Class
