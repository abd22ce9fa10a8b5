<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_Entity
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
        Dim Neris_idLabel As System.Windows.Forms.Label
        Dim Dept_nuidLabel As System.Windows.Forms.Label
        Dim Fd_id_legacyLabel As System.Windows.Forms.Label
        Dim Fd_nameLabel As System.Windows.Forms.Label
        Dim Fd_parent_nameLabel As System.Windows.Forms.Label
        Dim Fd_child_nameLabel As System.Windows.Forms.Label
        Dim Fd_aid_nameLabel As System.Windows.Forms.Label
        Dim Fd_aid_typeLabel As System.Windows.Forms.Label
        Dim Fd_address_1Label As System.Windows.Forms.Label
        Dim Fd_address_2Label As System.Windows.Forms.Label
        Dim Fd_cityLabel As System.Windows.Forms.Label
        Dim Fd_stateLabel As System.Windows.Forms.Label
        Dim Fd_zipLabel As System.Windows.Forms.Label
        Dim Fd_mailing_address_1Label As System.Windows.Forms.Label
        Dim Fd_mailing_address_2Label As System.Windows.Forms.Label
        Dim Fd_mailing_cityLabel As System.Windows.Forms.Label
        Dim Fd_mailing_stateLabel As System.Windows.Forms.Label
        Dim Fd_mailing_zipLabel As System.Windows.Forms.Label
        Dim Fd_pointLabel As System.Windows.Forms.Label
        Dim Fd_emailLabel As System.Windows.Forms.Label
        Dim Fd_websiteLabel As System.Windows.Forms.Label
        Dim Fd_telephoneLabel As System.Windows.Forms.Label
        Dim Fd_typeLabel As System.Windows.Forms.Label
        Dim Fd_organizationLabel As System.Windows.Forms.Label
        Dim Fd_jurisiction_setLabel As System.Windows.Forms.Label
        Dim Fd_jurisdiction_typeLabel As System.Windows.Forms.Label
        Dim Fd_primary_division_setLabel As System.Windows.Forms.Label
        Dim Fd_primary_division_typeLabel As System.Windows.Forms.Label
        Dim Fd_coverage_setLabel As System.Windows.Forms.Label
        Dim Fd_coverage_typeLabel As System.Windows.Forms.Label
        Dim Fd_population_protectedLabel As System.Windows.Forms.Label
        Dim Fd_population_protected_sourceLabel As System.Windows.Forms.Label
        Dim Fd_station_countLabel As System.Windows.Forms.Label
        Dim Fd_fire_servicesLabel As System.Windows.Forms.Label
        Dim Fd_ems_servicesLabel As System.Windows.Forms.Label
        Dim Fd_investigation_servicesLabel As System.Windows.Forms.Label
        Dim Fd_continue_educationLabel As System.Windows.Forms.Label
        Dim Fd_shift_countLabel As System.Windows.Forms.Label
        Dim Fd_shift_durationLabel As System.Windows.Forms.Label
        Dim Fd_shift_signupLabel As System.Windows.Forms.Label
        Dim Dispatch_center_idLabel As System.Windows.Forms.Label
        Dim Dispatch_psap_typeLabel As System.Windows.Forms.Label
        Dim Dispatch_psap_jurisdictionLabel As System.Windows.Forms.Label
        Dim Dispatch_psap_disciplineLabel As System.Windows.Forms.Label
        Dim Dispatch_psap_capabilityLabel As System.Windows.Forms.Label
        Dim Dispatch_cad_softwareLabel As System.Windows.Forms.Label
        Dim Dispatch_protocol_fireLabel As System.Windows.Forms.Label
        Dim Dispatch_protocol_medicalLabel As System.Windows.Forms.Label
        Dim Dispatch_avl_usageLabel As System.Windows.Forms.Label
        Dim Rms_softwareLabel As System.Windows.Forms.Label
        Dim Staff_totalLabel As System.Windows.Forms.Label
        Dim Staff_active_ff_career_ftLabel As System.Windows.Forms.Label
        Dim Staff_active_ff_career_ptLabel As System.Windows.Forms.Label
        Dim Staff_active_ff_volunteerLabel As System.Windows.Forms.Label
        Dim Staff_active_ems_only_career_ftLabel As System.Windows.Forms.Label
        Dim Staff_active_ems_only_career_ptLabel As System.Windows.Forms.Label
        Dim Staff_active_ems_only_volunteerLabel As System.Windows.Forms.Label
        Dim Staff_active_civilians_career_ftLabel As System.Windows.Forms.Label
        Dim Staff_active_civilians_career_ptLabel As System.Windows.Forms.Label
        Dim Staff_active_civilians_volunteerLabel As System.Windows.Forms.Label
        Dim Assess_iso_ratingLabel As System.Windows.Forms.Label
        Dim Assess_cpse_acreditLabel As System.Windows.Forms.Label
        Dim Assess_caas_acreditLabel As System.Windows.Forms.Label
        Dim Station_numberLabel As System.Windows.Forms.Label
        Dim Station_nameLabel As System.Windows.Forms.Label
        Dim Station_neris_idLabel As System.Windows.Forms.Label
        Dim Station_address_1Label As System.Windows.Forms.Label
        Dim Station_address_2Label As System.Windows.Forms.Label
        Dim Station_cityLabel As System.Windows.Forms.Label
        Dim Station_stateLabel As System.Windows.Forms.Label
        Dim Station_zipLabel As System.Windows.Forms.Label
        Dim Station_locationLabel As System.Windows.Forms.Label
        Dim Station_geo_pointLabel As System.Windows.Forms.Label
        Dim StationFf_volunteerLabel As System.Windows.Forms.Label
        Dim StationFf_career_ftLabel As System.Windows.Forms.Label
        Dim StationFf_career_ptLabel As System.Windows.Forms.Label
        Dim StationEms_volunteerLabel As System.Windows.Forms.Label
        Dim StationEms_career_ftLabel As System.Windows.Forms.Label
        Dim StationEms_career_ptLabel As System.Windows.Forms.Label
        Dim StationTotal_staffLabel As System.Windows.Forms.Label
        Dim StationNeris_idLabel As System.Windows.Forms.Label
        Dim StationDept_nuidLabel As System.Windows.Forms.Label
        Dim Station_nuidLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_Entity))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.NERIS_core_mod_entity_fdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_stationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_rel_dept_fd_servBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_rel_dept_ems_servBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_rev_dept_invest_servBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_core_mod_entity_fdTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_core_mod_entity_fdTableAdapter()
        Me.NERIS_stationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_stationTableAdapter()
        Me.NERIS_UnitTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_UnitTableAdapter()
        Me.NERIS_rel_dept_fd_servTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_rel_dept_fd_servTableAdapter()
        Me.NERIS_rel_dept_ems_servTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_rel_dept_ems_servTableAdapter()
        Me.NERIS_rev_dept_invest_servTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_rev_dept_invest_servTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.PicNeris = New System.Windows.Forms.PictureBox()
        Me.EntityLabel = New System.Windows.Forms.Label()
        Me.Neris_idTextBox = New System.Windows.Forms.TextBox()
        Me.Dept_nuidTextBox = New System.Windows.Forms.TextBox()
        Me.EntityTabControl = New System.Windows.Forms.TabControl()
        Me.DepartmentTabPage = New System.Windows.Forms.TabPage()
        Me.StationsTabPage = New System.Windows.Forms.TabPage()
        Me.ServicesTabPage = New System.Windows.Forms.TabPage()
        Me.Fd_id_legacyTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_parent_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_child_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_aid_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_aid_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_address_1TextBox = New System.Windows.Forms.TextBox()
        Me.Fd_address_2TextBox = New System.Windows.Forms.TextBox()
        Me.Fd_cityTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_stateTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_zipTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_mailing_address_1TextBox = New System.Windows.Forms.TextBox()
        Me.Fd_mailing_address_2TextBox = New System.Windows.Forms.TextBox()
        Me.Fd_mailing_cityTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_mailing_stateTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_mailing_zipTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_pointTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_emailTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_websiteTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_telephoneTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_organizationTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_jurisiction_setTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_jurisdiction_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_primary_division_setTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_primary_division_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_coverage_setTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_coverage_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_population_protectedTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_population_protected_sourceTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_station_countTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_fire_servicesTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_ems_servicesTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_investigation_servicesTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_continue_educationTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_shift_countTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_shift_durationTextBox = New System.Windows.Forms.TextBox()
        Me.Fd_shift_signupTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_center_idTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_psap_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_psap_jurisdictionTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_psap_disciplineTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_psap_capabilityTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_cad_softwareTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_protocol_fireTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_protocol_medicalTextBox = New System.Windows.Forms.TextBox()
        Me.Dispatch_avl_usageTextBox = New System.Windows.Forms.TextBox()
        Me.Rms_softwareTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_totalTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_ff_career_ftTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_ff_career_ptTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_ff_volunteerTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_ems_only_career_ftTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_ems_only_career_ptTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_ems_only_volunteerTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_civilians_career_ftTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_civilians_career_ptTextBox = New System.Windows.Forms.TextBox()
        Me.Staff_active_civilians_volunteerTextBox = New System.Windows.Forms.TextBox()
        Me.Assess_iso_ratingTextBox = New System.Windows.Forms.TextBox()
        Me.Assess_cpse_acreditTextBox = New System.Windows.Forms.TextBox()
        Me.Assess_caas_acreditTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.AddStationButton = New System.Windows.Forms.Button()
        Me.DeleteStationButton = New System.Windows.Forms.Button()
        Me.NERIS_stationDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Station_numberTextBox = New System.Windows.Forms.TextBox()
        Me.Station_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Station_neris_idTextBox = New System.Windows.Forms.TextBox()
        Me.Station_address_1TextBox = New System.Windows.Forms.TextBox()
        Me.Station_address_2TextBox = New System.Windows.Forms.TextBox()
        Me.Station_cityTextBox = New System.Windows.Forms.TextBox()
        Me.Station_stateTextBox = New System.Windows.Forms.TextBox()
        Me.Station_zipTextBox = New System.Windows.Forms.TextBox()
        Me.Station_locationTextBox = New System.Windows.Forms.TextBox()
        Me.Station_geo_pointTextBox = New System.Windows.Forms.TextBox()
        Me.StationFf_volunteerTextBox = New System.Windows.Forms.TextBox()
        Me.StationFf_career_ftTextBox = New System.Windows.Forms.TextBox()
        Me.StationFf_career_ptTextBox = New System.Windows.Forms.TextBox()
        Me.StationEms_volunteerTextBox = New System.Windows.Forms.TextBox()
        Me.StationEms_career_ftTextBox = New System.Windows.Forms.TextBox()
        Me.StationEms_career_ptTextBox = New System.Windows.Forms.TextBox()
        Me.StationTotal_staffTextBox = New System.Windows.Forms.TextBox()
        Me.StationNeris_idTextBox = New System.Windows.Forms.TextBox()
        Me.StationDept_nuidTextBox = New System.Windows.Forms.TextBox()
        Me.Station_nuidTextBox = New System.Windows.Forms.TextBox()
        Me.Station_Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.AddUnitButton = New System.Windows.Forms.Button()
        Me.EditUnitButton = New System.Windows.Forms.Button()
        Me.DeleteUnitButton = New System.Windows.Forms.Button()
        Me.NERIS_UnitDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FireServicesLabel = New System.Windows.Forms.Label()
        Me.AddFireButton = New System.Windows.Forms.Button()
        Me.RemoveFireButton = New System.Windows.Forms.Button()
        Me.FIRE_servDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMSServicesLabel = New System.Windows.Forms.Label()
        Me.AddEMSButton = New System.Windows.Forms.Button()
        Me.RemoveEMSButton = New System.Windows.Forms.Button()
        Me.EMS_servDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvestigationServicesLabel = New System.Windows.Forms.Label()
        Me.AddInvestigationButton = New System.Windows.Forms.Button()
        Me.RemoveInvestigationButton = New System.Windows.Forms.Button()
        Me.Investigation_servDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Neris_idLabel = New System.Windows.Forms.Label()
        Dept_nuidLabel = New System.Windows.Forms.Label()
        Fd_id_legacyLabel = New System.Windows.Forms.Label()
        Fd_nameLabel = New System.Windows.Forms.Label()
        Fd_parent_nameLabel = New System.Windows.Forms.Label()
        Fd_child_nameLabel = New System.Windows.Forms.Label()
        Fd_aid_nameLabel = New System.Windows.Forms.Label()
        Fd_aid_typeLabel = New System.Windows.Forms.Label()
        Fd_address_1Label = New System.Windows.Forms.Label()
        Fd_address_2Label = New System.Windows.Forms.Label()
        Fd_cityLabel = New System.Windows.Forms.Label()
        Fd_stateLabel = New System.Windows.Forms.Label()
        Fd_zipLabel = New System.Windows.Forms.Label()
        Fd_mailing_address_1Label = New System.Windows.Forms.Label()
        Fd_mailing_address_2Label = New System.Windows.Forms.Label()
        Fd_mailing_cityLabel = New System.Windows.Forms.Label()
        Fd_mailing_stateLabel = New System.Windows.Forms.Label()
        Fd_mailing_zipLabel = New System.Windows.Forms.Label()
        Fd_pointLabel = New System.Windows.Forms.Label()
        Fd_emailLabel = New System.Windows.Forms.Label()
        Fd_websiteLabel = New System.Windows.Forms.Label()
        Fd_telephoneLabel = New System.Windows.Forms.Label()
        Fd_typeLabel = New System.Windows.Forms.Label()
        Fd_organizationLabel = New System.Windows.Forms.Label()
        Fd_jurisiction_setLabel = New System.Windows.Forms.Label()
        Fd_jurisdiction_typeLabel = New System.Windows.Forms.Label()
        Fd_primary_division_setLabel = New System.Windows.Forms.Label()
        Fd_primary_division_typeLabel = New System.Windows.Forms.Label()
        Fd_coverage_setLabel = New System.Windows.Forms.Label()
        Fd_coverage_typeLabel = New System.Windows.Forms.Label()
        Fd_population_protectedLabel = New System.Windows.Forms.Label()
        Fd_population_protected_sourceLabel = New System.Windows.Forms.Label()
        Fd_station_countLabel = New System.Windows.Forms.Label()
        Fd_fire_servicesLabel = New System.Windows.Forms.Label()
        Fd_ems_servicesLabel = New System.Windows.Forms.Label()
        Fd_investigation_servicesLabel = New System.Windows.Forms.Label()
        Fd_continue_educationLabel = New System.Windows.Forms.Label()
        Fd_shift_countLabel = New System.Windows.Forms.Label()
        Fd_shift_durationLabel = New System.Windows.Forms.Label()
        Fd_shift_signupLabel = New System.Windows.Forms.Label()
        Dispatch_center_idLabel = New System.Windows.Forms.Label()
        Dispatch_psap_typeLabel = New System.Windows.Forms.Label()
        Dispatch_psap_jurisdictionLabel = New System.Windows.Forms.Label()
        Dispatch_psap_disciplineLabel = New System.Windows.Forms.Label()
        Dispatch_psap_capabilityLabel = New System.Windows.Forms.Label()
        Dispatch_cad_softwareLabel = New System.Windows.Forms.Label()
        Dispatch_protocol_fireLabel = New System.Windows.Forms.Label()
        Dispatch_protocol_medicalLabel = New System.Windows.Forms.Label()
        Dispatch_avl_usageLabel = New System.Windows.Forms.Label()
        Rms_softwareLabel = New System.Windows.Forms.Label()
        Staff_totalLabel = New System.Windows.Forms.Label()
        Staff_active_ff_career_ftLabel = New System.Windows.Forms.Label()
        Staff_active_ff_career_ptLabel = New System.Windows.Forms.Label()
        Staff_active_ff_volunteerLabel = New System.Windows.Forms.Label()
        Staff_active_ems_only_career_ftLabel = New System.Windows.Forms.Label()
        Staff_active_ems_only_career_ptLabel = New System.Windows.Forms.Label()
        Staff_active_ems_only_volunteerLabel = New System.Windows.Forms.Label()
        Staff_active_civilians_career_ftLabel = New System.Windows.Forms.Label()
        Staff_active_civilians_career_ptLabel = New System.Windows.Forms.Label()
        Staff_active_civilians_volunteerLabel = New System.Windows.Forms.Label()
        Assess_iso_ratingLabel = New System.Windows.Forms.Label()
        Assess_cpse_acreditLabel = New System.Windows.Forms.Label()
        Assess_caas_acreditLabel = New System.Windows.Forms.Label()
        Station_numberLabel = New System.Windows.Forms.Label()
        Station_nameLabel = New System.Windows.Forms.Label()
        Station_neris_idLabel = New System.Windows.Forms.Label()
        Station_address_1Label = New System.Windows.Forms.Label()
        Station_address_2Label = New System.Windows.Forms.Label()
        Station_cityLabel = New System.Windows.Forms.Label()
        Station_stateLabel = New System.Windows.Forms.Label()
        Station_zipLabel = New System.Windows.Forms.Label()
        Station_locationLabel = New System.Windows.Forms.Label()
        Station_geo_pointLabel = New System.Windows.Forms.Label()
        StationFf_volunteerLabel = New System.Windows.Forms.Label()
        StationFf_career_ftLabel = New System.Windows.Forms.Label()
        StationFf_career_ptLabel = New System.Windows.Forms.Label()
        StationEms_volunteerLabel = New System.Windows.Forms.Label()
        StationEms_career_ftLabel = New System.Windows.Forms.Label()
        StationEms_career_ptLabel = New System.Windows.Forms.Label()
        StationTotal_staffLabel = New System.Windows.Forms.Label()
        StationNeris_idLabel = New System.Windows.Forms.Label()
        StationDept_nuidLabel = New System.Windows.Forms.Label()
        Station_nuidLabel = New System.Windows.Forms.Label()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_core_mod_entity_fdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_stationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_rel_dept_fd_servBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_rel_dept_ems_servBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_rev_dept_invest_servBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNeris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_stationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_UnitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIRE_servDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMS_servDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Investigation_servDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EntityTabControl.SuspendLayout()
        Me.DepartmentTabPage.SuspendLayout()
        Me.StationsTabPage.SuspendLayout()
        Me.ServicesTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NERIS_core_mod_entity_fdBindingSource
        '
        Me.NERIS_core_mod_entity_fdBindingSource.DataMember = "NERIS_core_mod_entity_fd"
        Me.NERIS_core_mod_entity_fdBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_stationBindingSource
        '
        Me.NERIS_stationBindingSource.DataMember = "NERIS_station"
        Me.NERIS_stationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_UnitBindingSource
        '
        Me.NERIS_UnitBindingSource.DataMember = "NERIS_Unit"
        Me.NERIS_UnitBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_rel_dept_fd_servBindingSource
        '
        Me.NERIS_rel_dept_fd_servBindingSource.DataMember = "NERIS_rel_dept_fd_serv"
        Me.NERIS_rel_dept_fd_servBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_rel_dept_ems_servBindingSource
        '
        Me.NERIS_rel_dept_ems_servBindingSource.DataMember = "NERIS_rel_dept_ems_serv"
        Me.NERIS_rel_dept_ems_servBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_rev_dept_invest_servBindingSource
        '
        Me.NERIS_rev_dept_invest_servBindingSource.DataMember = "NERIS_rev_dept_invest_serv"
        Me.NERIS_rev_dept_invest_servBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_core_mod_entity_fdTableAdapter
        '
        Me.NERIS_core_mod_entity_fdTableAdapter.ClearBeforeFill = True
        '
        'NERIS_stationTableAdapter
        '
        Me.NERIS_stationTableAdapter.ClearBeforeFill = True
        '
        'NERIS_UnitTableAdapter
        '
        Me.NERIS_UnitTableAdapter.ClearBeforeFill = True
        '
        'NERIS_rel_dept_fd_servTableAdapter
        '
        Me.NERIS_rel_dept_fd_servTableAdapter.ClearBeforeFill = True
        '
        'NERIS_rel_dept_ems_servTableAdapter
        '
        Me.NERIS_rel_dept_ems_servTableAdapter.ClearBeforeFill = True
        '
        'NERIS_rev_dept_invest_servTableAdapter
        '
        Me.NERIS_rev_dept_invest_servTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.NERIS_core_mod_entity_fdTableAdapter = Me.NERIS_core_mod_entity_fdTableAdapter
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
        Me.TableAdapterManager.NERIS_stationTableAdapter = Me.NERIS_stationTableAdapter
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
        'PicNeris
        '
        Me.PicNeris.Image = Global.Data_Demon.My.Resources.Resources.NERIS
        Me.PicNeris.Location = New System.Drawing.Point(880, 4)
        Me.PicNeris.Name = "PicNeris"
        Me.PicNeris.Size = New System.Drawing.Size(100, 50)
        Me.PicNeris.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicNeris.TabIndex = 0
        Me.PicNeris.TabStop = False
        '
        'EntityLabel
        '
        Me.EntityLabel.AutoSize = True
        Me.EntityLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntityLabel.Location = New System.Drawing.Point(120, 20)
        Me.EntityLabel.Name = "EntityLabel"
        Me.EntityLabel.Size = New System.Drawing.Size(180, 16)
        Me.EntityLabel.Text = "NERIS Department"
        '
        'Neris_idLabel
        '
        Neris_idLabel.AutoSize = True
        Neris_idLabel.Location = New System.Drawing.Point(380, 24)
        Neris_idLabel.Name = "Neris_idLabel"
        Neris_idLabel.Size = New System.Drawing.Size(72, 16)
        Neris_idLabel.Text = "NERIS ID:"
        '
        'Neris_idTextBox
        '
        Me.Neris_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_neris_id", True))
        Me.Neris_idTextBox.Location = New System.Drawing.Point(450, 21)
        Me.Neris_idTextBox.Name = "Neris_idTextBox"
        Me.Neris_idTextBox.Size = New System.Drawing.Size(160, 23)
        Me.Neris_idTextBox.TabIndex = 0
        '
        'Dept_nuidLabel
        '
        Dept_nuidLabel.AutoSize = True
        Dept_nuidLabel.Location = New System.Drawing.Point(630, 24)
        Dept_nuidLabel.Name = "Dept_nuidLabel"
        Dept_nuidLabel.Size = New System.Drawing.Size(88, 16)
        Dept_nuidLabel.Text = "Dept. nuid:"
        '
        'Dept_nuidTextBox
        '
        Me.Dept_nuidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "EntityID", True))
        Me.Dept_nuidTextBox.Location = New System.Drawing.Point(710, 21)
        Me.Dept_nuidTextBox.Name = "Dept_nuidTextBox"
        Me.Dept_nuidTextBox.ReadOnly = True
        Me.Dept_nuidTextBox.Size = New System.Drawing.Size(80, 23)
        Me.Dept_nuidTextBox.TabIndex = 1
        Me.Dept_nuidTextBox.TabStop = False
        '
        'Fd_id_legacyLabel
        '
        Fd_id_legacyLabel.AutoSize = True
        Fd_id_legacyLabel.Location = New System.Drawing.Point(8, 15)
        Fd_id_legacyLabel.Name = "Fd_id_legacyLabel"
        Fd_id_legacyLabel.Size = New System.Drawing.Size(128, 16)
        Fd_id_legacyLabel.Text = "Dept. ID legacy:"
        '
        'Fd_id_legacyTextBox
        '
        Me.Fd_id_legacyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_id_legacy", True))
        Me.Fd_id_legacyTextBox.Location = New System.Drawing.Point(243, 12)
        Me.Fd_id_legacyTextBox.Name = "Fd_id_legacyTextBox"
        Me.Fd_id_legacyTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_id_legacyTextBox.TabIndex = 0
        '
        'Fd_nameLabel
        '
        Fd_nameLabel.AutoSize = True
        Fd_nameLabel.Location = New System.Drawing.Point(8, 43)
        Fd_nameLabel.Name = "Fd_nameLabel"
        Fd_nameLabel.Size = New System.Drawing.Size(88, 16)
        Fd_nameLabel.Text = "Dept. name:"
        '
        'Fd_nameTextBox
        '
        Me.Fd_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_name", True))
        Me.Fd_nameTextBox.Location = New System.Drawing.Point(243, 40)
        Me.Fd_nameTextBox.Name = "Fd_nameTextBox"
        Me.Fd_nameTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_nameTextBox.TabIndex = 1
        '
        'Fd_parent_nameLabel
        '
        Fd_parent_nameLabel.AutoSize = True
        Fd_parent_nameLabel.Location = New System.Drawing.Point(8, 71)
        Fd_parent_nameLabel.Name = "Fd_parent_nameLabel"
        Fd_parent_nameLabel.Size = New System.Drawing.Size(144, 16)
        Fd_parent_nameLabel.Text = "Dept. parent name:"
        '
        'Fd_parent_nameTextBox
        '
        Me.Fd_parent_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_parent_name", True))
        Me.Fd_parent_nameTextBox.Location = New System.Drawing.Point(243, 68)
        Me.Fd_parent_nameTextBox.Name = "Fd_parent_nameTextBox"
        Me.Fd_parent_nameTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_parent_nameTextBox.TabIndex = 2
        '
        'Fd_child_nameLabel
        '
        Fd_child_nameLabel.AutoSize = True
        Fd_child_nameLabel.Location = New System.Drawing.Point(8, 99)
        Fd_child_nameLabel.Name = "Fd_child_nameLabel"
        Fd_child_nameLabel.Size = New System.Drawing.Size(136, 16)
        Fd_child_nameLabel.Text = "Dept. child name:"
        '
        'Fd_child_nameTextBox
        '
        Me.Fd_child_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_child_name", True))
        Me.Fd_child_nameTextBox.Location = New System.Drawing.Point(243, 96)
        Me.Fd_child_nameTextBox.Name = "Fd_child_nameTextBox"
        Me.Fd_child_nameTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_child_nameTextBox.TabIndex = 3
        '
        'Fd_aid_nameLabel
        '
        Fd_aid_nameLabel.AutoSize = True
        Fd_aid_nameLabel.Location = New System.Drawing.Point(8, 127)
        Fd_aid_nameLabel.Name = "Fd_aid_nameLabel"
        Fd_aid_nameLabel.Size = New System.Drawing.Size(120, 16)
        Fd_aid_nameLabel.Text = "Dept. aid name:"
        '
        'Fd_aid_nameTextBox
        '
        Me.Fd_aid_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_aid_name", True))
        Me.Fd_aid_nameTextBox.Location = New System.Drawing.Point(243, 124)
        Me.Fd_aid_nameTextBox.Name = "Fd_aid_nameTextBox"
        Me.Fd_aid_nameTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_aid_nameTextBox.TabIndex = 4
        '
        'Fd_aid_typeLabel
        '
        Fd_aid_typeLabel.AutoSize = True
        Fd_aid_typeLabel.Location = New System.Drawing.Point(8, 155)
        Fd_aid_typeLabel.Name = "Fd_aid_typeLabel"
        Fd_aid_typeLabel.Size = New System.Drawing.Size(120, 16)
        Fd_aid_typeLabel.Text = "Dept. aid type:"
        '
        'Fd_aid_typeTextBox
        '
        Me.Fd_aid_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_aid_type", True))
        Me.Fd_aid_typeTextBox.Location = New System.Drawing.Point(243, 152)
        Me.Fd_aid_typeTextBox.Name = "Fd_aid_typeTextBox"
        Me.Fd_aid_typeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_aid_typeTextBox.TabIndex = 5
        '
        'Fd_address_1Label
        '
        Fd_address_1Label.AutoSize = True
        Fd_address_1Label.Location = New System.Drawing.Point(8, 183)
        Fd_address_1Label.Name = "Fd_address_1Label"
        Fd_address_1Label.Size = New System.Drawing.Size(128, 16)
        Fd_address_1Label.Text = "Dept. address 1:"
        '
        'Fd_address_1TextBox
        '
        Me.Fd_address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_address_1", True))
        Me.Fd_address_1TextBox.Location = New System.Drawing.Point(243, 180)
        Me.Fd_address_1TextBox.Name = "Fd_address_1TextBox"
        Me.Fd_address_1TextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_address_1TextBox.TabIndex = 6
        '
        'Fd_address_2Label
        '
        Fd_address_2Label.AutoSize = True
        Fd_address_2Label.Location = New System.Drawing.Point(8, 211)
        Fd_address_2Label.Name = "Fd_address_2Label"
        Fd_address_2Label.Size = New System.Drawing.Size(128, 16)
        Fd_address_2Label.Text = "Dept. address 2:"
        '
        'Fd_address_2TextBox
        '
        Me.Fd_address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_address_2", True))
        Me.Fd_address_2TextBox.Location = New System.Drawing.Point(243, 208)
        Me.Fd_address_2TextBox.Name = "Fd_address_2TextBox"
        Me.Fd_address_2TextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_address_2TextBox.TabIndex = 7
        '
        'Fd_cityLabel
        '
        Fd_cityLabel.AutoSize = True
        Fd_cityLabel.Location = New System.Drawing.Point(8, 239)
        Fd_cityLabel.Name = "Fd_cityLabel"
        Fd_cityLabel.Size = New System.Drawing.Size(88, 16)
        Fd_cityLabel.Text = "Dept. city:"
        '
        'Fd_cityTextBox
        '
        Me.Fd_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_city", True))
        Me.Fd_cityTextBox.Location = New System.Drawing.Point(243, 236)
        Me.Fd_cityTextBox.Name = "Fd_cityTextBox"
        Me.Fd_cityTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_cityTextBox.TabIndex = 8
        '
        'Fd_stateLabel
        '
        Fd_stateLabel.AutoSize = True
        Fd_stateLabel.Location = New System.Drawing.Point(8, 267)
        Fd_stateLabel.Name = "Fd_stateLabel"
        Fd_stateLabel.Size = New System.Drawing.Size(96, 16)
        Fd_stateLabel.Text = "Dept. state:"
        '
        'Fd_stateTextBox
        '
        Me.Fd_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_state", True))
        Me.Fd_stateTextBox.Location = New System.Drawing.Point(243, 264)
        Me.Fd_stateTextBox.Name = "Fd_stateTextBox"
        Me.Fd_stateTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_stateTextBox.TabIndex = 9
        '
        'Fd_zipLabel
        '
        Fd_zipLabel.AutoSize = True
        Fd_zipLabel.Location = New System.Drawing.Point(8, 295)
        Fd_zipLabel.Name = "Fd_zipLabel"
        Fd_zipLabel.Size = New System.Drawing.Size(80, 16)
        Fd_zipLabel.Text = "Dept. zip:"
        '
        'Fd_zipTextBox
        '
        Me.Fd_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_zip", True))
        Me.Fd_zipTextBox.Location = New System.Drawing.Point(243, 292)
        Me.Fd_zipTextBox.Name = "Fd_zipTextBox"
        Me.Fd_zipTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_zipTextBox.TabIndex = 10
        '
        'Fd_mailing_address_1Label
        '
        Fd_mailing_address_1Label.AutoSize = True
        Fd_mailing_address_1Label.Location = New System.Drawing.Point(8, 323)
        Fd_mailing_address_1Label.Name = "Fd_mailing_address_1Label"
        Fd_mailing_address_1Label.Size = New System.Drawing.Size(192, 16)
        Fd_mailing_address_1Label.Text = "Dept. mailing address 1:"
        '
        'Fd_mailing_address_1TextBox
        '
        Me.Fd_mailing_address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_mailing_address_1", True))
        Me.Fd_mailing_address_1TextBox.Location = New System.Drawing.Point(243, 320)
        Me.Fd_mailing_address_1TextBox.Name = "Fd_mailing_address_1TextBox"
        Me.Fd_mailing_address_1TextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_mailing_address_1TextBox.TabIndex = 11
        '
        'Fd_mailing_address_2Label
        '
        Fd_mailing_address_2Label.AutoSize = True
        Fd_mailing_address_2Label.Location = New System.Drawing.Point(8, 351)
        Fd_mailing_address_2Label.Name = "Fd_mailing_address_2Label"
        Fd_mailing_address_2Label.Size = New System.Drawing.Size(192, 16)
        Fd_mailing_address_2Label.Text = "Dept. mailing address 2:"
        '
        'Fd_mailing_address_2TextBox
        '
        Me.Fd_mailing_address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_mailing_address_2", True))
        Me.Fd_mailing_address_2TextBox.Location = New System.Drawing.Point(243, 348)
        Me.Fd_mailing_address_2TextBox.Name = "Fd_mailing_address_2TextBox"
        Me.Fd_mailing_address_2TextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_mailing_address_2TextBox.TabIndex = 12
        '
        'Fd_mailing_cityLabel
        '
        Fd_mailing_cityLabel.AutoSize = True
        Fd_mailing_cityLabel.Location = New System.Drawing.Point(8, 379)
        Fd_mailing_cityLabel.Name = "Fd_mailing_cityLabel"
        Fd_mailing_cityLabel.Size = New System.Drawing.Size(152, 16)
        Fd_mailing_cityLabel.Text = "Dept. mailing city:"
        '
        'Fd_mailing_cityTextBox
        '
        Me.Fd_mailing_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_mailing_city", True))
        Me.Fd_mailing_cityTextBox.Location = New System.Drawing.Point(243, 376)
        Me.Fd_mailing_cityTextBox.Name = "Fd_mailing_cityTextBox"
        Me.Fd_mailing_cityTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_mailing_cityTextBox.TabIndex = 13
        '
        'Fd_mailing_stateLabel
        '
        Fd_mailing_stateLabel.AutoSize = True
        Fd_mailing_stateLabel.Location = New System.Drawing.Point(8, 407)
        Fd_mailing_stateLabel.Name = "Fd_mailing_stateLabel"
        Fd_mailing_stateLabel.Size = New System.Drawing.Size(160, 16)
        Fd_mailing_stateLabel.Text = "Dept. mailing state:"
        '
        'Fd_mailing_stateTextBox
        '
        Me.Fd_mailing_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_mailing_state", True))
        Me.Fd_mailing_stateTextBox.Location = New System.Drawing.Point(243, 404)
        Me.Fd_mailing_stateTextBox.Name = "Fd_mailing_stateTextBox"
        Me.Fd_mailing_stateTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_mailing_stateTextBox.TabIndex = 14
        '
        'Fd_mailing_zipLabel
        '
        Fd_mailing_zipLabel.AutoSize = True
        Fd_mailing_zipLabel.Location = New System.Drawing.Point(8, 435)
        Fd_mailing_zipLabel.Name = "Fd_mailing_zipLabel"
        Fd_mailing_zipLabel.Size = New System.Drawing.Size(144, 16)
        Fd_mailing_zipLabel.Text = "Dept. mailing zip:"
        '
        'Fd_mailing_zipTextBox
        '
        Me.Fd_mailing_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_mailing_zip", True))
        Me.Fd_mailing_zipTextBox.Location = New System.Drawing.Point(243, 432)
        Me.Fd_mailing_zipTextBox.Name = "Fd_mailing_zipTextBox"
        Me.Fd_mailing_zipTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_mailing_zipTextBox.TabIndex = 15
        '
        'Fd_pointLabel
        '
        Fd_pointLabel.AutoSize = True
        Fd_pointLabel.Location = New System.Drawing.Point(8, 463)
        Fd_pointLabel.Name = "Fd_pointLabel"
        Fd_pointLabel.Size = New System.Drawing.Size(96, 16)
        Fd_pointLabel.Text = "Dept. point:"
        '
        'Fd_pointTextBox
        '
        Me.Fd_pointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_point", True))
        Me.Fd_pointTextBox.Location = New System.Drawing.Point(243, 460)
        Me.Fd_pointTextBox.Name = "Fd_pointTextBox"
        Me.Fd_pointTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_pointTextBox.TabIndex = 16
        '
        'Fd_emailLabel
        '
        Fd_emailLabel.AutoSize = True
        Fd_emailLabel.Location = New System.Drawing.Point(8, 491)
        Fd_emailLabel.Name = "Fd_emailLabel"
        Fd_emailLabel.Size = New System.Drawing.Size(96, 16)
        Fd_emailLabel.Text = "Dept. email:"
        '
        'Fd_emailTextBox
        '
        Me.Fd_emailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_email", True))
        Me.Fd_emailTextBox.Location = New System.Drawing.Point(243, 488)
        Me.Fd_emailTextBox.Name = "Fd_emailTextBox"
        Me.Fd_emailTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_emailTextBox.TabIndex = 17
        '
        'Fd_websiteLabel
        '
        Fd_websiteLabel.AutoSize = True
        Fd_websiteLabel.Location = New System.Drawing.Point(8, 519)
        Fd_websiteLabel.Name = "Fd_websiteLabel"
        Fd_websiteLabel.Size = New System.Drawing.Size(112, 16)
        Fd_websiteLabel.Text = "Dept. website:"
        '
        'Fd_websiteTextBox
        '
        Me.Fd_websiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_website", True))
        Me.Fd_websiteTextBox.Location = New System.Drawing.Point(243, 516)
        Me.Fd_websiteTextBox.Name = "Fd_websiteTextBox"
        Me.Fd_websiteTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_websiteTextBox.TabIndex = 18
        '
        'Fd_telephoneLabel
        '
        Fd_telephoneLabel.AutoSize = True
        Fd_telephoneLabel.Location = New System.Drawing.Point(8, 547)
        Fd_telephoneLabel.Name = "Fd_telephoneLabel"
        Fd_telephoneLabel.Size = New System.Drawing.Size(128, 16)
        Fd_telephoneLabel.Text = "Dept. telephone:"
        '
        'Fd_telephoneTextBox
        '
        Me.Fd_telephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_telephone", True))
        Me.Fd_telephoneTextBox.Location = New System.Drawing.Point(243, 544)
        Me.Fd_telephoneTextBox.Name = "Fd_telephoneTextBox"
        Me.Fd_telephoneTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_telephoneTextBox.TabIndex = 19
        '
        'Fd_typeLabel
        '
        Fd_typeLabel.AutoSize = True
        Fd_typeLabel.Location = New System.Drawing.Point(8, 575)
        Fd_typeLabel.Name = "Fd_typeLabel"
        Fd_typeLabel.Size = New System.Drawing.Size(88, 16)
        Fd_typeLabel.Text = "Dept. type:"
        '
        'Fd_typeTextBox
        '
        Me.Fd_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_type", True))
        Me.Fd_typeTextBox.Location = New System.Drawing.Point(243, 572)
        Me.Fd_typeTextBox.Name = "Fd_typeTextBox"
        Me.Fd_typeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_typeTextBox.TabIndex = 20
        '
        'Fd_organizationLabel
        '
        Fd_organizationLabel.AutoSize = True
        Fd_organizationLabel.Location = New System.Drawing.Point(8, 603)
        Fd_organizationLabel.Name = "Fd_organizationLabel"
        Fd_organizationLabel.Size = New System.Drawing.Size(152, 16)
        Fd_organizationLabel.Text = "Dept. organization:"
        '
        'Fd_organizationTextBox
        '
        Me.Fd_organizationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_organization", True))
        Me.Fd_organizationTextBox.Location = New System.Drawing.Point(243, 600)
        Me.Fd_organizationTextBox.Name = "Fd_organizationTextBox"
        Me.Fd_organizationTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_organizationTextBox.TabIndex = 21
        '
        'Fd_jurisiction_setLabel
        '
        Fd_jurisiction_setLabel.AutoSize = True
        Fd_jurisiction_setLabel.Location = New System.Drawing.Point(8, 631)
        Fd_jurisiction_setLabel.Name = "Fd_jurisiction_setLabel"
        Fd_jurisiction_setLabel.Size = New System.Drawing.Size(176, 16)
        Fd_jurisiction_setLabel.Text = "Dept. jurisiction set:"
        '
        'Fd_jurisiction_setTextBox
        '
        Me.Fd_jurisiction_setTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_jurisiction_set", True))
        Me.Fd_jurisiction_setTextBox.Location = New System.Drawing.Point(243, 628)
        Me.Fd_jurisiction_setTextBox.Name = "Fd_jurisiction_setTextBox"
        Me.Fd_jurisiction_setTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_jurisiction_setTextBox.TabIndex = 22
        '
        'Fd_jurisdiction_typeLabel
        '
        Fd_jurisdiction_typeLabel.AutoSize = True
        Fd_jurisdiction_typeLabel.Location = New System.Drawing.Point(8, 659)
        Fd_jurisdiction_typeLabel.Name = "Fd_jurisdiction_typeLabel"
        Fd_jurisdiction_typeLabel.Size = New System.Drawing.Size(192, 16)
        Fd_jurisdiction_typeLabel.Text = "Dept. jurisdiction type:"
        '
        'Fd_jurisdiction_typeTextBox
        '
        Me.Fd_jurisdiction_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_jurisdiction_type", True))
        Me.Fd_jurisdiction_typeTextBox.Location = New System.Drawing.Point(243, 656)
        Me.Fd_jurisdiction_typeTextBox.Name = "Fd_jurisdiction_typeTextBox"
        Me.Fd_jurisdiction_typeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_jurisdiction_typeTextBox.TabIndex = 23
        '
        'Fd_primary_division_setLabel
        '
        Fd_primary_division_setLabel.AutoSize = True
        Fd_primary_division_setLabel.Location = New System.Drawing.Point(8, 687)
        Fd_primary_division_setLabel.Name = "Fd_primary_division_setLabel"
        Fd_primary_division_setLabel.Size = New System.Drawing.Size(216, 16)
        Fd_primary_division_setLabel.Text = "Dept. primary division set:"
        '
        'Fd_primary_division_setTextBox
        '
        Me.Fd_primary_division_setTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_primary_division_set", True))
        Me.Fd_primary_division_setTextBox.Location = New System.Drawing.Point(243, 684)
        Me.Fd_primary_division_setTextBox.Name = "Fd_primary_division_setTextBox"
        Me.Fd_primary_division_setTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_primary_division_setTextBox.TabIndex = 24
        '
        'Fd_primary_division_typeLabel
        '
        Fd_primary_division_typeLabel.AutoSize = True
        Fd_primary_division_typeLabel.Location = New System.Drawing.Point(8, 715)
        Fd_primary_division_typeLabel.Name = "Fd_primary_division_typeLabel"
        Fd_primary_division_typeLabel.Size = New System.Drawing.Size(224, 16)
        Fd_primary_division_typeLabel.Text = "Dept. primary division type:"
        '
        'Fd_primary_division_typeTextBox
        '
        Me.Fd_primary_division_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_primary_division_type", True))
        Me.Fd_primary_division_typeTextBox.Location = New System.Drawing.Point(243, 712)
        Me.Fd_primary_division_typeTextBox.Name = "Fd_primary_division_typeTextBox"
        Me.Fd_primary_division_typeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_primary_division_typeTextBox.TabIndex = 25
        '
        'Fd_coverage_setLabel
        '
        Fd_coverage_setLabel.AutoSize = True
        Fd_coverage_setLabel.Location = New System.Drawing.Point(8, 743)
        Fd_coverage_setLabel.Name = "Fd_coverage_setLabel"
        Fd_coverage_setLabel.Size = New System.Drawing.Size(152, 16)
        Fd_coverage_setLabel.Text = "Dept. coverage set:"
        '
        'Fd_coverage_setTextBox
        '
        Me.Fd_coverage_setTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_coverage_set", True))
        Me.Fd_coverage_setTextBox.Location = New System.Drawing.Point(243, 740)
        Me.Fd_coverage_setTextBox.Name = "Fd_coverage_setTextBox"
        Me.Fd_coverage_setTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_coverage_setTextBox.TabIndex = 26
        '
        'Fd_coverage_typeLabel
        '
        Fd_coverage_typeLabel.AutoSize = True
        Fd_coverage_typeLabel.Location = New System.Drawing.Point(8, 771)
        Fd_coverage_typeLabel.Name = "Fd_coverage_typeLabel"
        Fd_coverage_typeLabel.Size = New System.Drawing.Size(160, 16)
        Fd_coverage_typeLabel.Text = "Dept. coverage type:"
        '
        'Fd_coverage_typeTextBox
        '
        Me.Fd_coverage_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_coverage_type", True))
        Me.Fd_coverage_typeTextBox.Location = New System.Drawing.Point(243, 768)
        Me.Fd_coverage_typeTextBox.Name = "Fd_coverage_typeTextBox"
        Me.Fd_coverage_typeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_coverage_typeTextBox.TabIndex = 27
        '
        'Fd_population_protectedLabel
        '
        Fd_population_protectedLabel.AutoSize = True
        Fd_population_protectedLabel.Location = New System.Drawing.Point(8, 799)
        Fd_population_protectedLabel.Name = "Fd_population_protectedLabel"
        Fd_population_protectedLabel.Size = New System.Drawing.Size(216, 16)
        Fd_population_protectedLabel.Text = "Dept. population protected:"
        '
        'Fd_population_protectedTextBox
        '
        Me.Fd_population_protectedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_population_protected", True))
        Me.Fd_population_protectedTextBox.Location = New System.Drawing.Point(243, 796)
        Me.Fd_population_protectedTextBox.Name = "Fd_population_protectedTextBox"
        Me.Fd_population_protectedTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_population_protectedTextBox.TabIndex = 28
        '
        'Fd_population_protected_sourceLabel
        '
        Fd_population_protected_sourceLabel.AutoSize = True
        Fd_population_protected_sourceLabel.Location = New System.Drawing.Point(8, 827)
        Fd_population_protected_sourceLabel.Name = "Fd_population_protected_sourceLabel"
        Fd_population_protected_sourceLabel.Size = New System.Drawing.Size(272, 16)
        Fd_population_protected_sourceLabel.Text = "Dept. population protected source:"
        '
        'Fd_population_protected_sourceTextBox
        '
        Me.Fd_population_protected_sourceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_population_protected_source", True))
        Me.Fd_population_protected_sourceTextBox.Location = New System.Drawing.Point(243, 824)
        Me.Fd_population_protected_sourceTextBox.Name = "Fd_population_protected_sourceTextBox"
        Me.Fd_population_protected_sourceTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_population_protected_sourceTextBox.TabIndex = 29
        '
        'Fd_station_countLabel
        '
        Fd_station_countLabel.AutoSize = True
        Fd_station_countLabel.Location = New System.Drawing.Point(8, 855)
        Fd_station_countLabel.Name = "Fd_station_countLabel"
        Fd_station_countLabel.Size = New System.Drawing.Size(160, 16)
        Fd_station_countLabel.Text = "Dept. station count:"
        '
        'Fd_station_countTextBox
        '
        Me.Fd_station_countTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_station_count", True))
        Me.Fd_station_countTextBox.Location = New System.Drawing.Point(243, 852)
        Me.Fd_station_countTextBox.Name = "Fd_station_countTextBox"
        Me.Fd_station_countTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_station_countTextBox.TabIndex = 30
        '
        'Fd_fire_servicesLabel
        '
        Fd_fire_servicesLabel.AutoSize = True
        Fd_fire_servicesLabel.Location = New System.Drawing.Point(483, 15)
        Fd_fire_servicesLabel.Name = "Fd_fire_servicesLabel"
        Fd_fire_servicesLabel.Size = New System.Drawing.Size(160, 16)
        Fd_fire_servicesLabel.Text = "Dept. fire services:"
        '
        'Fd_fire_servicesTextBox
        '
        Me.Fd_fire_servicesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_fire_services", True))
        Me.Fd_fire_servicesTextBox.Location = New System.Drawing.Point(718, 12)
        Me.Fd_fire_servicesTextBox.Name = "Fd_fire_servicesTextBox"
        Me.Fd_fire_servicesTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_fire_servicesTextBox.TabIndex = 31
        '
        'Fd_ems_servicesLabel
        '
        Fd_ems_servicesLabel.AutoSize = True
        Fd_ems_servicesLabel.Location = New System.Drawing.Point(483, 43)
        Fd_ems_servicesLabel.Name = "Fd_ems_servicesLabel"
        Fd_ems_servicesLabel.Size = New System.Drawing.Size(152, 16)
        Fd_ems_servicesLabel.Text = "Dept. EMS services:"
        '
        'Fd_ems_servicesTextBox
        '
        Me.Fd_ems_servicesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_ems_services", True))
        Me.Fd_ems_servicesTextBox.Location = New System.Drawing.Point(718, 40)
        Me.Fd_ems_servicesTextBox.Name = "Fd_ems_servicesTextBox"
        Me.Fd_ems_servicesTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_ems_servicesTextBox.TabIndex = 32
        '
        'Fd_investigation_servicesLabel
        '
        Fd_investigation_servicesLabel.AutoSize = True
        Fd_investigation_servicesLabel.Location = New System.Drawing.Point(483, 71)
        Fd_investigation_servicesLabel.Name = "Fd_investigation_servicesLabel"
        Fd_investigation_servicesLabel.Size = New System.Drawing.Size(232, 16)
        Fd_investigation_servicesLabel.Text = "Dept. investigation services:"
        '
        'Fd_investigation_servicesTextBox
        '
        Me.Fd_investigation_servicesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_investigation_services", True))
        Me.Fd_investigation_servicesTextBox.Location = New System.Drawing.Point(718, 68)
        Me.Fd_investigation_servicesTextBox.Name = "Fd_investigation_servicesTextBox"
        Me.Fd_investigation_servicesTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_investigation_servicesTextBox.TabIndex = 33
        '
        'Fd_continue_educationLabel
        '
        Fd_continue_educationLabel.AutoSize = True
        Fd_continue_educationLabel.Location = New System.Drawing.Point(483, 99)
        Fd_continue_educationLabel.Name = "Fd_continue_educationLabel"
        Fd_continue_educationLabel.Size = New System.Drawing.Size(200, 16)
        Fd_continue_educationLabel.Text = "Dept. continue education:"
        '
        'Fd_continue_educationTextBox
        '
        Me.Fd_continue_educationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_continue_education", True))
        Me.Fd_continue_educationTextBox.Location = New System.Drawing.Point(718, 96)
        Me.Fd_continue_educationTextBox.Name = "Fd_continue_educationTextBox"
        Me.Fd_continue_educationTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_continue_educationTextBox.TabIndex = 34
        '
        'Fd_shift_countLabel
        '
        Fd_shift_countLabel.AutoSize = True
        Fd_shift_countLabel.Location = New System.Drawing.Point(483, 127)
        Fd_shift_countLabel.Name = "Fd_shift_countLabel"
        Fd_shift_countLabel.Size = New System.Drawing.Size(144, 16)
        Fd_shift_countLabel.Text = "Dept. shift count:"
        '
        'Fd_shift_countTextBox
        '
        Me.Fd_shift_countTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_shift_count", True))
        Me.Fd_shift_countTextBox.Location = New System.Drawing.Point(718, 124)
        Me.Fd_shift_countTextBox.Name = "Fd_shift_countTextBox"
        Me.Fd_shift_countTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_shift_countTextBox.TabIndex = 35
        '
        'Fd_shift_durationLabel
        '
        Fd_shift_durationLabel.AutoSize = True
        Fd_shift_durationLabel.Location = New System.Drawing.Point(483, 155)
        Fd_shift_durationLabel.Name = "Fd_shift_durationLabel"
        Fd_shift_durationLabel.Size = New System.Drawing.Size(168, 16)
        Fd_shift_durationLabel.Text = "Dept. shift duration:"
        '
        'Fd_shift_durationTextBox
        '
        Me.Fd_shift_durationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_shift_duration", True))
        Me.Fd_shift_durationTextBox.Location = New System.Drawing.Point(718, 152)
        Me.Fd_shift_durationTextBox.Name = "Fd_shift_durationTextBox"
        Me.Fd_shift_durationTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_shift_durationTextBox.TabIndex = 36
        '
        'Fd_shift_signupLabel
        '
        Fd_shift_signupLabel.AutoSize = True
        Fd_shift_signupLabel.Location = New System.Drawing.Point(483, 183)
        Fd_shift_signupLabel.Name = "Fd_shift_signupLabel"
        Fd_shift_signupLabel.Size = New System.Drawing.Size(152, 16)
        Fd_shift_signupLabel.Text = "Dept. shift signup:"
        '
        'Fd_shift_signupTextBox
        '
        Me.Fd_shift_signupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "fd_shift_signup", True))
        Me.Fd_shift_signupTextBox.Location = New System.Drawing.Point(718, 180)
        Me.Fd_shift_signupTextBox.Name = "Fd_shift_signupTextBox"
        Me.Fd_shift_signupTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Fd_shift_signupTextBox.TabIndex = 37
        '
        'Dispatch_center_idLabel
        '
        Dispatch_center_idLabel.AutoSize = True
        Dispatch_center_idLabel.Location = New System.Drawing.Point(483, 211)
        Dispatch_center_idLabel.Name = "Dispatch_center_idLabel"
        Dispatch_center_idLabel.Size = New System.Drawing.Size(152, 16)
        Dispatch_center_idLabel.Text = "Dispatch center id:"
        '
        'Dispatch_center_idTextBox
        '
        Me.Dispatch_center_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_center_id", True))
        Me.Dispatch_center_idTextBox.Location = New System.Drawing.Point(718, 208)
        Me.Dispatch_center_idTextBox.Name = "Dispatch_center_idTextBox"
        Me.Dispatch_center_idTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_center_idTextBox.TabIndex = 38
        '
        'Dispatch_psap_typeLabel
        '
        Dispatch_psap_typeLabel.AutoSize = True
        Dispatch_psap_typeLabel.Location = New System.Drawing.Point(483, 239)
        Dispatch_psap_typeLabel.Name = "Dispatch_psap_typeLabel"
        Dispatch_psap_typeLabel.Size = New System.Drawing.Size(152, 16)
        Dispatch_psap_typeLabel.Text = "Dispatch PSAP type:"
        '
        'Dispatch_psap_typeTextBox
        '
        Me.Dispatch_psap_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_psap_type", True))
        Me.Dispatch_psap_typeTextBox.Location = New System.Drawing.Point(718, 236)
        Me.Dispatch_psap_typeTextBox.Name = "Dispatch_psap_typeTextBox"
        Me.Dispatch_psap_typeTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_psap_typeTextBox.TabIndex = 39
        '
        'Dispatch_psap_jurisdictionLabel
        '
        Dispatch_psap_jurisdictionLabel.AutoSize = True
        Dispatch_psap_jurisdictionLabel.Location = New System.Drawing.Point(483, 267)
        Dispatch_psap_jurisdictionLabel.Name = "Dispatch_psap_jurisdictionLabel"
        Dispatch_psap_jurisdictionLabel.Size = New System.Drawing.Size(216, 16)
        Dispatch_psap_jurisdictionLabel.Text = "Dispatch PSAP jurisdiction:"
        '
        'Dispatch_psap_jurisdictionTextBox
        '
        Me.Dispatch_psap_jurisdictionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_psap_jurisdiction", True))
        Me.Dispatch_psap_jurisdictionTextBox.Location = New System.Drawing.Point(718, 264)
        Me.Dispatch_psap_jurisdictionTextBox.Name = "Dispatch_psap_jurisdictionTextBox"
        Me.Dispatch_psap_jurisdictionTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_psap_jurisdictionTextBox.TabIndex = 40
        '
        'Dispatch_psap_disciplineLabel
        '
        Dispatch_psap_disciplineLabel.AutoSize = True
        Dispatch_psap_disciplineLabel.Location = New System.Drawing.Point(483, 295)
        Dispatch_psap_disciplineLabel.Name = "Dispatch_psap_disciplineLabel"
        Dispatch_psap_disciplineLabel.Size = New System.Drawing.Size(200, 16)
        Dispatch_psap_disciplineLabel.Text = "Dispatch PSAP discipline:"
        '
        'Dispatch_psap_disciplineTextBox
        '
        Me.Dispatch_psap_disciplineTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_psap_discipline", True))
        Me.Dispatch_psap_disciplineTextBox.Location = New System.Drawing.Point(718, 292)
        Me.Dispatch_psap_disciplineTextBox.Name = "Dispatch_psap_disciplineTextBox"
        Me.Dispatch_psap_disciplineTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_psap_disciplineTextBox.TabIndex = 41
        '
        'Dispatch_psap_capabilityLabel
        '
        Dispatch_psap_capabilityLabel.AutoSize = True
        Dispatch_psap_capabilityLabel.Location = New System.Drawing.Point(483, 323)
        Dispatch_psap_capabilityLabel.Name = "Dispatch_psap_capabilityLabel"
        Dispatch_psap_capabilityLabel.Size = New System.Drawing.Size(200, 16)
        Dispatch_psap_capabilityLabel.Text = "Dispatch PSAP capability:"
        '
        'Dispatch_psap_capabilityTextBox
        '
        Me.Dispatch_psap_capabilityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_psap_capability", True))
        Me.Dispatch_psap_capabilityTextBox.Location = New System.Drawing.Point(718, 320)
        Me.Dispatch_psap_capabilityTextBox.Name = "Dispatch_psap_capabilityTextBox"
        Me.Dispatch_psap_capabilityTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_psap_capabilityTextBox.TabIndex = 42
        '
        'Dispatch_cad_softwareLabel
        '
        Dispatch_cad_softwareLabel.AutoSize = True
        Dispatch_cad_softwareLabel.Location = New System.Drawing.Point(483, 351)
        Dispatch_cad_softwareLabel.Name = "Dispatch_cad_softwareLabel"
        Dispatch_cad_softwareLabel.Size = New System.Drawing.Size(176, 16)
        Dispatch_cad_softwareLabel.Text = "Dispatch CAD software:"
        '
        'Dispatch_cad_softwareTextBox
        '
        Me.Dispatch_cad_softwareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_cad_software", True))
        Me.Dispatch_cad_softwareTextBox.Location = New System.Drawing.Point(718, 348)
        Me.Dispatch_cad_softwareTextBox.Name = "Dispatch_cad_softwareTextBox"
        Me.Dispatch_cad_softwareTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_cad_softwareTextBox.TabIndex = 43
        '
        'Dispatch_protocol_fireLabel
        '
        Dispatch_protocol_fireLabel.AutoSize = True
        Dispatch_protocol_fireLabel.Location = New System.Drawing.Point(483, 379)
        Dispatch_protocol_fireLabel.Name = "Dispatch_protocol_fireLabel"
        Dispatch_protocol_fireLabel.Size = New System.Drawing.Size(184, 16)
        Dispatch_protocol_fireLabel.Text = "Dispatch protocol fire:"
        '
        'Dispatch_protocol_fireTextBox
        '
        Me.Dispatch_protocol_fireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_protocol_fire", True))
        Me.Dispatch_protocol_fireTextBox.Location = New System.Drawing.Point(718, 376)
        Me.Dispatch_protocol_fireTextBox.Name = "Dispatch_protocol_fireTextBox"
        Me.Dispatch_protocol_fireTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_protocol_fireTextBox.TabIndex = 44
        '
        'Dispatch_protocol_medicalLabel
        '
        Dispatch_protocol_medicalLabel.AutoSize = True
        Dispatch_protocol_medicalLabel.Location = New System.Drawing.Point(483, 407)
        Dispatch_protocol_medicalLabel.Name = "Dispatch_protocol_medicalLabel"
        Dispatch_protocol_medicalLabel.Size = New System.Drawing.Size(208, 16)
        Dispatch_protocol_medicalLabel.Text = "Dispatch protocol medical:"
        '
        'Dispatch_protocol_medicalTextBox
        '
        Me.Dispatch_protocol_medicalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_protocol_medical", True))
        Me.Dispatch_protocol_medicalTextBox.Location = New System.Drawing.Point(718, 404)
        Me.Dispatch_protocol_medicalTextBox.Name = "Dispatch_protocol_medicalTextBox"
        Me.Dispatch_protocol_medicalTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_protocol_medicalTextBox.TabIndex = 45
        '
        'Dispatch_avl_usageLabel
        '
        Dispatch_avl_usageLabel.AutoSize = True
        Dispatch_avl_usageLabel.Location = New System.Drawing.Point(483, 435)
        Dispatch_avl_usageLabel.Name = "Dispatch_avl_usageLabel"
        Dispatch_avl_usageLabel.Size = New System.Drawing.Size(152, 16)
        Dispatch_avl_usageLabel.Text = "Dispatch AVL usage:"
        '
        'Dispatch_avl_usageTextBox
        '
        Me.Dispatch_avl_usageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "dispatch_avl_usage", True))
        Me.Dispatch_avl_usageTextBox.Location = New System.Drawing.Point(718, 432)
        Me.Dispatch_avl_usageTextBox.Name = "Dispatch_avl_usageTextBox"
        Me.Dispatch_avl_usageTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Dispatch_avl_usageTextBox.TabIndex = 46
        '
        'Rms_softwareLabel
        '
        Rms_softwareLabel.AutoSize = True
        Rms_softwareLabel.Location = New System.Drawing.Point(483, 463)
        Rms_softwareLabel.Name = "Rms_softwareLabel"
        Rms_softwareLabel.Size = New System.Drawing.Size(104, 16)
        Rms_softwareLabel.Text = "RMS software:"
        '
        'Rms_softwareTextBox
        '
        Me.Rms_softwareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "rms_software", True))
        Me.Rms_softwareTextBox.Location = New System.Drawing.Point(718, 460)
        Me.Rms_softwareTextBox.Name = "Rms_softwareTextBox"
        Me.Rms_softwareTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Rms_softwareTextBox.TabIndex = 47
        '
        'Staff_totalLabel
        '
        Staff_totalLabel.AutoSize = True
        Staff_totalLabel.Location = New System.Drawing.Point(483, 491)
        Staff_totalLabel.Name = "Staff_totalLabel"
        Staff_totalLabel.Size = New System.Drawing.Size(96, 16)
        Staff_totalLabel.Text = "Staff total:"
        '
        'Staff_totalTextBox
        '
        Me.Staff_totalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_total", True))
        Me.Staff_totalTextBox.Location = New System.Drawing.Point(718, 488)
        Me.Staff_totalTextBox.Name = "Staff_totalTextBox"
        Me.Staff_totalTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_totalTextBox.TabIndex = 48
        '
        'Staff_active_ff_career_ftLabel
        '
        Staff_active_ff_career_ftLabel.AutoSize = True
        Staff_active_ff_career_ftLabel.Location = New System.Drawing.Point(483, 519)
        Staff_active_ff_career_ftLabel.Name = "Staff_active_ff_career_ftLabel"
        Staff_active_ff_career_ftLabel.Size = New System.Drawing.Size(208, 16)
        Staff_active_ff_career_ftLabel.Text = "Staff active FF career FT:"
        '
        'Staff_active_ff_career_ftTextBox
        '
        Me.Staff_active_ff_career_ftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_ff_career_ft", True))
        Me.Staff_active_ff_career_ftTextBox.Location = New System.Drawing.Point(718, 516)
        Me.Staff_active_ff_career_ftTextBox.Name = "Staff_active_ff_career_ftTextBox"
        Me.Staff_active_ff_career_ftTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_ff_career_ftTextBox.TabIndex = 49
        '
        'Staff_active_ff_career_ptLabel
        '
        Staff_active_ff_career_ptLabel.AutoSize = True
        Staff_active_ff_career_ptLabel.Location = New System.Drawing.Point(483, 547)
        Staff_active_ff_career_ptLabel.Name = "Staff_active_ff_career_ptLabel"
        Staff_active_ff_career_ptLabel.Size = New System.Drawing.Size(208, 16)
        Staff_active_ff_career_ptLabel.Text = "Staff active FF career PT:"
        '
        'Staff_active_ff_career_ptTextBox
        '
        Me.Staff_active_ff_career_ptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_ff_career_pt", True))
        Me.Staff_active_ff_career_ptTextBox.Location = New System.Drawing.Point(718, 544)
        Me.Staff_active_ff_career_ptTextBox.Name = "Staff_active_ff_career_ptTextBox"
        Me.Staff_active_ff_career_ptTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_ff_career_ptTextBox.TabIndex = 50
        '
        'Staff_active_ff_volunteerLabel
        '
        Staff_active_ff_volunteerLabel.AutoSize = True
        Staff_active_ff_volunteerLabel.Location = New System.Drawing.Point(483, 575)
        Staff_active_ff_volunteerLabel.Name = "Staff_active_ff_volunteerLabel"
        Staff_active_ff_volunteerLabel.Size = New System.Drawing.Size(208, 16)
        Staff_active_ff_volunteerLabel.Text = "Staff active FF volunteer:"
        '
        'Staff_active_ff_volunteerTextBox
        '
        Me.Staff_active_ff_volunteerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_ff_volunteer", True))
        Me.Staff_active_ff_volunteerTextBox.Location = New System.Drawing.Point(718, 572)
        Me.Staff_active_ff_volunteerTextBox.Name = "Staff_active_ff_volunteerTextBox"
        Me.Staff_active_ff_volunteerTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_ff_volunteerTextBox.TabIndex = 51
        '
        'Staff_active_ems_only_career_ftLabel
        '
        Staff_active_ems_only_career_ftLabel.AutoSize = True
        Staff_active_ems_only_career_ftLabel.Location = New System.Drawing.Point(483, 603)
        Staff_active_ems_only_career_ftLabel.Name = "Staff_active_ems_only_career_ftLabel"
        Staff_active_ems_only_career_ftLabel.Size = New System.Drawing.Size(256, 16)
        Staff_active_ems_only_career_ftLabel.Text = "Staff active EMS only career FT:"
        '
        'Staff_active_ems_only_career_ftTextBox
        '
        Me.Staff_active_ems_only_career_ftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_ems_only_career_ft", True))
        Me.Staff_active_ems_only_career_ftTextBox.Location = New System.Drawing.Point(718, 600)
        Me.Staff_active_ems_only_career_ftTextBox.Name = "Staff_active_ems_only_career_ftTextBox"
        Me.Staff_active_ems_only_career_ftTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_ems_only_career_ftTextBox.TabIndex = 52
        '
        'Staff_active_ems_only_career_ptLabel
        '
        Staff_active_ems_only_career_ptLabel.AutoSize = True
        Staff_active_ems_only_career_ptLabel.Location = New System.Drawing.Point(483, 631)
        Staff_active_ems_only_career_ptLabel.Name = "Staff_active_ems_only_career_ptLabel"
        Staff_active_ems_only_career_ptLabel.Size = New System.Drawing.Size(256, 16)
        Staff_active_ems_only_career_ptLabel.Text = "Staff active EMS only career PT:"
        '
        'Staff_active_ems_only_career_ptTextBox
        '
        Me.Staff_active_ems_only_career_ptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_ems_only_career_pt", True))
        Me.Staff_active_ems_only_career_ptTextBox.Location = New System.Drawing.Point(718, 628)
        Me.Staff_active_ems_only_career_ptTextBox.Name = "Staff_active_ems_only_career_ptTextBox"
        Me.Staff_active_ems_only_career_ptTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_ems_only_career_ptTextBox.TabIndex = 53
        '
        'Staff_active_ems_only_volunteerLabel
        '
        Staff_active_ems_only_volunteerLabel.AutoSize = True
        Staff_active_ems_only_volunteerLabel.Location = New System.Drawing.Point(483, 659)
        Staff_active_ems_only_volunteerLabel.Name = "Staff_active_ems_only_volunteerLabel"
        Staff_active_ems_only_volunteerLabel.Size = New System.Drawing.Size(256, 16)
        Staff_active_ems_only_volunteerLabel.Text = "Staff active EMS only volunteer:"
        '
        'Staff_active_ems_only_volunteerTextBox
        '
        Me.Staff_active_ems_only_volunteerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_ems_only_volunteer", True))
        Me.Staff_active_ems_only_volunteerTextBox.Location = New System.Drawing.Point(718, 656)
        Me.Staff_active_ems_only_volunteerTextBox.Name = "Staff_active_ems_only_volunteerTextBox"
        Me.Staff_active_ems_only_volunteerTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_ems_only_volunteerTextBox.TabIndex = 54
        '
        'Staff_active_civilians_career_ftLabel
        '
        Staff_active_civilians_career_ftLabel.AutoSize = True
        Staff_active_civilians_career_ftLabel.Location = New System.Drawing.Point(483, 687)
        Staff_active_civilians_career_ftLabel.Name = "Staff_active_civilians_career_ftLabel"
        Staff_active_civilians_career_ftLabel.Size = New System.Drawing.Size(264, 16)
        Staff_active_civilians_career_ftLabel.Text = "Staff active civilians career FT:"
        '
        'Staff_active_civilians_career_ftTextBox
        '
        Me.Staff_active_civilians_career_ftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_civilians_career_ft", True))
        Me.Staff_active_civilians_career_ftTextBox.Location = New System.Drawing.Point(718, 684)
        Me.Staff_active_civilians_career_ftTextBox.Name = "Staff_active_civilians_career_ftTextBox"
        Me.Staff_active_civilians_career_ftTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_civilians_career_ftTextBox.TabIndex = 55
        '
        'Staff_active_civilians_career_ptLabel
        '
        Staff_active_civilians_career_ptLabel.AutoSize = True
        Staff_active_civilians_career_ptLabel.Location = New System.Drawing.Point(483, 715)
        Staff_active_civilians_career_ptLabel.Name = "Staff_active_civilians_career_ptLabel"
        Staff_active_civilians_career_ptLabel.Size = New System.Drawing.Size(264, 16)
        Staff_active_civilians_career_ptLabel.Text = "Staff active civilians career PT:"
        '
        'Staff_active_civilians_career_ptTextBox
        '
        Me.Staff_active_civilians_career_ptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_civilians_career_pt", True))
        Me.Staff_active_civilians_career_ptTextBox.Location = New System.Drawing.Point(718, 712)
        Me.Staff_active_civilians_career_ptTextBox.Name = "Staff_active_civilians_career_ptTextBox"
        Me.Staff_active_civilians_career_ptTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_civilians_career_ptTextBox.TabIndex = 56
        '
        'Staff_active_civilians_volunteerLabel
        '
        Staff_active_civilians_volunteerLabel.AutoSize = True
        Staff_active_civilians_volunteerLabel.Location = New System.Drawing.Point(483, 743)
        Staff_active_civilians_volunteerLabel.Name = "Staff_active_civilians_volunteerLabel"
        Staff_active_civilians_volunteerLabel.Size = New System.Drawing.Size(264, 16)
        Staff_active_civilians_volunteerLabel.Text = "Staff active civilians volunteer:"
        '
        'Staff_active_civilians_volunteerTextBox
        '
        Me.Staff_active_civilians_volunteerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "staff_active_civilians_volunteer", True))
        Me.Staff_active_civilians_volunteerTextBox.Location = New System.Drawing.Point(718, 740)
        Me.Staff_active_civilians_volunteerTextBox.Name = "Staff_active_civilians_volunteerTextBox"
        Me.Staff_active_civilians_volunteerTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Staff_active_civilians_volunteerTextBox.TabIndex = 57
        '
        'Assess_iso_ratingLabel
        '
        Assess_iso_ratingLabel.AutoSize = True
        Assess_iso_ratingLabel.Location = New System.Drawing.Point(483, 771)
        Assess_iso_ratingLabel.Name = "Assess_iso_ratingLabel"
        Assess_iso_ratingLabel.Size = New System.Drawing.Size(144, 16)
        Assess_iso_ratingLabel.Text = "Assess ISO rating:"
        '
        'Assess_iso_ratingTextBox
        '
        Me.Assess_iso_ratingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "assess_iso_rating", True))
        Me.Assess_iso_ratingTextBox.Location = New System.Drawing.Point(718, 768)
        Me.Assess_iso_ratingTextBox.Name = "Assess_iso_ratingTextBox"
        Me.Assess_iso_ratingTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Assess_iso_ratingTextBox.TabIndex = 58
        '
        'Assess_cpse_acreditLabel
        '
        Assess_cpse_acreditLabel.AutoSize = True
        Assess_cpse_acreditLabel.Location = New System.Drawing.Point(483, 799)
        Assess_cpse_acreditLabel.Name = "Assess_cpse_acreditLabel"
        Assess_cpse_acreditLabel.Size = New System.Drawing.Size(160, 16)
        Assess_cpse_acreditLabel.Text = "Assess CPSE acredit:"
        '
        'Assess_cpse_acreditTextBox
        '
        Me.Assess_cpse_acreditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "assess_cpse_acredit", True))
        Me.Assess_cpse_acreditTextBox.Location = New System.Drawing.Point(718, 796)
        Me.Assess_cpse_acreditTextBox.Name = "Assess_cpse_acreditTextBox"
        Me.Assess_cpse_acreditTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Assess_cpse_acreditTextBox.TabIndex = 59
        '
        'Assess_caas_acreditLabel
        '
        Assess_caas_acreditLabel.AutoSize = True
        Assess_caas_acreditLabel.Location = New System.Drawing.Point(483, 827)
        Assess_caas_acreditLabel.Name = "Assess_caas_acreditLabel"
        Assess_caas_acreditLabel.Size = New System.Drawing.Size(160, 16)
        Assess_caas_acreditLabel.Text = "Assess CAAS acredit:"
        '
        'Assess_caas_acreditTextBox
        '
        Me.Assess_caas_acreditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "assess_caas_acredit", True))
        Me.Assess_caas_acreditTextBox.Location = New System.Drawing.Point(718, 824)
        Me.Assess_caas_acreditTextBox.Name = "Assess_caas_acreditTextBox"
        Me.Assess_caas_acreditTextBox.Size = New System.Drawing.Size(220, 23)
        Me.Assess_caas_acreditTextBox.TabIndex = 60
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_entity_fdBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(80, 880)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.ReadOnly = True
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(60, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 61
        Me.Customers_CustomerIDTextBox.TabStop = False
        '
        'AddStationButton
        '
        Me.AddStationButton.Location = New System.Drawing.Point(8, 8)
        Me.AddStationButton.Name = "AddStationButton"
        Me.AddStationButton.Size = New System.Drawing.Size(120, 27)
        Me.AddStationButton.TabIndex = 0
        Me.AddStationButton.Text = "Add Station"
        Me.AddStationButton.UseVisualStyleBackColor = True
        '
        'DeleteStationButton
        '
        Me.DeleteStationButton.Location = New System.Drawing.Point(136, 8)
        Me.DeleteStationButton.Name = "DeleteStationButton"
        Me.DeleteStationButton.Size = New System.Drawing.Size(120, 27)
        Me.DeleteStationButton.TabIndex = 0
        Me.DeleteStationButton.Text = "Delete Station"
        Me.DeleteStationButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "station_nuid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "station_nuid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "station_number"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "station_name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Station Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "station_city"
        Me.DataGridViewTextBoxColumn4.HeaderText = "City"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'NERIS_stationDataGridView
        '
        Me.NERIS_stationDataGridView.AllowUserToAddRows = False
        Me.NERIS_stationDataGridView.AllowUserToDeleteRows = False
        Me.NERIS_stationDataGridView.AutoGenerateColumns = False
        Me.NERIS_stationDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.NERIS_stationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NERIS_stationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.NERIS_stationDataGridView.DataSource = Me.NERIS_stationBindingSource
        Me.NERIS_stationDataGridView.Location = New System.Drawing.Point(8, 42)
        Me.NERIS_stationDataGridView.MultiSelect = False
        Me.NERIS_stationDataGridView.Name = "NERIS_stationDataGridView"
        Me.NERIS_stationDataGridView.ReadOnly = True
        Me.NERIS_stationDataGridView.RowHeadersVisible = False
        Me.NERIS_stationDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NERIS_stationDataGridView.Size = New System.Drawing.Size(330, 270)
        Me.NERIS_stationDataGridView.TabIndex = 0
        '
        'Station_numberLabel
        '
        Station_numberLabel.AutoSize = True
        Station_numberLabel.Location = New System.Drawing.Point(350, 11)
        Station_numberLabel.Name = "Station_numberLabel"
        Station_numberLabel.Size = New System.Drawing.Size(120, 16)
        Station_numberLabel.Text = "Station Number:"
        '
        'Station_numberTextBox
        '
        Me.Station_numberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_number", True))
        Me.Station_numberTextBox.Location = New System.Drawing.Point(470, 8)
        Me.Station_numberTextBox.Name = "Station_numberTextBox"
        Me.Station_numberTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_numberTextBox.TabIndex = 62
        '
        'Station_nameLabel
        '
        Station_nameLabel.AutoSize = True
        Station_nameLabel.Location = New System.Drawing.Point(350, 41)
        Station_nameLabel.Name = "Station_nameLabel"
        Station_nameLabel.Size = New System.Drawing.Size(104, 16)
        Station_nameLabel.Text = "Station Name:"
        '
        'Station_nameTextBox
        '
        Me.Station_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_name", True))
        Me.Station_nameTextBox.Location = New System.Drawing.Point(470, 38)
        Me.Station_nameTextBox.Name = "Station_nameTextBox"
        Me.Station_nameTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_nameTextBox.TabIndex = 63
        '
        'Station_neris_idLabel
        '
        Station_neris_idLabel.AutoSize = True
        Station_neris_idLabel.Location = New System.Drawing.Point(350, 71)
        Station_neris_idLabel.Name = "Station_neris_idLabel"
        Station_neris_idLabel.Size = New System.Drawing.Size(136, 16)
        Station_neris_idLabel.Text = "Station NERIS ID:"
        '
        'Station_neris_idTextBox
        '
        Me.Station_neris_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_neris_id", True))
        Me.Station_neris_idTextBox.Location = New System.Drawing.Point(470, 68)
        Me.Station_neris_idTextBox.Name = "Station_neris_idTextBox"
        Me.Station_neris_idTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_neris_idTextBox.TabIndex = 64
        '
        'Station_address_1Label
        '
        Station_address_1Label.AutoSize = True
        Station_address_1Label.Location = New System.Drawing.Point(350, 101)
        Station_address_1Label.Name = "Station_address_1Label"
        Station_address_1Label.Size = New System.Drawing.Size(80, 16)
        Station_address_1Label.Text = "Address 1:"
        '
        'Station_address_1TextBox
        '
        Me.Station_address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_address_1", True))
        Me.Station_address_1TextBox.Location = New System.Drawing.Point(470, 98)
        Me.Station_address_1TextBox.Name = "Station_address_1TextBox"
        Me.Station_address_1TextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_address_1TextBox.TabIndex = 65
        '
        'Station_address_2Label
        '
        Station_address_2Label.AutoSize = True
        Station_address_2Label.Location = New System.Drawing.Point(350, 131)
        Station_address_2Label.Name = "Station_address_2Label"
        Station_address_2Label.Size = New System.Drawing.Size(80, 16)
        Station_address_2Label.Text = "Address 2:"
        '
        'Station_address_2TextBox
        '
        Me.Station_address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_address_2", True))
        Me.Station_address_2TextBox.Location = New System.Drawing.Point(470, 128)
        Me.Station_address_2TextBox.Name = "Station_address_2TextBox"
        Me.Station_address_2TextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_address_2TextBox.TabIndex = 66
        '
        'Station_cityLabel
        '
        Station_cityLabel.AutoSize = True
        Station_cityLabel.Location = New System.Drawing.Point(350, 161)
        Station_cityLabel.Name = "Station_cityLabel"
        Station_cityLabel.Size = New System.Drawing.Size(40, 16)
        Station_cityLabel.Text = "City:"
        '
        'Station_cityTextBox
        '
        Me.Station_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_city", True))
        Me.Station_cityTextBox.Location = New System.Drawing.Point(470, 158)
        Me.Station_cityTextBox.Name = "Station_cityTextBox"
        Me.Station_cityTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_cityTextBox.TabIndex = 67
        '
        'Station_stateLabel
        '
        Station_stateLabel.AutoSize = True
        Station_stateLabel.Location = New System.Drawing.Point(350, 191)
        Station_stateLabel.Name = "Station_stateLabel"
        Station_stateLabel.Size = New System.Drawing.Size(48, 16)
        Station_stateLabel.Text = "State:"
        '
        'Station_stateTextBox
        '
        Me.Station_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_state", True))
        Me.Station_stateTextBox.Location = New System.Drawing.Point(470, 188)
        Me.Station_stateTextBox.Name = "Station_stateTextBox"
        Me.Station_stateTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_stateTextBox.TabIndex = 68
        '
        'Station_zipLabel
        '
        Station_zipLabel.AutoSize = True
        Station_zipLabel.Location = New System.Drawing.Point(350, 221)
        Station_zipLabel.Name = "Station_zipLabel"
        Station_zipLabel.Size = New System.Drawing.Size(32, 16)
        Station_zipLabel.Text = "Zip:"
        '
        'Station_zipTextBox
        '
        Me.Station_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_zip", True))
        Me.Station_zipTextBox.Location = New System.Drawing.Point(470, 218)
        Me.Station_zipTextBox.Name = "Station_zipTextBox"
        Me.Station_zipTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_zipTextBox.TabIndex = 69
        '
        'Station_locationLabel
        '
        Station_locationLabel.AutoSize = True
        Station_locationLabel.Location = New System.Drawing.Point(350, 251)
        Station_locationLabel.Name = "Station_locationLabel"
        Station_locationLabel.Size = New System.Drawing.Size(72, 16)
        Station_locationLabel.Text = "Location:"
        '
        'Station_locationTextBox
        '
        Me.Station_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_location", True))
        Me.Station_locationTextBox.Location = New System.Drawing.Point(470, 248)
        Me.Station_locationTextBox.Name = "Station_locationTextBox"
        Me.Station_locationTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_locationTextBox.TabIndex = 70
        '
        'Station_geo_pointLabel
        '
        Station_geo_pointLabel.AutoSize = True
        Station_geo_pointLabel.Location = New System.Drawing.Point(350, 281)
        Station_geo_pointLabel.Name = "Station_geo_pointLabel"
        Station_geo_pointLabel.Size = New System.Drawing.Size(80, 16)
        Station_geo_pointLabel.Text = "Geo Point:"
        '
        'Station_geo_pointTextBox
        '
        Me.Station_geo_pointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_geo_point", True))
        Me.Station_geo_pointTextBox.Location = New System.Drawing.Point(470, 278)
        Me.Station_geo_pointTextBox.Name = "Station_geo_pointTextBox"
        Me.Station_geo_pointTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_geo_pointTextBox.TabIndex = 71
        '
        'StationFf_volunteerLabel
        '
        StationFf_volunteerLabel.AutoSize = True
        StationFf_volunteerLabel.Location = New System.Drawing.Point(660, 11)
        StationFf_volunteerLabel.Name = "StationFf_volunteerLabel"
        StationFf_volunteerLabel.Size = New System.Drawing.Size(104, 16)
        StationFf_volunteerLabel.Text = "FF Volunteer:"
        '
        'StationFf_volunteerTextBox
        '
        Me.StationFf_volunteerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "ff_volunteer", True))
        Me.StationFf_volunteerTextBox.Location = New System.Drawing.Point(780, 8)
        Me.StationFf_volunteerTextBox.Name = "StationFf_volunteerTextBox"
        Me.StationFf_volunteerTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationFf_volunteerTextBox.TabIndex = 72
        '
        'StationFf_career_ftLabel
        '
        StationFf_career_ftLabel.AutoSize = True
        StationFf_career_ftLabel.Location = New System.Drawing.Point(660, 41)
        StationFf_career_ftLabel.Name = "StationFf_career_ftLabel"
        StationFf_career_ftLabel.Size = New System.Drawing.Size(104, 16)
        StationFf_career_ftLabel.Text = "FF Career FT:"
        '
        'StationFf_career_ftTextBox
        '
        Me.StationFf_career_ftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "ff_career_ft", True))
        Me.StationFf_career_ftTextBox.Location = New System.Drawing.Point(780, 38)
        Me.StationFf_career_ftTextBox.Name = "StationFf_career_ftTextBox"
        Me.StationFf_career_ftTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationFf_career_ftTextBox.TabIndex = 73
        '
        'StationFf_career_ptLabel
        '
        StationFf_career_ptLabel.AutoSize = True
        StationFf_career_ptLabel.Location = New System.Drawing.Point(660, 71)
        StationFf_career_ptLabel.Name = "StationFf_career_ptLabel"
        StationFf_career_ptLabel.Size = New System.Drawing.Size(104, 16)
        StationFf_career_ptLabel.Text = "FF Career PT:"
        '
        'StationFf_career_ptTextBox
        '
        Me.StationFf_career_ptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "ff_career_pt", True))
        Me.StationFf_career_ptTextBox.Location = New System.Drawing.Point(780, 68)
        Me.StationFf_career_ptTextBox.Name = "StationFf_career_ptTextBox"
        Me.StationFf_career_ptTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationFf_career_ptTextBox.TabIndex = 74
        '
        'StationEms_volunteerLabel
        '
        StationEms_volunteerLabel.AutoSize = True
        StationEms_volunteerLabel.Location = New System.Drawing.Point(660, 101)
        StationEms_volunteerLabel.Name = "StationEms_volunteerLabel"
        StationEms_volunteerLabel.Size = New System.Drawing.Size(112, 16)
        StationEms_volunteerLabel.Text = "EMS Volunteer:"
        '
        'StationEms_volunteerTextBox
        '
        Me.StationEms_volunteerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "ems_volunteer", True))
        Me.StationEms_volunteerTextBox.Location = New System.Drawing.Point(780, 98)
        Me.StationEms_volunteerTextBox.Name = "StationEms_volunteerTextBox"
        Me.StationEms_volunteerTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationEms_volunteerTextBox.TabIndex = 75
        '
        'StationEms_career_ftLabel
        '
        StationEms_career_ftLabel.AutoSize = True
        StationEms_career_ftLabel.Location = New System.Drawing.Point(660, 131)
        StationEms_career_ftLabel.Name = "StationEms_career_ftLabel"
        StationEms_career_ftLabel.Size = New System.Drawing.Size(112, 16)
        StationEms_career_ftLabel.Text = "EMS Career FT:"
        '
        'StationEms_career_ftTextBox
        '
        Me.StationEms_career_ftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "ems_career_ft", True))
        Me.StationEms_career_ftTextBox.Location = New System.Drawing.Point(780, 128)
        Me.StationEms_career_ftTextBox.Name = "StationEms_career_ftTextBox"
        Me.StationEms_career_ftTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationEms_career_ftTextBox.TabIndex = 76
        '
        'StationEms_career_ptLabel
        '
        StationEms_career_ptLabel.AutoSize = True
        StationEms_career_ptLabel.Location = New System.Drawing.Point(660, 161)
        StationEms_career_ptLabel.Name = "StationEms_career_ptLabel"
        StationEms_career_ptLabel.Size = New System.Drawing.Size(112, 16)
        StationEms_career_ptLabel.Text = "EMS Career PT:"
        '
        'StationEms_career_ptTextBox
        '
        Me.StationEms_career_ptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "ems_career_pt", True))
        Me.StationEms_career_ptTextBox.Location = New System.Drawing.Point(780, 158)
        Me.StationEms_career_ptTextBox.Name = "StationEms_career_ptTextBox"
        Me.StationEms_career_ptTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationEms_career_ptTextBox.TabIndex = 77
        '
        'StationTotal_staffLabel
        '
        StationTotal_staffLabel.AutoSize = True
        StationTotal_staffLabel.Location = New System.Drawing.Point(660, 191)
        StationTotal_staffLabel.Name = "StationTotal_staffLabel"
        StationTotal_staffLabel.Size = New System.Drawing.Size(96, 16)
        StationTotal_staffLabel.Text = "Total Staff:"
        '
        'StationTotal_staffTextBox
        '
        Me.StationTotal_staffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "total_staff", True))
        Me.StationTotal_staffTextBox.Location = New System.Drawing.Point(780, 188)
        Me.StationTotal_staffTextBox.Name = "StationTotal_staffTextBox"
        Me.StationTotal_staffTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationTotal_staffTextBox.TabIndex = 78
        '
        'StationNeris_idLabel
        '
        StationNeris_idLabel.AutoSize = True
        StationNeris_idLabel.Location = New System.Drawing.Point(660, 221)
        StationNeris_idLabel.Name = "StationNeris_idLabel"
        StationNeris_idLabel.Size = New System.Drawing.Size(120, 16)
        StationNeris_idLabel.Text = "Dept. NERIS ID:"
        '
        'StationNeris_idTextBox
        '
        Me.StationNeris_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "neris_id", True))
        Me.StationNeris_idTextBox.Location = New System.Drawing.Point(780, 218)
        Me.StationNeris_idTextBox.Name = "StationNeris_idTextBox"
        Me.StationNeris_idTextBox.ReadOnly = True
        Me.StationNeris_idTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationNeris_idTextBox.TabIndex = 79
        Me.StationNeris_idTextBox.TabStop = False
        '
        'StationDept_nuidLabel
        '
        StationDept_nuidLabel.AutoSize = True
        StationDept_nuidLabel.Location = New System.Drawing.Point(660, 251)
        StationDept_nuidLabel.Name = "StationDept_nuidLabel"
        StationDept_nuidLabel.Size = New System.Drawing.Size(88, 16)
        StationDept_nuidLabel.Text = "Dept. nuid:"
        '
        'StationDept_nuidTextBox
        '
        Me.StationDept_nuidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "dept_nuid", True))
        Me.StationDept_nuidTextBox.Location = New System.Drawing.Point(780, 248)
        Me.StationDept_nuidTextBox.Name = "StationDept_nuidTextBox"
        Me.StationDept_nuidTextBox.ReadOnly = True
        Me.StationDept_nuidTextBox.Size = New System.Drawing.Size(170, 23)
        Me.StationDept_nuidTextBox.TabIndex = 80
        Me.StationDept_nuidTextBox.TabStop = False
        '
        'Station_nuidLabel
        '
        Station_nuidLabel.AutoSize = True
        Station_nuidLabel.Location = New System.Drawing.Point(660, 281)
        Station_nuidLabel.Name = "Station_nuidLabel"
        Station_nuidLabel.Size = New System.Drawing.Size(104, 16)
        Station_nuidLabel.Text = "Station nuid:"
        '
        'Station_nuidTextBox
        '
        Me.Station_nuidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "station_nuid", True))
        Me.Station_nuidTextBox.Location = New System.Drawing.Point(780, 278)
        Me.Station_nuidTextBox.Name = "Station_nuidTextBox"
        Me.Station_nuidTextBox.ReadOnly = True
        Me.Station_nuidTextBox.Size = New System.Drawing.Size(170, 23)
        Me.Station_nuidTextBox.TabIndex = 81
        Me.Station_nuidTextBox.TabStop = False
        '
        'Station_Customers_CustomerIDTextBox
        '
        Me.Station_Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_stationBindingSource, "Customers_CustomerID", True))
        Me.Station_Customers_CustomerIDTextBox.Location = New System.Drawing.Point(880, 560)
        Me.Station_Customers_CustomerIDTextBox.Name = "Station_Customers_CustomerIDTextBox"
        Me.Station_Customers_CustomerIDTextBox.ReadOnly = True
        Me.Station_Customers_CustomerIDTextBox.Size = New System.Drawing.Size(60, 23)
        Me.Station_Customers_CustomerIDTextBox.TabIndex = 82
        Me.Station_Customers_CustomerIDTextBox.TabStop = False
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoSize = True
        Me.UnitsLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.Location = New System.Drawing.Point(8, 326)
        Me.UnitsLabel.Name = "UnitsLabel"
        Me.UnitsLabel.Size = New System.Drawing.Size(40, 16)
        Me.UnitsLabel.Text = "Units"
        '
        'AddUnitButton
        '
        Me.AddUnitButton.Location = New System.Drawing.Point(80, 320)
        Me.AddUnitButton.Name = "AddUnitButton"
        Me.AddUnitButton.Size = New System.Drawing.Size(110, 27)
        Me.AddUnitButton.TabIndex = 0
        Me.AddUnitButton.Text = "Add Unit"
        Me.AddUnitButton.UseVisualStyleBackColor = True
        '
        'EditUnitButton
        '
        Me.EditUnitButton.Location = New System.Drawing.Point(198, 320)
        Me.EditUnitButton.Name = "EditUnitButton"
        Me.EditUnitButton.Size = New System.Drawing.Size(110, 27)
        Me.EditUnitButton.TabIndex = 0
        Me.EditUnitButton.Text = "Edit Unit"
        Me.EditUnitButton.UseVisualStyleBackColor = True
        '
        'DeleteUnitButton
        '
        Me.DeleteUnitButton.Location = New System.Drawing.Point(316, 320)
        Me.DeleteUnitButton.Name = "DeleteUnitButton"
        Me.DeleteUnitButton.Size = New System.Drawing.Size(110, 27)
        Me.DeleteUnitButton.TabIndex = 0
        Me.DeleteUnitButton.Text = "Delete Unit"
        Me.DeleteUnitButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Unit_nuid"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Unit_nuid"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "unit_name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Unit Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "unit_type"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Unit Type"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 160
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "unit_description"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 330
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "cad_designation_1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CAD Designation 1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 130
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "cad_designation_2"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CAD Designation 2"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 130
        '
        'NERIS_UnitDataGridView
        '
        Me.NERIS_UnitDataGridView.AllowUserToAddRows = False
        Me.NERIS_UnitDataGridView.AllowUserToDeleteRows = False
        Me.NERIS_UnitDataGridView.AutoGenerateColumns = False
        Me.NERIS_UnitDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.NERIS_UnitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NERIS_UnitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.NERIS_UnitDataGridView.DataSource = Me.NERIS_UnitBindingSource
        Me.NERIS_UnitDataGridView.Location = New System.Drawing.Point(8, 354)
        Me.NERIS_UnitDataGridView.MultiSelect = False
        Me.NERIS_UnitDataGridView.Name = "NERIS_UnitDataGridView"
        Me.NERIS_UnitDataGridView.ReadOnly = True
        Me.NERIS_UnitDataGridView.RowHeadersVisible = False
        Me.NERIS_UnitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NERIS_UnitDataGridView.Size = New System.Drawing.Size(950, 200)
        Me.NERIS_UnitDataGridView.TabIndex = 0
        Me.NERIS_UnitDataGridView.Tag = "Unit"
        '
        'FireServicesLabel
        '
        Me.FireServicesLabel.AutoSize = True
        Me.FireServicesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FireServicesLabel.Location = New System.Drawing.Point(8, 14)
        Me.FireServicesLabel.Name = "FireServicesLabel"
        Me.FireServicesLabel.Size = New System.Drawing.Size(170, 16)
        Me.FireServicesLabel.Text = "Fire Services"
        '
        'AddFireButton
        '
        Me.AddFireButton.Location = New System.Drawing.Point(178, 8)
        Me.AddFireButton.Name = "AddFireButton"
        Me.AddFireButton.Size = New System.Drawing.Size(64, 27)
        Me.AddFireButton.TabIndex = 0
        Me.AddFireButton.Text = "Add"
        Me.AddFireButton.UseVisualStyleBackColor = True
        '
        'RemoveFireButton
        '
        Me.RemoveFireButton.Location = New System.Drawing.Point(248, 8)
        Me.RemoveFireButton.Name = "RemoveFireButton"
        Me.RemoveFireButton.Size = New System.Drawing.Size(70, 27)
        Me.RemoveFireButton.TabIndex = 0
        Me.RemoveFireButton.Text = "Remove"
        Me.RemoveFireButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "fd_serv_nuid"
        Me.DataGridViewTextBoxColumn11.HeaderText = "fd_serv_nuid"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 60
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "type_fd_serv"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 120
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "type_fd_serv_description"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 180
        '
        'FIRE_servDataGridView
        '
        Me.FIRE_servDataGridView.AllowUserToAddRows = False
        Me.FIRE_servDataGridView.AllowUserToDeleteRows = False
        Me.FIRE_servDataGridView.AutoGenerateColumns = False
        Me.FIRE_servDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.FIRE_servDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FIRE_servDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.FIRE_servDataGridView.DataSource = Me.NERIS_rel_dept_fd_servBindingSource
        Me.FIRE_servDataGridView.Location = New System.Drawing.Point(8, 42)
        Me.FIRE_servDataGridView.MultiSelect = False
        Me.FIRE_servDataGridView.Name = "FIRE_servDataGridView"
        Me.FIRE_servDataGridView.ReadOnly = True
        Me.FIRE_servDataGridView.RowHeadersVisible = False
        Me.FIRE_servDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FIRE_servDataGridView.Size = New System.Drawing.Size(310, 540)
        Me.FIRE_servDataGridView.TabIndex = 0
        Me.FIRE_servDataGridView.Tag = "fd_serv"
        '
        'EMSServicesLabel
        '
        Me.EMSServicesLabel.AutoSize = True
        Me.EMSServicesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMSServicesLabel.Location = New System.Drawing.Point(326, 14)
        Me.EMSServicesLabel.Name = "EMSServicesLabel"
        Me.EMSServicesLabel.Size = New System.Drawing.Size(170, 16)
        Me.EMSServicesLabel.Text = "EMS Services"
        '
        'AddEMSButton
        '
        Me.AddEMSButton.Location = New System.Drawing.Point(496, 8)
        Me.AddEMSButton.Name = "AddEMSButton"
        Me.AddEMSButton.Size = New System.Drawing.Size(64, 27)
        Me.AddEMSButton.TabIndex = 0
        Me.AddEMSButton.Text = "Add"
        Me.AddEMSButton.UseVisualStyleBackColor = True
        '
        'RemoveEMSButton
        '
        Me.RemoveEMSButton.Location = New System.Drawing.Point(566, 8)
        Me.RemoveEMSButton.Name = "RemoveEMSButton"
        Me.RemoveEMSButton.Size = New System.Drawing.Size(70, 27)
        Me.RemoveEMSButton.TabIndex = 0
        Me.RemoveEMSButton.Text = "Remove"
        Me.RemoveEMSButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ems_serv_nuid"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ems_serv_nuid"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "type_ems_serv"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 120
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "type_ems_ser_description"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 180
        '
        'EMS_servDataGridView
        '
        Me.EMS_servDataGridView.AllowUserToAddRows = False
        Me.EMS_servDataGridView.AllowUserToDeleteRows = False
        Me.EMS_servDataGridView.AutoGenerateColumns = False
        Me.EMS_servDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EMS_servDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EMS_servDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.EMS_servDataGridView.DataSource = Me.NERIS_rel_dept_ems_servBindingSource
        Me.EMS_servDataGridView.Location = New System.Drawing.Point(326, 42)
        Me.EMS_servDataGridView.MultiSelect = False
        Me.EMS_servDataGridView.Name = "EMS_servDataGridView"
        Me.EMS_servDataGridView.ReadOnly = True
        Me.EMS_servDataGridView.RowHeadersVisible = False
        Me.EMS_servDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EMS_servDataGridView.Size = New System.Drawing.Size(310, 540)
        Me.EMS_servDataGridView.TabIndex = 0
        Me.EMS_servDataGridView.Tag = "ems_serv"
        '
        'InvestigationServicesLabel
        '
        Me.InvestigationServicesLabel.AutoSize = True
        Me.InvestigationServicesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestigationServicesLabel.Location = New System.Drawing.Point(644, 14)
        Me.InvestigationServicesLabel.Name = "InvestigationServicesLabel"
        Me.InvestigationServicesLabel.Size = New System.Drawing.Size(170, 16)
        Me.InvestigationServicesLabel.Text = "Investigation Services"
        '
        'AddInvestigationButton
        '
        Me.AddInvestigationButton.Location = New System.Drawing.Point(814, 8)
        Me.AddInvestigationButton.Name = "AddInvestigationButton"
        Me.AddInvestigationButton.Size = New System.Drawing.Size(64, 27)
        Me.AddInvestigationButton.TabIndex = 0
        Me.AddInvestigationButton.Text = "Add"
        Me.AddInvestigationButton.UseVisualStyleBackColor = True
        '
        'RemoveInvestigationButton
        '
        Me.RemoveInvestigationButton.Location = New System.Drawing.Point(884, 8)
        Me.RemoveInvestigationButton.Name = "RemoveInvestigationButton"
        Me.RemoveInvestigationButton.Size = New System.Drawing.Size(70, 27)
        Me.RemoveInvestigationButton.TabIndex = 0
        Me.RemoveInvestigationButton.Text = "Remove"
        Me.RemoveInvestigationButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "invest_serv_id"
        Me.DataGridViewTextBoxColumn17.HeaderText = "invest_serv_id"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "type_invest_serv"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 120
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "type_invest_serv_description"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 180
        '
        'Investigation_servDataGridView
        '
        Me.Investigation_servDataGridView.AllowUserToAddRows = False
        Me.Investigation_servDataGridView.AllowUserToDeleteRows = False
        Me.Investigation_servDataGridView.AutoGenerateColumns = False
        Me.Investigation_servDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Investigation_servDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Investigation_servDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.Investigation_servDataGridView.DataSource = Me.NERIS_rev_dept_invest_servBindingSource
        Me.Investigation_servDataGridView.Location = New System.Drawing.Point(644, 42)
        Me.Investigation_servDataGridView.MultiSelect = False
        Me.Investigation_servDataGridView.Name = "Investigation_servDataGridView"
        Me.Investigation_servDataGridView.ReadOnly = True
        Me.Investigation_servDataGridView.RowHeadersVisible = False
        Me.Investigation_servDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Investigation_servDataGridView.Size = New System.Drawing.Size(310, 540)
        Me.Investigation_servDataGridView.TabIndex = 0
        Me.Investigation_servDataGridView.Tag = "invest_serv"
        '
        'EntityTabControl
        '
        Me.EntityTabControl.Controls.Add(Me.DepartmentTabPage)
        Me.EntityTabControl.Controls.Add(Me.StationsTabPage)
        Me.EntityTabControl.Controls.Add(Me.ServicesTabPage)
        Me.EntityTabControl.Location = New System.Drawing.Point(12, 62)
        Me.EntityTabControl.Name = "EntityTabControl"
        Me.EntityTabControl.SelectedIndex = 0
        Me.EntityTabControl.Size = New System.Drawing.Size(976, 626)
        Me.EntityTabControl.TabIndex = 0
        '
        'DepartmentTabPage
        '
        Me.DepartmentTabPage.Controls.Add(Fd_id_legacyLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_id_legacyTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_nameLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_nameTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_parent_nameLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_parent_nameTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_child_nameLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_child_nameTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_aid_nameLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_aid_nameTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_aid_typeLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_aid_typeTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_address_1Label)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_address_1TextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_address_2Label)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_address_2TextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_cityLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_cityTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_stateLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_stateTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_zipLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_zipTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_mailing_address_1Label)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_mailing_address_1TextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_mailing_address_2Label)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_mailing_address_2TextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_mailing_cityLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_mailing_cityTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_mailing_stateLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_mailing_stateTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_mailing_zipLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_mailing_zipTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_pointLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_pointTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_emailLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_emailTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_websiteLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_websiteTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_telephoneLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_telephoneTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_typeLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_typeTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_organizationLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_organizationTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_jurisiction_setLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_jurisiction_setTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_jurisdiction_typeLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_jurisdiction_typeTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_primary_division_setLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_primary_division_setTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_primary_division_typeLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_primary_division_typeTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_coverage_setLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_coverage_setTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_coverage_typeLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_coverage_typeTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_population_protectedLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_population_protectedTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_population_protected_sourceLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_population_protected_sourceTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_station_countLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_station_countTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_fire_servicesLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_fire_servicesTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_ems_servicesLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_ems_servicesTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_investigation_servicesLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_investigation_servicesTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_continue_educationLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_continue_educationTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_shift_countLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_shift_countTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_shift_durationLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_shift_durationTextBox)
        Me.DepartmentTabPage.Controls.Add(Fd_shift_signupLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Fd_shift_signupTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_center_idLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_center_idTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_psap_typeLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_psap_typeTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_psap_jurisdictionLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_psap_jurisdictionTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_psap_disciplineLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_psap_disciplineTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_psap_capabilityLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_psap_capabilityTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_cad_softwareLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_cad_softwareTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_protocol_fireLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_protocol_fireTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_protocol_medicalLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_protocol_medicalTextBox)
        Me.DepartmentTabPage.Controls.Add(Dispatch_avl_usageLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Dispatch_avl_usageTextBox)
        Me.DepartmentTabPage.Controls.Add(Rms_softwareLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Rms_softwareTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_totalLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_totalTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_ff_career_ftLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_ff_career_ftTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_ff_career_ptLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_ff_career_ptTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_ff_volunteerLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_ff_volunteerTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_ems_only_career_ftLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_ems_only_career_ftTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_ems_only_career_ptLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_ems_only_career_ptTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_ems_only_volunteerLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_ems_only_volunteerTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_civilians_career_ftLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_civilians_career_ftTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_civilians_career_ptLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_civilians_career_ptTextBox)
        Me.DepartmentTabPage.Controls.Add(Staff_active_civilians_volunteerLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Staff_active_civilians_volunteerTextBox)
        Me.DepartmentTabPage.Controls.Add(Assess_iso_ratingLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Assess_iso_ratingTextBox)
        Me.DepartmentTabPage.Controls.Add(Assess_cpse_acreditLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Assess_cpse_acreditTextBox)
        Me.DepartmentTabPage.Controls.Add(Assess_caas_acreditLabel)
        Me.DepartmentTabPage.Controls.Add(Me.Assess_caas_acreditTextBox)
        Me.DepartmentTabPage.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.DepartmentTabPage.AutoScroll = True
        Me.DepartmentTabPage.Location = New System.Drawing.Point(4, 25)
        Me.DepartmentTabPage.Name = "DepartmentTabPage"
        Me.DepartmentTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DepartmentTabPage.Size = New System.Drawing.Size(968, 597)
        Me.DepartmentTabPage.TabIndex = 0
        Me.DepartmentTabPage.Text = "Department"
        Me.DepartmentTabPage.UseVisualStyleBackColor = True
        '
        'StationsTabPage
        '
        Me.StationsTabPage.Controls.Add(Me.AddStationButton)
        Me.StationsTabPage.Controls.Add(Me.DeleteStationButton)
        Me.StationsTabPage.Controls.Add(Me.NERIS_stationDataGridView)
        Me.StationsTabPage.Controls.Add(Station_numberLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_numberTextBox)
        Me.StationsTabPage.Controls.Add(Station_nameLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_nameTextBox)
        Me.StationsTabPage.Controls.Add(Station_neris_idLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_neris_idTextBox)
        Me.StationsTabPage.Controls.Add(Station_address_1Label)
        Me.StationsTabPage.Controls.Add(Me.Station_address_1TextBox)
        Me.StationsTabPage.Controls.Add(Station_address_2Label)
        Me.StationsTabPage.Controls.Add(Me.Station_address_2TextBox)
        Me.StationsTabPage.Controls.Add(Station_cityLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_cityTextBox)
        Me.StationsTabPage.Controls.Add(Station_stateLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_stateTextBox)
        Me.StationsTabPage.Controls.Add(Station_zipLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_zipTextBox)
        Me.StationsTabPage.Controls.Add(Station_locationLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_locationTextBox)
        Me.StationsTabPage.Controls.Add(Station_geo_pointLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_geo_pointTextBox)
        Me.StationsTabPage.Controls.Add(StationFf_volunteerLabel)
        Me.StationsTabPage.Controls.Add(Me.StationFf_volunteerTextBox)
        Me.StationsTabPage.Controls.Add(StationFf_career_ftLabel)
        Me.StationsTabPage.Controls.Add(Me.StationFf_career_ftTextBox)
        Me.StationsTabPage.Controls.Add(StationFf_career_ptLabel)
        Me.StationsTabPage.Controls.Add(Me.StationFf_career_ptTextBox)
        Me.StationsTabPage.Controls.Add(StationEms_volunteerLabel)
        Me.StationsTabPage.Controls.Add(Me.StationEms_volunteerTextBox)
        Me.StationsTabPage.Controls.Add(StationEms_career_ftLabel)
        Me.StationsTabPage.Controls.Add(Me.StationEms_career_ftTextBox)
        Me.StationsTabPage.Controls.Add(StationEms_career_ptLabel)
        Me.StationsTabPage.Controls.Add(Me.StationEms_career_ptTextBox)
        Me.StationsTabPage.Controls.Add(StationTotal_staffLabel)
        Me.StationsTabPage.Controls.Add(Me.StationTotal_staffTextBox)
        Me.StationsTabPage.Controls.Add(StationNeris_idLabel)
        Me.StationsTabPage.Controls.Add(Me.StationNeris_idTextBox)
        Me.StationsTabPage.Controls.Add(StationDept_nuidLabel)
        Me.StationsTabPage.Controls.Add(Me.StationDept_nuidTextBox)
        Me.StationsTabPage.Controls.Add(Station_nuidLabel)
        Me.StationsTabPage.Controls.Add(Me.Station_nuidTextBox)
        Me.StationsTabPage.Controls.Add(Me.Station_Customers_CustomerIDTextBox)
        Me.StationsTabPage.Controls.Add(Me.UnitsLabel)
        Me.StationsTabPage.Controls.Add(Me.AddUnitButton)
        Me.StationsTabPage.Controls.Add(Me.EditUnitButton)
        Me.StationsTabPage.Controls.Add(Me.DeleteUnitButton)
        Me.StationsTabPage.Controls.Add(Me.NERIS_UnitDataGridView)
        Me.StationsTabPage.Location = New System.Drawing.Point(4, 25)
        Me.StationsTabPage.Name = "StationsTabPage"
        Me.StationsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.StationsTabPage.Size = New System.Drawing.Size(968, 597)
        Me.StationsTabPage.TabIndex = 0
        Me.StationsTabPage.Text = "Stations and Units"
        Me.StationsTabPage.UseVisualStyleBackColor = True
        '
        'ServicesTabPage
        '
        Me.ServicesTabPage.Controls.Add(Me.FireServicesLabel)
        Me.ServicesTabPage.Controls.Add(Me.AddFireButton)
        Me.ServicesTabPage.Controls.Add(Me.RemoveFireButton)
        Me.ServicesTabPage.Controls.Add(Me.FIRE_servDataGridView)
        Me.ServicesTabPage.Controls.Add(Me.EMSServicesLabel)
        Me.ServicesTabPage.Controls.Add(Me.AddEMSButton)
        Me.ServicesTabPage.Controls.Add(Me.RemoveEMSButton)
        Me.ServicesTabPage.Controls.Add(Me.EMS_servDataGridView)
        Me.ServicesTabPage.Controls.Add(Me.InvestigationServicesLabel)
        Me.ServicesTabPage.Controls.Add(Me.AddInvestigationButton)
        Me.ServicesTabPage.Controls.Add(Me.RemoveInvestigationButton)
        Me.ServicesTabPage.Controls.Add(Me.Investigation_servDataGridView)
        Me.ServicesTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ServicesTabPage.Name = "ServicesTabPage"
        Me.ServicesTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ServicesTabPage.Size = New System.Drawing.Size(968, 597)
        Me.ServicesTabPage.TabIndex = 0
        Me.ServicesTabPage.Text = "Services"
        Me.ServicesTabPage.UseVisualStyleBackColor = True
        '
        'frmNERIS_Entity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.EntityTabControl)
        Me.Controls.Add(Me.Dept_nuidTextBox)
        Me.Controls.Add(Dept_nuidLabel)
        Me.Controls.Add(Me.Neris_idTextBox)
        Me.Controls.Add(Neris_idLabel)
        Me.Controls.Add(Me.EntityLabel)
        Me.Controls.Add(Me.PicNeris)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PicSave)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_Entity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NERIS Department"
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_core_mod_entity_fdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_stationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_rel_dept_fd_servBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_rel_dept_ems_servBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_rev_dept_invest_servBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNeris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_stationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_UnitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIRE_servDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMS_servDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Investigation_servDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServicesTabPage.ResumeLayout(False)
        Me.ServicesTabPage.PerformLayout()
        Me.StationsTabPage.ResumeLayout(False)
        Me.StationsTabPage.PerformLayout()
        Me.DepartmentTabPage.ResumeLayout(False)
        Me.DepartmentTabPage.PerformLayout()
        Me.EntityTabControl.ResumeLayout(False)
        Me.EntityTabControl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents NERIS_core_mod_entity_fdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NERIS_stationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NERIS_UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NERIS_rel_dept_fd_servBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NERIS_rel_dept_ems_servBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NERIS_rev_dept_invest_servBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NERIS_core_mod_entity_fdTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_core_mod_entity_fdTableAdapter
    Friend WithEvents NERIS_stationTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_stationTableAdapter
    Friend WithEvents NERIS_UnitTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_UnitTableAdapter
    Friend WithEvents NERIS_rel_dept_fd_servTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_rel_dept_fd_servTableAdapter
    Friend WithEvents NERIS_rel_dept_ems_servTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_rel_dept_ems_servTableAdapter
    Friend WithEvents NERIS_rev_dept_invest_servTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.NERIS_rev_dept_invest_servTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents PicNeris As System.Windows.Forms.PictureBox
    Friend WithEvents EntityLabel As System.Windows.Forms.Label
    Public WithEvents Neris_idTextBox As System.Windows.Forms.TextBox
    Public WithEvents Dept_nuidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EntityTabControl As System.Windows.Forms.TabControl
    Friend WithEvents DepartmentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents StationsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ServicesTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Fd_id_legacyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_parent_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_child_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_aid_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_aid_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_address_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_address_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_cityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_stateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_zipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_mailing_address_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_mailing_address_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_mailing_cityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_mailing_stateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_mailing_zipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_pointTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_emailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_websiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_telephoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_organizationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_jurisiction_setTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_jurisdiction_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_primary_division_setTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_primary_division_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_coverage_setTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_coverage_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_population_protectedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_population_protected_sourceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_station_countTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_fire_servicesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_ems_servicesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_investigation_servicesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_continue_educationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_shift_countTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_shift_durationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fd_shift_signupTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_center_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_psap_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_psap_jurisdictionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_psap_disciplineTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_psap_capabilityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_cad_softwareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_protocol_fireTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_protocol_medicalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dispatch_avl_usageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rms_softwareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_ff_career_ftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_ff_career_ptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_ff_volunteerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_ems_only_career_ftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_ems_only_career_ptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_ems_only_volunteerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_civilians_career_ftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_civilians_career_ptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Staff_active_civilians_volunteerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Assess_iso_ratingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Assess_cpse_acreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Assess_caas_acreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddStationButton As System.Windows.Forms.Button
    Friend WithEvents DeleteStationButton As System.Windows.Forms.Button
    Friend WithEvents NERIS_stationDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Station_numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_neris_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_address_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_address_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_cityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_stateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_zipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_locationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_geo_pointTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationFf_volunteerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationFf_career_ftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationFf_career_ptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationEms_volunteerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationEms_career_ftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationEms_career_ptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationTotal_staffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationNeris_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StationDept_nuidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_nuidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Station_Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents AddUnitButton As System.Windows.Forms.Button
    Friend WithEvents EditUnitButton As System.Windows.Forms.Button
    Friend WithEvents DeleteUnitButton As System.Windows.Forms.Button
    Friend WithEvents NERIS_UnitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FireServicesLabel As System.Windows.Forms.Label
    Friend WithEvents AddFireButton As System.Windows.Forms.Button
    Friend WithEvents RemoveFireButton As System.Windows.Forms.Button
    Friend WithEvents FIRE_servDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMSServicesLabel As System.Windows.Forms.Label
    Friend WithEvents AddEMSButton As System.Windows.Forms.Button
    Friend WithEvents RemoveEMSButton As System.Windows.Forms.Button
    Friend WithEvents EMS_servDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvestigationServicesLabel As System.Windows.Forms.Label
    Friend WithEvents AddInvestigationButton As System.Windows.Forms.Button
    Friend WithEvents RemoveInvestigationButton As System.Windows.Forms.Button
    Friend WithEvents Investigation_servDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
