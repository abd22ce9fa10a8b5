Partial Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelTop As Panel
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents lblIncidentYear As Label
    Friend WithEvents PreviousYearButton As Button
    Friend WithEvents NextYearButton As Button
    Friend WithEvents PicIncidentImporter1 As PictureBox
    Friend WithEvents PicFind As PictureBox
    Friend WithEvents PicMapView As PictureBox
    Friend WithEvents PicCheckErrors As PictureBox
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents lblIncidentImporter1 As Label
    Friend WithEvents lblFind As Label
    Friend WithEvents lblPrint As Label
    Friend WithEvents lblMapView As Label
    Friend WithEvents lblCheckErrors As Label
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents IncidentsLabel As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents NERIS_core_mod_incidentBindingSource As BindingSource
    Friend WithEvents NERIS_core_mod_incidentTableAdapter As DataDemonDataSetTableAdapters.NERIS_core_mod_incidentTableAdapter
    Friend WithEvents LoadTimer As Timer
    Public WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents WarningProvider1 As ErrorProvider
    Friend WithEvents LoadTimer1 As Timer
    Friend WithEvents AttendanceContextMenuStrip As ContextMenuStrip
    Friend WithEvents AddAttendance_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAttendance_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents ErrorProvider2 As ErrorProvider
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents NERIS_mod_civic_locationBindingSource As BindingSource
    Friend WithEvents NERIS_mod_civic_locationTableAdapter As DataDemonDataSetTableAdapters.NERIS_mod_civic_locationTableAdapter
    Friend WithEvents IncidentListDataGridView As DataGridView
    Friend WithEvents IncidentListExpandDelayTimer As Timer
    Friend WithEvents IncidentAttendanceBindingSource As BindingSource
    Friend WithEvents IncidentAttendanceTableAdapter As DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EditAttendance_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintIncidentAttendance_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NERIS_mod_fireBindingSource As BindingSource
    Friend WithEvents NERIS_mod_fireTableAdapter As DataDemonDataSetTableAdapters.NERIS_mod_fireTableAdapter
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents IncidentLocationHeaderPanel As Panel
    Friend WithEvents lblDepartmentInfo As Label
    Friend WithEvents IncidentLocationPanel As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents IncidentPanel As Panel
    Friend WithEvents DispatchDateDateTimePicker As DateTimePicker
    Friend WithEvents NerisIncidentIDTextBox As TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_Incidents))
        Me.ActionTakenContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ActionTakenHeaderPanel = New System.Windows.Forms.Panel()
        Me.ActionTakenLabel = New System.Windows.Forms.Label()
        Me.ActionTakenListBox = New System.Windows.Forms.ListBox()
        Me.AddActions = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAttendance_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddEmergingHazardsButton = New System.Windows.Forms.Button()
        Me.AddFireAlarmModuleButton = New System.Windows.Forms.Button()
        Me.AddFireModuleButton = New System.Windows.Forms.Button()
        Me.AddFireSuppressionButton = New System.Windows.Forms.Button()
        Me.AddHazMatModuleButton = New System.Windows.Forms.Button()
        Me.AddHazzard = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddIncidentType = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddLocationUseModuleButton = New System.Windows.Forms.Button()
        Me.AddMedicalModuleButton = New System.Windows.Forms.Button()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Add_Civ_CasualtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Add_FF_CasualtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AidTypeLabel = New System.Windows.Forms.Label()
        Me.AllFiresHeadderPanel = New System.Windows.Forms.Panel()
        Me.AllFiresPanel = New System.Windows.Forms.Panel()
        Me.All_Calls = New System.Windows.Forms.TabPage()
        Me.ApparatusContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Attachments = New System.Windows.Forms.TabPage()
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.Attendance = New System.Windows.Forms.TabPage()
        Me.AttendanceContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AttendanceHeaderPanel = New System.Windows.Forms.Panel()
        Me.AttendanceLabel = New System.Windows.Forms.Label()
        Me.AutomaticSuppressionDetailsPanel = New System.Windows.Forms.Panel()
        Me.AutomaticSuppressionHeadderPanel = New System.Windows.Forms.Panel()
        Me.AutomaticSuppressionPanel = New System.Windows.Forms.Panel()
        Me.Automatic_Suppression = New System.Windows.Forms.TabPage()
        Me.BatteryPanel = New System.Windows.Forms.Panel()
        Me.BuildingExampleLabel = New System.Windows.Forms.Label()
        Me.BuildingPanel = New System.Windows.Forms.Panel()
        Me.Casualties = New System.Windows.Forms.TabPage()
        Me.CasualtiesHeadderPanel = New System.Windows.Forms.Panel()
        Me.CasualtiesTabControl = New System.Windows.Forms.TabControl()
        Me.ChemicalReleasePanel = New System.Windows.Forms.Panel()
        Me.Chemical_amount_estNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Chemical_amount_est_unitsComboBox = New System.Windows.Forms.ComboBox()
        Me.Chemical_dot_classComboBox = New System.Windows.Forms.ComboBox()
        Me.Chemical_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Chemical_physical_stateComboBox = New System.Windows.Forms.ComboBox()
        Me.Chemical_release_causeComboBox = New System.Windows.Forms.ComboBox()
        Me.Chemical_release_intoComboBox = New System.Windows.Forms.ComboBox()
        Me.Chemical_release_occurredCheckBox = New System.Windows.Forms.CheckBox()
        Me.CityComboBox = New System.Windows.Forms.ComboBox()
        Me.Civilian = New System.Windows.Forms.TabPage()
        Me.Civilian_CasualtiesContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CiviliansCheckBox = New System.Windows.Forms.CheckBox()
        Me.CloseReport = New System.Windows.Forms.TabPage()
        Me.CloseReportTextBox = New System.Windows.Forms.TextBox()
        Me.ClosedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommandDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.CommandDateTextBox = New System.Windows.Forms.TextBox()
        Me.CookingFireSuppressionPanel = New System.Windows.Forms.Panel()
        Me.CookingFireSuppressionTypeCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Cooking_fire_suppression_presenceComboBox = New System.Windows.Forms.ComboBox()
        Me.Cooking_fire_suppression_typeLabel = New System.Windows.Forms.Label()
        Me.Cooking_fire_suppression_typeTextBox = New System.Windows.Forms.TextBox()
        Me.CrossSteet_HighwayLabel = New System.Windows.Forms.Label()
        Me.CrossStreesTextBox = New System.Windows.Forms.TextBox()
        Me.Cross_SteetComboBox = New System.Windows.Forms.ComboBox()
        Me.Csop_countryTextBox = New System.Windows.Forms.TextBox()
        Me.Csop_countyComboBox = New System.Windows.Forms.ComboBox()
        Me.Csst_groundedComboBox = New System.Windows.Forms.ComboBox()
        Me.Csst_ignition_sourceCheckBox = New System.Windows.Forms.CheckBox()
        Me.Csst_lightningComboBox = New System.Windows.Forms.ComboBox()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeleteActions = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAttendance_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteCommand = New System.Windows.Forms.PictureBox()
        Me.DeleteExtrication = New System.Windows.Forms.PictureBox()
        Me.DeleteIncidentType = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteKnockedDown = New System.Windows.Forms.PictureBox()
        Me.DeleteSearchEnd = New System.Windows.Forms.PictureBox()
        Me.DeleteSearchStart = New System.Windows.Forms.PictureBox()
        Me.DeleteSizeup = New System.Windows.Forms.PictureBox()
        Me.DeleteSuppressionCompleted = New System.Windows.Forms.PictureBox()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteUnderControl = New System.Windows.Forms.PictureBox()
        Me.DeleteUnit = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteWaterOnFire = New System.Windows.Forms.PictureBox()
        Me.Delete_Civ_CasualtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Delete_FF_CasualtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirOfTravelComboBox = New System.Windows.Forms.ComboBox()
        Me.DirectionOfTravelLabel = New System.Windows.Forms.Label()
        Me.DispatchDateDateTextBox = New System.Windows.Forms.TextBox()
        Me.DispatchDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DispatchersCommentsHeaderPanel = New System.Windows.Forms.Panel()
        Me.EditAttendance_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditUnit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Edit_Civ_CasualtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Edit_FF_CasualtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Elec_categoryTextBox = New System.Windows.Forms.TextBox()
        Me.Elec_reignitionCheckBox = New System.Windows.Forms.CheckBox()
        Me.Elec_subtypeLabel = New System.Windows.Forms.Label()
        Me.Elec_subtypeTextBox = New System.Windows.Forms.TextBox()
        Me.Elec_suppressComboBox = New System.Windows.Forms.ComboBox()
        Me.Elec_targetComboBox = New System.Windows.Forms.ComboBox()
        Me.Elec_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Elec_vehicle_statusCheckBox = New System.Windows.Forms.CheckBox()
        Me.Elec_vehicle_statusLabel = New System.Windows.Forms.Label()
        Me.ElectTypePanel = New System.Windows.Forms.Panel()
        Me.EmergingHazardContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EmergingHazardIDTextBox = New System.Windows.Forms.TextBox()
        Me.EmergingHazardsPanel = New System.Windows.Forms.Panel()
        Me.EmergingHazzardsHeadderPanel = New System.Windows.Forms.Panel()
        Me.Emerging_Hazards = New System.Windows.Forms.TabPage()
        Me.ErrorChecked = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ExtricationCompletedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ExtricationCompletedDateTextBox = New System.Windows.Forms.TextBox()
        Me.FF_CasialtiesContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Fire = New System.Windows.Forms.TabPage()
        Me.FireAlarmHeadderPanel = New System.Windows.Forms.Panel()
        Me.FireAlarmPanel = New System.Windows.Forms.Panel()
        Me.FireAlarmPresentPanel = New System.Windows.Forms.Panel()
        Me.FireIDTextBox = New System.Windows.Forms.TextBox()
        Me.FireInvestigationTypeCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.FireSuppressionApplianceCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.FireSuppressionTypeCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Fire_Alarm = New System.Windows.Forms.TabPage()
        Me.Fire_alarm_operationComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_alarm_presenceComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_alarm_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_investigation_needComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_investigation_typeLabel = New System.Windows.Forms.Label()
        Me.Fire_investigation_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fire_suppression_applianceTextBox = New System.Windows.Forms.TextBox()
        Me.Fire_suppression_full_partialComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_suppression_operationComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_suppression_operation_failureComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_suppression_operation_failureLabel = New System.Windows.Forms.Label()
        Me.Fire_suppression_operation_sprinklerNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Fire_suppression_presenceComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_suppression_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Fire_water_supplyComboBox = New System.Windows.Forms.ComboBox()
        Me.Firefighter = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.HazardIDTextBox = New System.Windows.Forms.TextBox()
        Me.Hazards = New System.Windows.Forms.TabPage()
        Me.HazardsHeaderPanel = New System.Windows.Forms.Panel()
        Me.HazardsPanel = New System.Windows.Forms.Panel()
        Me.Hazsit_dispositionComboBox = New System.Windows.Forms.ComboBox()
        Me.Hazsit_evacuatedNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.HighwayComboBox = New System.Windows.Forms.ComboBox()
        Me.Impedance = New System.Windows.Forms.TabPage()
        Me.IncidentAttachmentsHeaderPanel = New System.Windows.Forms.Panel()
        Me.IncidentAttendanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncidentAttendanceDataGridView = New System.Windows.Forms.DataGridView()
        Me.IncidentAttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter()
        Me.IncidentDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentDetailsPanel = New System.Windows.Forms.Panel()
        Me.IncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.IncidentID_Guid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentListDataGridView = New System.Windows.Forms.DataGridView()
        Me.IncidentListExpandDelayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IncidentLocationHeaderPanel = New System.Windows.Forms.Panel()
        Me.IncidentLocationPanel = New System.Windows.Forms.Panel()
        Me.IncidentNFIRSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentNumberNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.IncidentPanel = New System.Windows.Forms.Panel()
        Me.IncidentTypeContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IncidentTypeHeaderPanel = New System.Windows.Forms.Panel()
        Me.IncidentTypeLabel = New System.Windows.Forms.Label()
        Me.IncidentTypeListBox = New System.Windows.Forms.ListBox()
        Me.Incident_actions_takenTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_aid_department_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_aid_directionComboBox = New System.Windows.Forms.ComboBox()
        Me.Incident_aid_directionTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_aid_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_displaced_causeComboBox = New System.Windows.Forms.ComboBox()
        Me.Incident_displaced_numberNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Incident_final_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_internal_idTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_narrative_impedanceTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_narrative_outcomeTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_pointTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_rescue_animalNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.IncidentsLabel = New System.Windows.Forms.Label()
        Me.IncidentsTabControl = New System.Windows.Forms.TabControl()
        Me.IndoorsCheckBox = New System.Windows.Forms.CheckBox()
        Me.InvestigationLabel = New System.Windows.Forms.Label()
        Me.KnockedDownDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.KnockedDownDateTextBox = New System.Windows.Forms.TextBox()
        Me.LOSAP_Call_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.LOSAP_PointsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LoadTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LocNumberLabel = New System.Windows.Forms.Label()
        Me.LocPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocPrefixComboBox = New System.Windows.Forms.ComboBox()
        Me.LocPrefixLabel = New System.Windows.Forms.Label()
        Me.LocStreetTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.LocStreetTypeLabel = New System.Windows.Forms.Label()
        Me.LocSuffixComboBox = New System.Windows.Forms.ComboBox()
        Me.LocSuffixLabel = New System.Windows.Forms.Label()
        Me.Loc_numberNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Location = New System.Windows.Forms.TabPage()
        Me.LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.LocationHeaderPanel = New System.Windows.Forms.Panel()
        Me.LocationPanel = New System.Windows.Forms.Panel()
        Me.LocationUseHeadderPanel = New System.Windows.Forms.Panel()
        Me.LocationUseIDTextBox = New System.Windows.Forms.TextBox()
        Me.LocationUsePanel = New System.Windows.Forms.Panel()
        Me.Location_Use = New System.Windows.Forms.TabPage()
        Me.MarkerLabel = New System.Windows.Forms.Label()
        Me.Medical = New System.Windows.Forms.TabPage()
        Me.MedicalHeadderPanel = New System.Windows.Forms.Panel()
        Me.MedicalIDTextBox = New System.Windows.Forms.TextBox()
        Me.MedicalPanel = New System.Windows.Forms.Panel()
        Me.Medical_dispositionComboBox = New System.Windows.Forms.ComboBox()
        Me.MemberInformation_MemberID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MutualAidCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.MutualAidHeaderPanel = New System.Windows.Forms.Panel()
        Me.MutualAidLabel = New System.Windows.Forms.Label()
        Me.Mutual_Aid = New System.Windows.Forms.TabPage()
        Me.NERIS_core_mod_incidentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_core_mod_incidentTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_core_mod_incidentTableAdapter()
        Me.NERIS_dispatch_commentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_dispatch_commentsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_dispatch_commentsTableAdapter()
        Me.NERIS_mod_civic_locationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_civic_locationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_civic_locationTableAdapter()
        Me.NERIS_mod_emerging_hazardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_emerging_hazardTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_emerging_hazardTableAdapter()
        Me.NERIS_mod_fireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_fireTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_fireTableAdapter()
        Me.NERIS_mod_hazardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_hazardTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_hazardTableAdapter()
        Me.NERIS_mod_location_useBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_location_useTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_location_useTableAdapter()
        Me.NERIS_mod_medicalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_medicalTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_medicalTableAdapter()
        Me.NERIS_mod_parcelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_parcelTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_parcelTableAdapter()
        Me.NERIS_mod_rescue_ffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_rescue_ffDataGridView = New System.Windows.Forms.DataGridView()
        Me.NERIS_mod_rescue_ffTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_rescue_ffTableAdapter()
        Me.NERIS_mod_rescue_nonffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_rescue_nonffDataGridView = New System.Windows.Forms.DataGridView()
        Me.NERIS_mod_rescue_nonffTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_rescue_nonffTableAdapter()
        Me.NERIS_mod_risk_reductionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_risk_reductionTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_risk_reductionTableAdapter()
        Me.NERIS_mod_tactic_timestampsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_tactic_timestampsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_tactic_timestampsTableAdapter()
        Me.NERIS_mod_unit_responseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_unit_responseDataGridView = New System.Windows.Forms.DataGridView()
        Me.NERIS_mod_unit_responseTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_unit_responseTableAdapter()
        Me.Narrative = New System.Windows.Forms.TabPage()
        Me.NarrativeTabControl = New System.Windows.Forms.TabControl()
        Me.NatureComboBox = New System.Windows.Forms.ComboBox()
        Me.NerisIncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.NextYearButton = New System.Windows.Forms.Button()
        Me.Nl_roomTextBox = New System.Windows.Forms.TextBox()
        Me.Nl_siteTextBox = New System.Windows.Forms.TextBox()
        Me.Nl_structureTextBox = New System.Windows.Forms.TextBox()
        Me.Nl_subsiteTextBox = New System.Windows.Forms.TextBox()
        Me.NotUsedReasonLabel = New System.Windows.Forms.Label()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherAlarmHeadderPanel = New System.Windows.Forms.Panel()
        Me.OtherAlarmPanel = New System.Windows.Forms.Panel()
        Me.OtherAlarmPresentPanel = New System.Windows.Forms.Panel()
        Me.OtherAlarmTypeCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.OtherAlarmTypeLabel = New System.Windows.Forms.Label()
        Me.Other_alarm_presenceComboBox = New System.Windows.Forms.ComboBox()
        Me.Other_alarm_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Outcome = New System.Windows.Forms.TabPage()
        Me.OutsideFirePanel = New System.Windows.Forms.Panel()
        Me.OutsideFiresLabel = New System.Windows.Forms.Label()
        Me.Outside_fire_acres_burnedNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Outside_fire_causeComboBox = New System.Windows.Forms.ComboBox()
        Me.PLaceLabel = New System.Windows.Forms.Label()
        Me.PV_Panel = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Patient_care_reportTextBox = New System.Windows.Forms.TextBox()
        Me.Patient_evaluation_careComboBox = New System.Windows.Forms.ComboBox()
        Me.Patient_improved_statusComboBox = New System.Windows.Forms.ComboBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicCheckErrors = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicEditDispatchInformationList = New System.Windows.Forms.PictureBox()
        Me.PicEditMutualAidDepartmentList = New System.Windows.Forms.PictureBox()
        Me.PicEditStreetList = New System.Windows.Forms.PictureBox()
        Me.PicEditStreetList3 = New System.Windows.Forms.PictureBox()
        Me.PicEditSupplementalLocationList = New System.Windows.Forms.PictureBox()
        Me.PicEditTownList = New System.Windows.Forms.PictureBox()
        Me.PicEditZipCodeList = New System.Windows.Forms.PictureBox()
        Me.PicFind = New System.Windows.Forms.PictureBox()
        Me.PicIncidentImporter1 = New System.Windows.Forms.PictureBox()
        Me.PicMapView = New System.Windows.Forms.PictureBox()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicPrintAttendance = New System.Windows.Forms.PictureBox()
        Me.PicPrintRipAndRun = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PlaceComboBox = New System.Windows.Forms.ComboBox()
        Me.PowerGenerationPanel = New System.Windows.Forms.Panel()
        Me.Powergen_hardware_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Powergen_pv_ignitionComboBox = New System.Windows.Forms.ComboBox()
        Me.Powergen_pv_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.PreviousYearButton = New System.Windows.Forms.Button()
        Me.PrintIncidentAttendance_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveHazzard = New System.Windows.Forms.ToolStripMenuItem()
        Me.Response_Times = New System.Windows.Forms.TabPage()
        Me.RiskIDTextBox = New System.Windows.Forms.TextBox()
        Me.RiskReductionFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.SearchCompletedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SearchCompletedDateTextBox = New System.Windows.Forms.TextBox()
        Me.SearchStartDateTextBox = New System.Windows.Forms.TextBox()
        Me.SearchStartedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SentToNFIRS = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SiteExampleLabel = New System.Windows.Forms.Label()
        Me.SiteLabel = New System.Windows.Forms.Label()
        Me.SiteLabel1 = New System.Windows.Forms.Label()
        Me.SitePanel = New System.Windows.Forms.Panel()
        Me.SizeupCompletedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SizeupCompletedDateTextBox = New System.Windows.Forms.TextBox()
        Me.SmokeAlarmHeadderPanel = New System.Windows.Forms.Panel()
        Me.SmokeAlarmPanel = New System.Windows.Forms.Panel()
        Me.SmokeAlarmPresentPanel = New System.Windows.Forms.Panel()
        Me.SmokeAlarmTypeCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Smoke_alarm_operationComboBox = New System.Windows.Forms.ComboBox()
        Me.Smoke_alarm_operation_actionComboBox = New System.Windows.Forms.ComboBox()
        Me.Smoke_alarm_operation_actionLabel = New System.Windows.Forms.Label()
        Me.Smoke_alarm_operation_failComboBox = New System.Windows.Forms.ComboBox()
        Me.Smoke_alarm_operation_failLabel = New System.Windows.Forms.Label()
        Me.Smoke_alarm_presenceComboBox = New System.Windows.Forms.ComboBox()
        Me.Smoke_alarm_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Smoke_alarm_workingCheckBox = New System.Windows.Forms.CheckBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SructureLabel = New System.Windows.Forms.Label()
        Me.StateComboBox = New System.Windows.Forms.ComboBox()
        Me.Street_NameComboBox = New System.Windows.Forms.ComboBox()
        Me.Street_NameLabel = New System.Windows.Forms.Label()
        Me.StructureFirePanel = New System.Windows.Forms.Panel()
        Me.StructureFiresLabel = New System.Windows.Forms.Label()
        Me.Structure_arrival_conditionsComboBox = New System.Windows.Forms.ComboBox()
        Me.Structure_damageComboBox = New System.Windows.Forms.ComboBox()
        Me.Structure_fire_causeComboBox = New System.Windows.Forms.ComboBox()
        Me.Structure_floor_of_originNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Structure_progression_conditionsComboBox = New System.Windows.Forms.ComboBox()
        Me.Structure_room_of_originComboBox = New System.Windows.Forms.ComboBox()
        Me.SubSiteExampleLabel = New System.Windows.Forms.Label()
        Me.SubSiteLabel = New System.Windows.Forms.Label()
        Me.SubmitTimestampTextBox = New System.Windows.Forms.TextBox()
        Me.SubmitUserTextBox = New System.Windows.Forms.TextBox()
        Me.SupplementalLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.SuppressionCompleteDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SuppressionCompleteDateTextBox = New System.Windows.Forms.TextBox()
        Me.SuppressionLabel = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.TacticTimestampIDTextBox = New System.Windows.Forms.TextBox()
        Me.TacticalTimestampPanel = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TotalAttendanceLabel = New System.Windows.Forms.Label()
        Me.TotalAttendanceValueLabel = New System.Windows.Forms.Label()
        Me.UnderControlDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.UnderControlDateTextBox = New System.Windows.Forms.TextBox()
        Me.UnitTypeLabel = New System.Windows.Forms.Label()
        Me.UpdateFromAttendance = New System.Windows.Forms.ToolStripMenuItem()
        Me.Use_intendedCheckBox = New System.Windows.Forms.CheckBox()
        Me.Use_secondaryCheckBox = New System.Windows.Forms.CheckBox()
        Me.Use_statusCheckBox = New System.Windows.Forms.CheckBox()
        Me.Use_subtypeTextBox = New System.Windows.Forms.TextBox()
        Me.Use_subtype_secondaryLabel = New System.Windows.Forms.Label()
        Me.Use_subtype_secondaryTextBox = New System.Windows.Forms.TextBox()
        Me.Use_typeTextBox = New System.Windows.Forms.TextBox()
        Me.Use_type_secondaryLabel = New System.Windows.Forms.Label()
        Me.Use_type_secondaryTextBox = New System.Windows.Forms.TextBox()
        Me.Use_vacancyComboBox = New System.Windows.Forms.ComboBox()
        Me.WarningProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.WaterDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.WaterDateTextBox = New System.Windows.Forms.TextBox()
        Me.ZipCodeComboBox = New System.Windows.Forms.ComboBox()
        Me.hospital_destination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblCheckErrors = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblDepartmentInfo = New System.Windows.Forms.Label()
        Me.lblFind = New System.Windows.Forms.Label()
        Me.lblIncidentImporter1 = New System.Windows.Forms.Label()
        Me.lblIncidentYear = New System.Windows.Forms.Label()
        Me.lblMapView = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.markerTextBox = New System.Windows.Forms.TextBox()
        Me.nl_pre_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.time_arrived_hospital = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time_at_patient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time_enroute_hospital = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time_transfer_to_agency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time_transfer_to_facility = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttendanceContextMenuStrip.SuspendLayout()
        Me.IncidentTypeContextMenuStrip.SuspendLayout()
        Me.ActionTakenContextMenuStrip.SuspendLayout()
        Me.EmergingHazardContextMenuStrip.SuspendLayout()
        Me.ApparatusContextMenuStrip.SuspendLayout()
        Me.FF_CasialtiesContextMenuStrip.SuspendLayout()
        Me.Civilian_CasualtiesContextMenuStrip.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ActionTakenHeaderPanel.SuspendLayout()
        Me.AllFiresHeadderPanel.SuspendLayout()
        Me.AllFiresPanel.SuspendLayout()
        Me.All_Calls.SuspendLayout()
        Me.Attachments.SuspendLayout()
        Me.Attendance.SuspendLayout()
        Me.AttendanceHeaderPanel.SuspendLayout()
        Me.AutomaticSuppressionDetailsPanel.SuspendLayout()
        Me.AutomaticSuppressionHeadderPanel.SuspendLayout()
        Me.AutomaticSuppressionPanel.SuspendLayout()
        Me.Automatic_Suppression.SuspendLayout()
        Me.BatteryPanel.SuspendLayout()
        Me.BuildingPanel.SuspendLayout()
        Me.Casualties.SuspendLayout()
        Me.CasualtiesHeadderPanel.SuspendLayout()
        Me.CasualtiesTabControl.SuspendLayout()
        Me.ChemicalReleasePanel.SuspendLayout()
        Me.Civilian.SuspendLayout()
        Me.CloseReport.SuspendLayout()
        Me.CookingFireSuppressionPanel.SuspendLayout()
        Me.DispatchersCommentsHeaderPanel.SuspendLayout()
        Me.ElectTypePanel.SuspendLayout()
        Me.EmergingHazardsPanel.SuspendLayout()
        Me.EmergingHazzardsHeadderPanel.SuspendLayout()
        Me.Emerging_Hazards.SuspendLayout()
        Me.Fire.SuspendLayout()
        Me.FireAlarmHeadderPanel.SuspendLayout()
        Me.FireAlarmPanel.SuspendLayout()
        Me.FireAlarmPresentPanel.SuspendLayout()
        Me.Fire_Alarm.SuspendLayout()
        Me.Firefighter.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Hazards.SuspendLayout()
        Me.HazardsHeaderPanel.SuspendLayout()
        Me.HazardsPanel.SuspendLayout()
        Me.Impedance.SuspendLayout()
        Me.IncidentAttachmentsHeaderPanel.SuspendLayout()
        Me.IncidentDetailsPanel.SuspendLayout()
        Me.IncidentLocationHeaderPanel.SuspendLayout()
        Me.IncidentLocationPanel.SuspendLayout()
        Me.IncidentPanel.SuspendLayout()
        Me.IncidentTypeHeaderPanel.SuspendLayout()
        Me.IncidentsTabControl.SuspendLayout()
        Me.Location.SuspendLayout()
        Me.LocationHeaderPanel.SuspendLayout()
        Me.LocationPanel.SuspendLayout()
        Me.LocationUseHeadderPanel.SuspendLayout()
        Me.LocationUsePanel.SuspendLayout()
        Me.Location_Use.SuspendLayout()
        Me.Medical.SuspendLayout()
        Me.MedicalHeadderPanel.SuspendLayout()
        Me.MedicalPanel.SuspendLayout()
        Me.MutualAidHeaderPanel.SuspendLayout()
        Me.Mutual_Aid.SuspendLayout()
        Me.Narrative.SuspendLayout()
        Me.NarrativeTabControl.SuspendLayout()
        Me.OtherAlarmHeadderPanel.SuspendLayout()
        Me.OtherAlarmPanel.SuspendLayout()
        Me.OtherAlarmPresentPanel.SuspendLayout()
        Me.Outcome.SuspendLayout()
        Me.OutsideFirePanel.SuspendLayout()
        Me.PV_Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PowerGenerationPanel.SuspendLayout()
        Me.Response_Times.SuspendLayout()
        Me.RiskReductionFlowLayoutPanel.SuspendLayout()
        Me.SitePanel.SuspendLayout()
        Me.SmokeAlarmHeadderPanel.SuspendLayout()
        Me.SmokeAlarmPanel.SuspendLayout()
        Me.SmokeAlarmPresentPanel.SuspendLayout()
        Me.StructureFirePanel.SuspendLayout()
        Me.TacticalTimestampPanel.SuspendLayout()
        CType(Me.Chemical_amount_estNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteCommand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteExtrication, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteKnockedDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteSearchEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteSearchStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteSizeup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteSuppressionCompleted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteUnderControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteWaterOnFire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fire_suppression_operation_sprinklerNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hazsit_evacuatedNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentAttendanceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentNumberNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Incident_displaced_numberNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Incident_rescue_animalNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Loc_numberNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_core_mod_incidentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_dispatch_commentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_civic_locationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_emerging_hazardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_fireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_hazardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_location_useBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_medicalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_parcelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_rescue_ffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_rescue_ffDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_rescue_nonffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_rescue_nonffDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_risk_reductionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_tactic_timestampsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_unit_responseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_unit_responseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Outside_fire_acres_burnedNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCheckErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditDispatchInformationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMutualAidDepartmentList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStreetList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStreetList3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditSupplementalLocationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditTownList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditZipCodeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIncidentImporter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMapView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintRipAndRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Structure_floor_of_originNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IncidentID_Guid
        '
        Me.IncidentID_Guid.HeaderText = "IncidentID"
        Me.IncidentID_Guid.Name = "IncidentID_Guid"
        Me.IncidentID_Guid.ReadOnly = True
        Me.IncidentID_Guid.Visible = False
        '
        'DispatchDateNFIRSDataGridViewTextBoxColumn
        '
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn.HeaderText = "Dispatch Date"
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn.Name = "DispatchDateNFIRSDataGridViewTextBoxColumn"
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IncidentNFIRSDataGridViewTextBoxColumn
        '
        Me.IncidentNFIRSDataGridViewTextBoxColumn.HeaderText = "Incident #"
        Me.IncidentNFIRSDataGridViewTextBoxColumn.Name = "IncidentNFIRSDataGridViewTextBoxColumn"
        Me.IncidentNFIRSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IncidentDescription
        '
        Me.IncidentDescription.HeaderText = "Nature"
        Me.IncidentDescription.Name = "IncidentDescription"
        Me.IncidentDescription.ReadOnly = True
        '
        'LocPrefix
        '
        Me.LocPrefix.HeaderText = "Location"
        Me.LocPrefix.Name = "LocPrefix"
        Me.LocPrefix.ReadOnly = True
        '
        'ErrorChecked
        '
        Me.ErrorChecked.HeaderText = "Checked"
        Me.ErrorChecked.Name = "ErrorChecked"
        Me.ErrorChecked.ReadOnly = True
        '
        'SentToNFIRS
        '
        Me.SentToNFIRS.HeaderText = "Submitted"
        Me.SentToNFIRS.Name = "SentToNFIRS"
        Me.SentToNFIRS.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "IncidentAttendanceID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "IncidentAttendanceID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "IdNumber"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ID #"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MI"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MI"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Suffix"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Suffix"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ApparatusName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Apparatus"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Position"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Position"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "IncidentNumber"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Incident #"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OmitFromLosap"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Omit From LOSAP"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'MemberInformation_MemberID
        '
        Me.MemberInformation_MemberID.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.HeaderText = "MemberID"
        Me.MemberInformation_MemberID.Name = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.ReadOnly = True
        Me.MemberInformation_MemberID.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TimeStamp"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Time Stamp"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "User"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "NERIS_core_mod_incident_IncidentID"
        Me.Column1.HeaderText = "IncidentID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "unit_id_reported"
        Me.DataGridViewTextBoxColumn18.HeaderText = "unit_id_reported"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "time_dispatch"
        Me.DataGridViewTextBoxColumn16.HeaderText = "time_dispatch"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "time_enroute_to_scene"
        Me.DataGridViewTextBoxColumn20.HeaderText = "time_enroute_to_scene"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "time_on_scene"
        Me.DataGridViewTextBoxColumn21.HeaderText = "time_on_scene"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "time_canceled_enroute"
        Me.DataGridViewTextBoxColumn22.HeaderText = "time_canceled_enroute"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "time_staging"
        Me.DataGridViewTextBoxColumn24.HeaderText = "time_staging"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "time_unit_clear"
        Me.DataGridViewTextBoxColumn23.HeaderText = "time_unit_clear"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "time_incident_clear"
        Me.DataGridViewTextBoxColumn32.HeaderText = "time_incident_clear"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "time_turnout"
        Me.DataGridViewTextBoxColumn34.HeaderText = "time_turnout"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "time_travel"
        Me.DataGridViewTextBoxColumn35.HeaderText = "time_travel"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "response_mode"
        Me.DataGridViewTextBoxColumn12.HeaderText = "response_mode"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UnitResponseID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "UnitResponseID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "unit_staffing_reported"
        Me.DataGridViewTextBoxColumn10.HeaderText = "unit_staffing_reported"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "transport_mode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "transport_mode"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'time_at_patient
        '
        Me.time_at_patient.DataPropertyName = "time_at_patient"
        Me.time_at_patient.HeaderText = "time_at_patient"
        Me.time_at_patient.Name = "time_at_patient"
        Me.time_at_patient.ReadOnly = True
        '
        'time_enroute_hospital
        '
        Me.time_enroute_hospital.DataPropertyName = "time_enroute_hospital"
        Me.time_enroute_hospital.HeaderText = "time_enroute_hospital"
        Me.time_enroute_hospital.Name = "time_enroute_hospital"
        Me.time_enroute_hospital.ReadOnly = True
        '
        'time_arrived_hospital
        '
        Me.time_arrived_hospital.DataPropertyName = "time_arrived_hospital"
        Me.time_arrived_hospital.HeaderText = "time_arrived_hospital"
        Me.time_arrived_hospital.Name = "time_arrived_hospital"
        Me.time_arrived_hospital.ReadOnly = True
        '
        'time_transfer_to_facility
        '
        Me.time_transfer_to_facility.DataPropertyName = "time_transfer_to_facility"
        Me.time_transfer_to_facility.HeaderText = "time_transfer_to_facility"
        Me.time_transfer_to_facility.Name = "time_transfer_to_facility"
        Me.time_transfer_to_facility.ReadOnly = True
        '
        'time_transfer_to_agency
        '
        Me.time_transfer_to_agency.DataPropertyName = "time_transfer_to_agency"
        Me.time_transfer_to_agency.HeaderText = "time_transfer_to_agency"
        Me.time_transfer_to_agency.Name = "time_transfer_to_agency"
        Me.time_transfer_to_agency.ReadOnly = True
        '
        'hospital_destination
        '
        Me.hospital_destination.DataPropertyName = "hospital_destination"
        Me.hospital_destination.HeaderText = "hospital_destination"
        Me.hospital_destination.Name = "hospital_destination"
        Me.hospital_destination.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "time_hospital_clear"
        Me.Column2.HeaderText = "time_hospital_clear"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Rescue_nonFF_ID"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Rescue_nonFF_ID"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "nonff_rescue_birth_month_year"
        Me.DataGridViewTextBoxColumn46.HeaderText = "nonff_rescue_birth_month_year"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "nonff_rescue_gender"
        Me.DataGridViewTextBoxColumn47.HeaderText = "nonff_rescue_gender"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "nonff_rescue_race"
        Me.DataGridViewTextBoxColumn48.HeaderText = "nonff_rescue_race"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "nonff_rescue_type"
        Me.DataGridViewTextBoxColumn49.HeaderText = "nonff_rescue_type"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "nonff_rescue_presence_known"
        Me.DataGridViewTextBoxColumn50.HeaderText = "nonff_rescue_presence_known"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "nonff_rescue_primary_mode"
        Me.DataGridViewTextBoxColumn51.HeaderText = "nonff_rescue_primary_mode"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "nonff_rescue_actions"
        Me.DataGridViewTextBoxColumn52.HeaderText = "nonff_rescue_actions"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "nonff_rescue_impedance_type"
        Me.DataGridViewTextBoxColumn53.HeaderText = "nonff_rescue_impedance_type"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "nonff_rescue_room_type"
        Me.DataGridViewTextBoxColumn54.HeaderText = "nonff_rescue_room_type"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "nonff_rescue_elevation_type"
        Me.DataGridViewTextBoxColumn55.HeaderText = "nonff_rescue_elevation_type"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "nonff_rescue_removal_path_type"
        Me.DataGridViewTextBoxColumn56.HeaderText = "nonff_rescue_removal_path_type"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "nonff_rescue_fire_relative_time"
        Me.DataGridViewTextBoxColumn57.HeaderText = "nonff_rescue_fire_relative_time"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "nonff_casualty_casualty_type"
        Me.DataGridViewTextBoxColumn58.HeaderText = "nonff_casualty_casualty_type"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "nonff_casualty_casualty_cause"
        Me.DataGridViewTextBoxColumn59.HeaderText = "nonff_casualty_casualty_cause"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Rescue_FF_ID"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Rescue_FF_ID"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Visible = False
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ff_rescue_birth_month_year"
        Me.DataGridViewTextBoxColumn62.HeaderText = "ff_rescue_birth_month_year"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "ff_rescue_gender"
        Me.DataGridViewTextBoxColumn63.HeaderText = "ff_rescue_gender"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ff_rescue_race"
        Me.DataGridViewTextBoxColumn64.HeaderText = "ff_rescue_race"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "ff_rescue_type"
        Me.DataGridViewTextBoxColumn65.HeaderText = "ff_rescue_type"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "ff_rescue_primary_mode"
        Me.DataGridViewTextBoxColumn66.HeaderText = "ff_rescue_primary_mode"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "ff_rescue_actions"
        Me.DataGridViewTextBoxColumn67.HeaderText = "ff_rescue_actions"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "ff_rescue_impedance_type"
        Me.DataGridViewTextBoxColumn68.HeaderText = "ff_rescue_impedance_type"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "ff_rescue_mayday_relative_time"
        Me.DataGridViewTextBoxColumn69.HeaderText = "ff_rescue_mayday_relative_time"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "ff_rescue_room_type"
        Me.DataGridViewTextBoxColumn70.HeaderText = "ff_rescue_room_type"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "ff_rescue_elevation_type"
        Me.DataGridViewTextBoxColumn71.HeaderText = "ff_rescue_elevation_type"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "ff_rescue_removal_path_type"
        Me.DataGridViewTextBoxColumn72.HeaderText = "ff_rescue_removal_path_type"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "ff_rescue_fire_relative_time"
        Me.DataGridViewTextBoxColumn73.HeaderText = "ff_rescue_fire_relative_time"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "ff_casualty_type"
        Me.DataGridViewTextBoxColumn74.HeaderText = "ff_casualty_type"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "ff_casualty_rank"
        Me.DataGridViewTextBoxColumn75.HeaderText = "ff_casualty_rank"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "ff_rescue_mayday"
        Me.DataGridViewTextBoxColumn60.HeaderText = "ff_rescue_mayday"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ff_casualty_classification"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ff_casualty_classification"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ff_casualty_linked_unit_id"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ff_casualty_linked_unit_id"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ff_casualty_reported_unit_id"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ff_casualty_reported_unit_id"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "ff_casualty_duty_type"
        Me.DataGridViewTextBoxColumn27.HeaderText = "ff_casualty_duty_type"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ff_casualty_cause"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ff_casualty_cause"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ff_casualty_action"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ff_casualty_action"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ff_casualty_ppe"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ff_casualty_ppe"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ff_casualty_incident_timeline"
        Me.DataGridViewTextBoxColumn33.HeaderText = "ff_casualty_incident_timeline"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "ff_casualty_service"
        Me.DataGridViewTextBoxColumn42.HeaderText = "ff_casualty_service"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "ff_rescue_rit_activated"
        Me.DataGridViewTextBoxColumn43.HeaderText = "ff_rescue_rit_activated"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "ff_rescue_gas_isolation"
        Me.DataGridViewTextBoxColumn44.HeaderText = "ff_rescue_gas_isolation"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IncidentAttendanceBindingSource
        '
        Me.IncidentAttendanceBindingSource.DataMember = "IncidentAttendance"
        Me.IncidentAttendanceBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_core_mod_incidentBindingSource
        '
        Me.NERIS_core_mod_incidentBindingSource.DataMember = "NERIS_core_mod_incident"
        Me.NERIS_core_mod_incidentBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_dispatch_commentsBindingSource
        '
        Me.NERIS_dispatch_commentsBindingSource.DataMember = "NERIS_dispatch_comments"
        Me.NERIS_dispatch_commentsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_civic_locationBindingSource
        '
        Me.NERIS_mod_civic_locationBindingSource.DataMember = "NERIS_mod_civic_location"
        Me.NERIS_mod_civic_locationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_emerging_hazardBindingSource
        '
        Me.NERIS_mod_emerging_hazardBindingSource.DataMember = "NERIS_mod_emerging_hazard"
        Me.NERIS_mod_emerging_hazardBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_fireBindingSource
        '
        Me.NERIS_mod_fireBindingSource.DataMember = "NERIS_mod_fire"
        Me.NERIS_mod_fireBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_hazardBindingSource
        '
        Me.NERIS_mod_hazardBindingSource.DataMember = "NERIS_mod_hazard"
        Me.NERIS_mod_hazardBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_location_useBindingSource
        '
        Me.NERIS_mod_location_useBindingSource.DataMember = "NERIS_mod_location_use"
        Me.NERIS_mod_location_useBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_medicalBindingSource
        '
        Me.NERIS_mod_medicalBindingSource.DataMember = "NERIS_mod_medical"
        Me.NERIS_mod_medicalBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_parcelBindingSource
        '
        Me.NERIS_mod_parcelBindingSource.DataMember = "NERIS_mod_parcel"
        Me.NERIS_mod_parcelBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_rescue_ffBindingSource
        '
        Me.NERIS_mod_rescue_ffBindingSource.DataMember = "NERIS_mod_rescue_ff"
        Me.NERIS_mod_rescue_ffBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_rescue_nonffBindingSource
        '
        Me.NERIS_mod_rescue_nonffBindingSource.DataMember = "NERIS_mod_rescue_nonff"
        Me.NERIS_mod_rescue_nonffBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_risk_reductionBindingSource
        '
        Me.NERIS_mod_risk_reductionBindingSource.DataMember = "NERIS_mod_risk_reduction"
        Me.NERIS_mod_risk_reductionBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_tactic_timestampsBindingSource
        '
        Me.NERIS_mod_tactic_timestampsBindingSource.DataMember = "NERIS_mod_tactic_timestamps"
        Me.NERIS_mod_tactic_timestampsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_unit_responseBindingSource
        '
        Me.NERIS_mod_unit_responseBindingSource.DataMember = "NERIS_mod_unit_response"
        Me.NERIS_mod_unit_responseBindingSource.DataSource = Me.DataDemonDataSet
        '
        'IncidentAttendanceTableAdapter
        '
        Me.IncidentAttendanceTableAdapter.ClearBeforeFill = True
        '
        'NERIS_core_mod_incidentTableAdapter
        '
        Me.NERIS_core_mod_incidentTableAdapter.ClearBeforeFill = True
        '
        'NERIS_dispatch_commentsTableAdapter
        '
        Me.NERIS_dispatch_commentsTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_civic_locationTableAdapter
        '
        Me.NERIS_mod_civic_locationTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_emerging_hazardTableAdapter
        '
        Me.NERIS_mod_emerging_hazardTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_fireTableAdapter
        '
        Me.NERIS_mod_fireTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_hazardTableAdapter
        '
        Me.NERIS_mod_hazardTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_location_useTableAdapter
        '
        Me.NERIS_mod_location_useTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_medicalTableAdapter
        '
        Me.NERIS_mod_medicalTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_parcelTableAdapter
        '
        Me.NERIS_mod_parcelTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_rescue_ffTableAdapter
        '
        Me.NERIS_mod_rescue_ffTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_rescue_nonffTableAdapter
        '
        Me.NERIS_mod_rescue_nonffTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_risk_reductionTableAdapter
        '
        Me.NERIS_mod_risk_reductionTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_tactic_timestampsTableAdapter
        '
        Me.NERIS_mod_tactic_timestampsTableAdapter.ClearBeforeFill = True
        '
        'NERIS_mod_unit_responseTableAdapter
        '
        Me.NERIS_mod_unit_responseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NERIS_core_mod_incidentTableAdapter = Me.NERIS_core_mod_incidentTableAdapter
        Me.TableAdapterManager.NERIS_dispatch_commentsTableAdapter = Me.NERIS_dispatch_commentsTableAdapter
        Me.TableAdapterManager.NERIS_mod_civic_locationTableAdapter = Me.NERIS_mod_civic_locationTableAdapter
        Me.TableAdapterManager.NERIS_mod_emerging_hazardTableAdapter = Me.NERIS_mod_emerging_hazardTableAdapter
        Me.TableAdapterManager.NERIS_mod_fireTableAdapter = Me.NERIS_mod_fireTableAdapter
        Me.TableAdapterManager.NERIS_mod_hazardTableAdapter = Me.NERIS_mod_hazardTableAdapter
        Me.TableAdapterManager.NERIS_mod_location_useTableAdapter = Me.NERIS_mod_location_useTableAdapter
        Me.TableAdapterManager.NERIS_mod_medicalTableAdapter = Me.NERIS_mod_medicalTableAdapter
        Me.TableAdapterManager.NERIS_mod_parcelTableAdapter = Me.NERIS_mod_parcelTableAdapter
        Me.TableAdapterManager.NERIS_mod_rescue_ffTableAdapter = Me.NERIS_mod_rescue_ffTableAdapter
        Me.TableAdapterManager.NERIS_mod_rescue_nonffTableAdapter = Me.NERIS_mod_rescue_nonffTableAdapter
        Me.TableAdapterManager.NERIS_mod_risk_reductionTableAdapter = Me.NERIS_mod_risk_reductionTableAdapter
        Me.TableAdapterManager.NERIS_mod_tactic_timestampsTableAdapter = Me.NERIS_mod_tactic_timestampsTableAdapter
        Me.TableAdapterManager.NERIS_mod_unit_responseTableAdapter = Me.NERIS_mod_unit_responseTableAdapter
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.WarningProvider1.ContainerControl = Me
        Me.WarningProvider1.Icon = CType(resources.GetObject("WarningProvider1.Icon"), System.Drawing.Icon)
        Me.ErrorProvider2.ContainerControl = Me
        Me.OpenFileDialog.Multiselect = True
        '
        'AttendanceContextMenuStrip
        '
        Me.AttendanceContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAttendance_ToolStripMenuItem, Me.EditAttendance_ToolStripMenuItem, Me.DeleteAttendance_ToolStripMenuItem, Me.PrintIncidentAttendance_ToolStripMenuItem})
        Me.AttendanceContextMenuStrip.Name = "AttendanceContextMenuStrip"
        Me.AttendanceContextMenuStrip.Size = New System.Drawing.Size(200, 92)
        Me.AddAttendance_ToolStripMenuItem.Name = "AddAttendance_ToolStripMenuItem"
        Me.AddAttendance_ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AddAttendance_ToolStripMenuItem.Text = "Add Attendance"
        Me.EditAttendance_ToolStripMenuItem.Name = "EditAttendance_ToolStripMenuItem"
        Me.EditAttendance_ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.EditAttendance_ToolStripMenuItem.Text = "Edit Attendance"
        Me.DeleteAttendance_ToolStripMenuItem.Name = "DeleteAttendance_ToolStripMenuItem"
        Me.DeleteAttendance_ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DeleteAttendance_ToolStripMenuItem.Text = "Delete Attendance"
        Me.PrintIncidentAttendance_ToolStripMenuItem.Name = "PrintIncidentAttendance_ToolStripMenuItem"
        Me.PrintIncidentAttendance_ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PrintIncidentAttendance_ToolStripMenuItem.Text = "Print Attendance"
        '
        'IncidentTypeContextMenuStrip
        '
        Me.IncidentTypeContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddIncidentType, Me.DeleteIncidentType})
        Me.IncidentTypeContextMenuStrip.Name = "IncidentTypeContextMenuStrip"
        Me.IncidentTypeContextMenuStrip.Size = New System.Drawing.Size(200, 48)
        Me.AddIncidentType.Name = "AddIncidentType"
        Me.AddIncidentType.Size = New System.Drawing.Size(199, 22)
        Me.AddIncidentType.Text = "Add Incident Type"
        Me.DeleteIncidentType.Name = "DeleteIncidentType"
        Me.DeleteIncidentType.Size = New System.Drawing.Size(199, 22)
        Me.DeleteIncidentType.Text = "Delete Incident Type"
        '
        'ActionTakenContextMenuStrip
        '
        Me.ActionTakenContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddActions, Me.DeleteActions})
        Me.ActionTakenContextMenuStrip.Name = "ActionTakenContextMenuStrip"
        Me.ActionTakenContextMenuStrip.Size = New System.Drawing.Size(200, 48)
        Me.AddActions.Name = "AddActions"
        Me.AddActions.Size = New System.Drawing.Size(199, 22)
        Me.AddActions.Text = "Add Action Taken"
        Me.DeleteActions.Name = "DeleteActions"
        Me.DeleteActions.Size = New System.Drawing.Size(199, 22)
        Me.DeleteActions.Text = "Delete Action Taken"
        '
        'EmergingHazardContextMenuStrip
        '
        Me.EmergingHazardContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddHazzard, Me.RemoveHazzard})
        Me.EmergingHazardContextMenuStrip.Name = "EmergingHazardContextMenuStrip"
        Me.EmergingHazardContextMenuStrip.Size = New System.Drawing.Size(200, 48)
        Me.AddHazzard.Name = "AddHazzard"
        Me.AddHazzard.Size = New System.Drawing.Size(199, 22)
        Me.AddHazzard.Text = "Add Hazard"
        Me.RemoveHazzard.Name = "RemoveHazzard"
        Me.RemoveHazzard.Size = New System.Drawing.Size(199, 22)
        Me.RemoveHazzard.Text = "Remove Hazard"
        '
        'ApparatusContextMenuStrip
        '
        Me.ApparatusContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateFromAttendance, Me.EditUnit, Me.DeleteUnit})
        Me.ApparatusContextMenuStrip.Name = "ApparatusContextMenuStrip"
        Me.ApparatusContextMenuStrip.Size = New System.Drawing.Size(200, 70)
        Me.UpdateFromAttendance.Name = "UpdateFromAttendance"
        Me.UpdateFromAttendance.Size = New System.Drawing.Size(199, 22)
        Me.UpdateFromAttendance.Text = "Update From Attendance"
        Me.EditUnit.Name = "EditUnit"
        Me.EditUnit.Size = New System.Drawing.Size(199, 22)
        Me.EditUnit.Text = "Edit Unit"
        Me.DeleteUnit.Name = "DeleteUnit"
        Me.DeleteUnit.Size = New System.Drawing.Size(199, 22)
        Me.DeleteUnit.Text = "Delete Unit"
        '
        'FF_CasialtiesContextMenuStrip
        '
        Me.FF_CasialtiesContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_FF_CasualtyToolStripMenuItem, Me.Edit_FF_CasualtyToolStripMenuItem, Me.Delete_FF_CasualtyToolStripMenuItem})
        Me.FF_CasialtiesContextMenuStrip.Name = "FF_CasialtiesContextMenuStrip"
        Me.FF_CasialtiesContextMenuStrip.Size = New System.Drawing.Size(200, 70)
        Me.Add_FF_CasualtyToolStripMenuItem.Name = "Add_FF_CasualtyToolStripMenuItem"
        Me.Add_FF_CasualtyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Add_FF_CasualtyToolStripMenuItem.Text = "Add Casualty"
        Me.Edit_FF_CasualtyToolStripMenuItem.Name = "Edit_FF_CasualtyToolStripMenuItem"
        Me.Edit_FF_CasualtyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Edit_FF_CasualtyToolStripMenuItem.Text = "Edit Casualty"
        Me.Delete_FF_CasualtyToolStripMenuItem.Name = "Delete_FF_CasualtyToolStripMenuItem"
        Me.Delete_FF_CasualtyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Delete_FF_CasualtyToolStripMenuItem.Text = "Delete Casualty"
        '
        'Civilian_CasualtiesContextMenuStrip
        '
        Me.Civilian_CasualtiesContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_Civ_CasualtyToolStripMenuItem, Me.Edit_Civ_CasualtyToolStripMenuItem, Me.Delete_Civ_CasualtyToolStripMenuItem})
        Me.Civilian_CasualtiesContextMenuStrip.Name = "Civilian_CasualtiesContextMenuStrip"
        Me.Civilian_CasualtiesContextMenuStrip.Size = New System.Drawing.Size(200, 70)
        Me.Add_Civ_CasualtyToolStripMenuItem.Name = "Add_Civ_CasualtyToolStripMenuItem"
        Me.Add_Civ_CasualtyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Add_Civ_CasualtyToolStripMenuItem.Text = "Add Casualty"
        Me.Edit_Civ_CasualtyToolStripMenuItem.Name = "Edit_Civ_CasualtyToolStripMenuItem"
        Me.Edit_Civ_CasualtyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Edit_Civ_CasualtyToolStripMenuItem.Text = "Edit Casualty"
        Me.Delete_Civ_CasualtyToolStripMenuItem.Name = "Delete_Civ_CasualtyToolStripMenuItem"
        Me.Delete_Civ_CasualtyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Delete_Civ_CasualtyToolStripMenuItem.Text = "Delete Casualty"
        '
        'AttachmentsContextMenuStrip
        '
        Me.AttachmentsContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.Paste_ToolStripMenuItem, Me.Open_ToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.AttachmentsContextMenuStrip.Name = "AttachmentsContextMenuStrip"
        Me.AttachmentsContextMenuStrip.Size = New System.Drawing.Size(200, 92)
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        Me.Paste_ToolStripMenuItem.Name = "Paste_ToolStripMenuItem"
        Me.Paste_ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Paste_ToolStripMenuItem.Text = "Paste"
        Me.Open_ToolStripMenuItem.Name = "Open_ToolStripMenuItem"
        Me.Open_ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Open_ToolStripMenuItem.Text = "Open"
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'IncidentListDataGridView
        '
        Me.IncidentListDataGridView.AllowUserToAddRows = False
        Me.IncidentListDataGridView.AllowUserToDeleteRows = False
        Me.IncidentListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncidentListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IncidentID_Guid, Me.DispatchDateNFIRSDataGridViewTextBoxColumn, Me.IncidentNFIRSDataGridViewTextBoxColumn, Me.IncidentDescription, Me.LocPrefix, Me.ErrorChecked, Me.SentToNFIRS})
        Me.IncidentListDataGridView.ReadOnly = True
        Me.IncidentListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IncidentListDataGridView.MultiSelect = False
        Me.IncidentListDataGridView.RowHeadersVisible = False
        Me.IncidentListDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IncidentListDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.IncidentListDataGridView.Name = "IncidentListDataGridView"
        Me.IncidentListDataGridView.Size = New System.Drawing.Size(800, 400)
        Me.IncidentListDataGridView.TabIndex = 0
        Me.SplitContainer1.Panel1.Controls.Add(Me.IncidentListDataGridView)
        '
        'lblDepartmentInfo
        '
        Me.lblDepartmentInfo.Text = "Incident"
        Me.lblDepartmentInfo.AutoSize = False
        Me.lblDepartmentInfo.Location = New System.Drawing.Point(10, 10)
        Me.lblDepartmentInfo.Name = "lblDepartmentInfo"
        Me.lblDepartmentInfo.Size = New System.Drawing.Size(200, 20)
        Me.lblDepartmentInfo.TabIndex = 0
        Me.IncidentLocationHeaderPanel.Controls.Add(Me.lblDepartmentInfo)
        '
        'IncidentLocationHeaderPanel
        '
        Me.IncidentLocationHeaderPanel.Location = New System.Drawing.Point(10, 10)
        Me.IncidentLocationHeaderPanel.Name = "IncidentLocationHeaderPanel"
        Me.IncidentLocationHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.IncidentLocationHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.IncidentLocationHeaderPanel.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Text = "IDs"
        Me.Label6.AutoSize = False
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 20)
        Me.Label6.TabIndex = 0
        '
        'IncidentIDTextBox
        '
        Me.IncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "IncidentID", True))
        Me.IncidentIDTextBox.Location = New System.Drawing.Point(218, 10)
        Me.IncidentIDTextBox.Name = "IncidentIDTextBox"
        Me.IncidentIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.IncidentIDTextBox.TabIndex = 1
        '
        'NerisIncidentIDTextBox
        '
        Me.NerisIncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_neris_id", True))
        Me.NerisIncidentIDTextBox.Location = New System.Drawing.Point(446, 10)
        Me.NerisIncidentIDTextBox.Name = "NerisIncidentIDTextBox"
        Me.NerisIncidentIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.NerisIncidentIDTextBox.TabIndex = 2
        '
        'Incident_internal_idTextBox
        '
        Me.Incident_internal_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_internal_id", True))
        Me.Incident_internal_idTextBox.Location = New System.Drawing.Point(674, 10)
        Me.Incident_internal_idTextBox.Name = "Incident_internal_idTextBox"
        Me.Incident_internal_idTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_internal_idTextBox.TabIndex = 3
        '
        'SubmitUserTextBox
        '
        Me.SubmitUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "SubmitUser", True))
        Me.SubmitUserTextBox.Location = New System.Drawing.Point(10, 40)
        Me.SubmitUserTextBox.Name = "SubmitUserTextBox"
        Me.SubmitUserTextBox.Size = New System.Drawing.Size(220, 24)
        Me.SubmitUserTextBox.TabIndex = 4
        '
        'SubmitTimestampTextBox
        '
        Me.SubmitTimestampTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "SubmitTimestamp", True))
        Me.SubmitTimestampTextBox.Location = New System.Drawing.Point(238, 40)
        Me.SubmitTimestampTextBox.Name = "SubmitTimestampTextBox"
        Me.SubmitTimestampTextBox.Size = New System.Drawing.Size(220, 24)
        Me.SubmitTimestampTextBox.TabIndex = 5
        Me.IncidentLocationPanel.Controls.Add(Me.Label6)
        Me.IncidentLocationPanel.Controls.Add(Me.IncidentIDTextBox)
        Me.IncidentLocationPanel.Controls.Add(Me.NerisIncidentIDTextBox)
        Me.IncidentLocationPanel.Controls.Add(Me.Incident_internal_idTextBox)
        Me.IncidentLocationPanel.Controls.Add(Me.SubmitUserTextBox)
        Me.IncidentLocationPanel.Controls.Add(Me.SubmitTimestampTextBox)
        '
        'IncidentLocationPanel
        '
        Me.IncidentLocationPanel.Location = New System.Drawing.Point(10, 46)
        Me.IncidentLocationPanel.Name = "IncidentLocationPanel"
        Me.IncidentLocationPanel.Size = New System.Drawing.Size(902, 74)
        Me.IncidentLocationPanel.TabIndex = 1
        '
        'DispatchDateDateTimePicker
        '
        Me.DispatchDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_core_mod_incidentBindingSource, "DispatchDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DispatchDateDateTimePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.DispatchDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DispatchDateDateTimePicker.Location = New System.Drawing.Point(10, 10)
        Me.DispatchDateDateTimePicker.Name = "DispatchDateDateTimePicker"
        Me.DispatchDateDateTimePicker.Size = New System.Drawing.Size(220, 24)
        Me.DispatchDateDateTimePicker.TabIndex = 0
        '
        'DispatchDateDateTextBox
        '
        Me.DispatchDateDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "DispatchDate", True))
        Me.DispatchDateDateTextBox.Location = New System.Drawing.Point(238, 10)
        Me.DispatchDateDateTextBox.Name = "DispatchDateDateTextBox"
        Me.DispatchDateDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.DispatchDateDateTextBox.TabIndex = 1
        '
        'IncidentNumberNumericUpDown
        '
        Me.IncidentNumberNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_core_mod_incidentBindingSource, "incident_internal_id", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.IncidentNumberNumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.IncidentNumberNumericUpDown.Location = New System.Drawing.Point(466, 10)
        Me.IncidentNumberNumericUpDown.Name = "IncidentNumberNumericUpDown"
        Me.IncidentNumberNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.IncidentNumberNumericUpDown.TabIndex = 2
        '
        'NatureComboBox
        '
        Me.NatureComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "Nature", True))
        Me.NatureComboBox.FormattingEnabled = True
        Me.NatureComboBox.Location = New System.Drawing.Point(694, 10)
        Me.NatureComboBox.Name = "NatureComboBox"
        Me.NatureComboBox.Size = New System.Drawing.Size(220, 24)
        Me.NatureComboBox.TabIndex = 3
        '
        'PicEditDispatchInformationList
        '
        Me.PicEditDispatchInformationList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditDispatchInformationList.Image = CType(resources.GetObject("PicEditDispatchInformationList.Image"), System.Drawing.Image)
        Me.PicEditDispatchInformationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditDispatchInformationList.TabStop = False
        Me.PicEditDispatchInformationList.Location = New System.Drawing.Point(922, 10)
        Me.PicEditDispatchInformationList.Name = "PicEditDispatchInformationList"
        Me.PicEditDispatchInformationList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditDispatchInformationList.TabIndex = 4
        '
        'ClosedDatePicker
        '
        Me.ClosedDatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_core_mod_incidentBindingSource, "close_date_time", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.ClosedDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.ClosedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ClosedDatePicker.Location = New System.Drawing.Point(10, 40)
        Me.ClosedDatePicker.Name = "ClosedDatePicker"
        Me.ClosedDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.ClosedDatePicker.TabIndex = 5
        '
        'LOSAP_Call_TypeComboBox
        '
        Me.LOSAP_Call_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "LosapCredit", True))
        Me.LOSAP_Call_TypeComboBox.FormattingEnabled = True
        Me.LOSAP_Call_TypeComboBox.Items.AddRange(New Object() {"FIRE / RESCUE", "EMS", "DRILL", "MEETING", "OTHER"})
        Me.LOSAP_Call_TypeComboBox.Location = New System.Drawing.Point(238, 40)
        Me.LOSAP_Call_TypeComboBox.Name = "LOSAP_Call_TypeComboBox"
        Me.LOSAP_Call_TypeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.LOSAP_Call_TypeComboBox.TabIndex = 6
        '
        'LOSAP_PointsNumericUpDown
        '
        Me.LOSAP_PointsNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_core_mod_incidentBindingSource, "AttendancePoints", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.LOSAP_PointsNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.LOSAP_PointsNumericUpDown.DecimalPlaces = 2
        Me.LOSAP_PointsNumericUpDown.Location = New System.Drawing.Point(466, 40)
        Me.LOSAP_PointsNumericUpDown.Name = "LOSAP_PointsNumericUpDown"
        Me.LOSAP_PointsNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.LOSAP_PointsNumericUpDown.TabIndex = 7
        '
        'PicPrintRipAndRun
        '
        Me.PicPrintRipAndRun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintRipAndRun.Image = CType(resources.GetObject("PicPrintRipAndRun.Image"), System.Drawing.Image)
        Me.PicPrintRipAndRun.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintRipAndRun.TabStop = False
        Me.PicPrintRipAndRun.Location = New System.Drawing.Point(694, 40)
        Me.PicPrintRipAndRun.Name = "PicPrintRipAndRun"
        Me.PicPrintRipAndRun.Size = New System.Drawing.Size(24, 24)
        Me.PicPrintRipAndRun.TabIndex = 8
        Me.IncidentPanel.Controls.Add(Me.DispatchDateDateTimePicker)
        Me.IncidentPanel.Controls.Add(Me.DispatchDateDateTextBox)
        Me.IncidentPanel.Controls.Add(Me.IncidentNumberNumericUpDown)
        Me.IncidentPanel.Controls.Add(Me.NatureComboBox)
        Me.IncidentPanel.Controls.Add(Me.PicEditDispatchInformationList)
        Me.IncidentPanel.Controls.Add(Me.ClosedDatePicker)
        Me.IncidentPanel.Controls.Add(Me.LOSAP_Call_TypeComboBox)
        Me.IncidentPanel.Controls.Add(Me.LOSAP_PointsNumericUpDown)
        Me.IncidentPanel.Controls.Add(Me.PicPrintRipAndRun)
        '
        'IncidentPanel
        '
        Me.IncidentPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.IncidentPanel.Location = New System.Drawing.Point(0, 0)
        Me.IncidentPanel.Name = "IncidentPanel"
        Me.IncidentPanel.Size = New System.Drawing.Size(954, 74)
        Me.IncidentPanel.TabIndex = 0
        '
        'Label47
        '
        Me.Label47.Text = "LOCATION"
        Me.Label47.AutoSize = False
        Me.Label47.Location = New System.Drawing.Point(10, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(200, 20)
        Me.Label47.TabIndex = 0
        Me.LocationHeaderPanel.Controls.Add(Me.Label47)
        '
        'LocationHeaderPanel
        '
        Me.LocationHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.LocationHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.LocationHeaderPanel.Name = "LocationHeaderPanel"
        Me.LocationHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.LocationHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.LocationHeaderPanel.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Text = "Location type"
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TabIndex = 0
        '
        'LocationComboBox
        '
        Me.LocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "nl_additional_info", True))
        Me.LocationComboBox.FormattingEnabled = True
        Me.LocationComboBox.Items.AddRange(New Object() {"ADDRESS", "INTERSECTION", "HIGHWAY", "LOCALE"})
        Me.LocationComboBox.Location = New System.Drawing.Point(218, 10)
        Me.LocationComboBox.Name = "LocationComboBox"
        Me.LocationComboBox.Size = New System.Drawing.Size(220, 24)
        Me.LocationComboBox.TabIndex = 1
        '
        'LocNumberLabel
        '
        Me.LocNumberLabel.Text = "Number"
        Me.LocNumberLabel.AutoSize = False
        Me.LocNumberLabel.Location = New System.Drawing.Point(446, 10)
        Me.LocNumberLabel.Name = "LocNumberLabel"
        Me.LocNumberLabel.Size = New System.Drawing.Size(200, 20)
        Me.LocNumberLabel.TabIndex = 2
        '
        'Loc_numberNumericUpDown
        '
        Me.Loc_numberNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_civic_locationBindingSource, "an_number", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Loc_numberNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Loc_numberNumericUpDown.Location = New System.Drawing.Point(654, 10)
        Me.Loc_numberNumericUpDown.Name = "Loc_numberNumericUpDown"
        Me.Loc_numberNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Loc_numberNumericUpDown.TabIndex = 3
        '
        'LocPrefixLabel
        '
        Me.LocPrefixLabel.Text = "Prefix"
        Me.LocPrefixLabel.AutoSize = False
        Me.LocPrefixLabel.Location = New System.Drawing.Point(10, 40)
        Me.LocPrefixLabel.Name = "LocPrefixLabel"
        Me.LocPrefixLabel.Size = New System.Drawing.Size(200, 20)
        Me.LocPrefixLabel.TabIndex = 4
        '
        'LocPrefixComboBox
        '
        Me.LocPrefixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "sn_pre_dir", True))
        Me.LocPrefixComboBox.FormattingEnabled = True
        Me.LocPrefixComboBox.Items.AddRange(New Object() {"N", "S", "E", "W", "NE", "NW", "SE", "SW"})
        Me.LocPrefixComboBox.Location = New System.Drawing.Point(218, 40)
        Me.LocPrefixComboBox.Name = "LocPrefixComboBox"
        Me.LocPrefixComboBox.Size = New System.Drawing.Size(220, 24)
        Me.LocPrefixComboBox.TabIndex = 5
        '
        'Street_NameLabel
        '
        Me.Street_NameLabel.Text = "Street"
        Me.Street_NameLabel.AutoSize = False
        Me.Street_NameLabel.Location = New System.Drawing.Point(446, 40)
        Me.Street_NameLabel.Name = "Street_NameLabel"
        Me.Street_NameLabel.Size = New System.Drawing.Size(200, 20)
        Me.Street_NameLabel.TabIndex = 6
        '
        'Street_NameComboBox
        '
        Me.Street_NameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "sn_street_name", True))
        Me.Street_NameComboBox.FormattingEnabled = True
        Me.Street_NameComboBox.Location = New System.Drawing.Point(654, 40)
        Me.Street_NameComboBox.Name = "Street_NameComboBox"
        Me.Street_NameComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Street_NameComboBox.TabIndex = 7
        '
        'PicEditStreetList
        '
        Me.PicEditStreetList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditStreetList.Image = CType(resources.GetObject("PicEditStreetList.Image"), System.Drawing.Image)
        Me.PicEditStreetList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStreetList.TabStop = False
        Me.PicEditStreetList.Location = New System.Drawing.Point(882, 40)
        Me.PicEditStreetList.Name = "PicEditStreetList"
        Me.PicEditStreetList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditStreetList.TabIndex = 8
        '
        'LocStreetTypeLabel
        '
        Me.LocStreetTypeLabel.Text = "Type"
        Me.LocStreetTypeLabel.AutoSize = False
        Me.LocStreetTypeLabel.Location = New System.Drawing.Point(10, 70)
        Me.LocStreetTypeLabel.Name = "LocStreetTypeLabel"
        Me.LocStreetTypeLabel.Size = New System.Drawing.Size(200, 20)
        Me.LocStreetTypeLabel.TabIndex = 9
        '
        'LocStreetTypeComboBox
        '
        Me.LocStreetTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "sn_post_type", True))
        Me.LocStreetTypeComboBox.FormattingEnabled = True
        Me.LocStreetTypeComboBox.Items.AddRange(New Object() {"AVE", "BLVD", "CIR", "CT", "DR", "HWY", "LN", "PKWY", "PL", "RD", "ST", "TER", "WAY"})
        Me.LocStreetTypeComboBox.Location = New System.Drawing.Point(218, 70)
        Me.LocStreetTypeComboBox.Name = "LocStreetTypeComboBox"
        Me.LocStreetTypeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.LocStreetTypeComboBox.TabIndex = 10
        '
        'LocSuffixLabel
        '
        Me.LocSuffixLabel.Text = "Suffix"
        Me.LocSuffixLabel.AutoSize = False
        Me.LocSuffixLabel.Location = New System.Drawing.Point(446, 70)
        Me.LocSuffixLabel.Name = "LocSuffixLabel"
        Me.LocSuffixLabel.Size = New System.Drawing.Size(200, 20)
        Me.LocSuffixLabel.TabIndex = 11
        '
        'LocSuffixComboBox
        '
        Me.LocSuffixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "sn_post_directional", True))
        Me.LocSuffixComboBox.FormattingEnabled = True
        Me.LocSuffixComboBox.Items.AddRange(New Object() {"N", "S", "E", "W", "NE", "NW", "SE", "SW"})
        Me.LocSuffixComboBox.Location = New System.Drawing.Point(654, 70)
        Me.LocSuffixComboBox.Name = "LocSuffixComboBox"
        Me.LocSuffixComboBox.Size = New System.Drawing.Size(220, 24)
        Me.LocSuffixComboBox.TabIndex = 12
        '
        'CrossSteet_HighwayLabel
        '
        Me.CrossSteet_HighwayLabel.Text = "Cross street / Highway"
        Me.CrossSteet_HighwayLabel.AutoSize = False
        Me.CrossSteet_HighwayLabel.Location = New System.Drawing.Point(10, 100)
        Me.CrossSteet_HighwayLabel.Name = "CrossSteet_HighwayLabel"
        Me.CrossSteet_HighwayLabel.Size = New System.Drawing.Size(200, 20)
        Me.CrossSteet_HighwayLabel.TabIndex = 13
        '
        'Cross_SteetComboBox
        '
        Me.Cross_SteetComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "cross_street", True))
        Me.Cross_SteetComboBox.FormattingEnabled = True
        Me.Cross_SteetComboBox.Location = New System.Drawing.Point(218, 100)
        Me.Cross_SteetComboBox.Name = "Cross_SteetComboBox"
        Me.Cross_SteetComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Cross_SteetComboBox.TabIndex = 14
        '
        'HighwayComboBox
        '
        Me.HighwayComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "sn_street_name", True))
        Me.HighwayComboBox.FormattingEnabled = True
        Me.HighwayComboBox.Location = New System.Drawing.Point(446, 100)
        Me.HighwayComboBox.Name = "HighwayComboBox"
        Me.HighwayComboBox.Size = New System.Drawing.Size(220, 24)
        Me.HighwayComboBox.TabIndex = 15
        '
        'PicEditStreetList3
        '
        Me.PicEditStreetList3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditStreetList3.Image = CType(resources.GetObject("PicEditStreetList3.Image"), System.Drawing.Image)
        Me.PicEditStreetList3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStreetList3.TabStop = False
        Me.PicEditStreetList3.Location = New System.Drawing.Point(674, 100)
        Me.PicEditStreetList3.Name = "PicEditStreetList3"
        Me.PicEditStreetList3.Size = New System.Drawing.Size(24, 24)
        Me.PicEditStreetList3.TabIndex = 16
        '
        'DirectionOfTravelLabel
        '
        Me.DirectionOfTravelLabel.Text = "Direction of travel"
        Me.DirectionOfTravelLabel.AutoSize = False
        Me.DirectionOfTravelLabel.Location = New System.Drawing.Point(706, 100)
        Me.DirectionOfTravelLabel.Name = "DirectionOfTravelLabel"
        Me.DirectionOfTravelLabel.Size = New System.Drawing.Size(200, 20)
        Me.DirectionOfTravelLabel.TabIndex = 17
        '
        'DirOfTravelComboBox
        '
        Me.DirOfTravelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "sn_dir_of_travel", True))
        Me.DirOfTravelComboBox.FormattingEnabled = True
        Me.DirOfTravelComboBox.Items.AddRange(New Object() {"NORTHBOUND", "SOUTHBOUND", "EASTBOUND", "WESTBOUND"})
        Me.DirOfTravelComboBox.Location = New System.Drawing.Point(10, 130)
        Me.DirOfTravelComboBox.Name = "DirOfTravelComboBox"
        Me.DirOfTravelComboBox.Size = New System.Drawing.Size(220, 24)
        Me.DirOfTravelComboBox.TabIndex = 18
        '
        'MarkerLabel
        '
        Me.MarkerLabel.Text = "Mile marker"
        Me.MarkerLabel.AutoSize = False
        Me.MarkerLabel.Location = New System.Drawing.Point(238, 130)
        Me.MarkerLabel.Name = "MarkerLabel"
        Me.MarkerLabel.Size = New System.Drawing.Size(200, 20)
        Me.MarkerLabel.TabIndex = 19
        '
        'markerTextBox
        '
        Me.markerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "an_distance_marker", True))
        Me.markerTextBox.Location = New System.Drawing.Point(446, 130)
        Me.markerTextBox.Name = "markerTextBox"
        Me.markerTextBox.Size = New System.Drawing.Size(220, 24)
        Me.markerTextBox.TabIndex = 20
        '
        'CrossStreesTextBox
        '
        Me.CrossStreesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "type_cross_street", True))
        Me.CrossStreesTextBox.Location = New System.Drawing.Point(674, 130)
        Me.CrossStreesTextBox.Name = "CrossStreesTextBox"
        Me.CrossStreesTextBox.Size = New System.Drawing.Size(220, 24)
        Me.CrossStreesTextBox.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.Text = "City, state, zip, county, country"
        Me.Label4.AutoSize = False
        Me.Label4.Location = New System.Drawing.Point(10, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 20)
        Me.Label4.TabIndex = 22
        '
        'CityComboBox
        '
        Me.CityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "csop_postal_comm", True))
        Me.CityComboBox.FormattingEnabled = True
        Me.CityComboBox.Location = New System.Drawing.Point(218, 160)
        Me.CityComboBox.Name = "CityComboBox"
        Me.CityComboBox.Size = New System.Drawing.Size(220, 24)
        Me.CityComboBox.TabIndex = 23
        '
        'PicEditTownList
        '
        Me.PicEditTownList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditTownList.Image = CType(resources.GetObject("PicEditTownList.Image"), System.Drawing.Image)
        Me.PicEditTownList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditTownList.TabStop = False
        Me.PicEditTownList.Location = New System.Drawing.Point(446, 160)
        Me.PicEditTownList.Name = "PicEditTownList"
        Me.PicEditTownList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditTownList.TabIndex = 24
        '
        'StateComboBox
        '
        Me.StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "csop_state", True))
        Me.StateComboBox.FormattingEnabled = True
        Me.StateComboBox.Location = New System.Drawing.Point(478, 160)
        Me.StateComboBox.Name = "StateComboBox"
        Me.StateComboBox.Size = New System.Drawing.Size(220, 24)
        Me.StateComboBox.TabIndex = 25
        '
        'ZipCodeComboBox
        '
        Me.ZipCodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "csop_postal_code", True))
        Me.ZipCodeComboBox.FormattingEnabled = True
        Me.ZipCodeComboBox.Location = New System.Drawing.Point(706, 160)
        Me.ZipCodeComboBox.Name = "ZipCodeComboBox"
        Me.ZipCodeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.ZipCodeComboBox.TabIndex = 26
        '
        'PicEditZipCodeList
        '
        Me.PicEditZipCodeList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditZipCodeList.Image = CType(resources.GetObject("PicEditZipCodeList.Image"), System.Drawing.Image)
        Me.PicEditZipCodeList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditZipCodeList.TabStop = False
        Me.PicEditZipCodeList.Location = New System.Drawing.Point(934, 160)
        Me.PicEditZipCodeList.Name = "PicEditZipCodeList"
        Me.PicEditZipCodeList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditZipCodeList.TabIndex = 27
        '
        'Csop_countyComboBox
        '
        Me.Csop_countyComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "csop_county", True))
        Me.Csop_countyComboBox.FormattingEnabled = True
        Me.Csop_countyComboBox.Location = New System.Drawing.Point(10, 190)
        Me.Csop_countyComboBox.Name = "Csop_countyComboBox"
        Me.Csop_countyComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Csop_countyComboBox.TabIndex = 28
        '
        'Csop_countryTextBox
        '
        Me.Csop_countryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "csop_country", True))
        Me.Csop_countryTextBox.Location = New System.Drawing.Point(238, 190)
        Me.Csop_countryTextBox.Name = "Csop_countryTextBox"
        Me.Csop_countryTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Csop_countryTextBox.TabIndex = 29
        '
        'PLaceLabel
        '
        Me.PLaceLabel.Text = "Place"
        Me.PLaceLabel.AutoSize = False
        Me.PLaceLabel.Location = New System.Drawing.Point(466, 190)
        Me.PLaceLabel.Name = "PLaceLabel"
        Me.PLaceLabel.Size = New System.Drawing.Size(200, 20)
        Me.PLaceLabel.TabIndex = 30
        '
        'PlaceComboBox
        '
        Me.PlaceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "place", True))
        Me.PlaceComboBox.FormattingEnabled = True
        Me.PlaceComboBox.Location = New System.Drawing.Point(674, 190)
        Me.PlaceComboBox.Name = "PlaceComboBox"
        Me.PlaceComboBox.Size = New System.Drawing.Size(220, 24)
        Me.PlaceComboBox.TabIndex = 31
        '
        'SupplementalLocationComboBox
        '
        Me.SupplementalLocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "additional_attributes", True))
        Me.SupplementalLocationComboBox.FormattingEnabled = True
        Me.SupplementalLocationComboBox.Location = New System.Drawing.Point(10, 220)
        Me.SupplementalLocationComboBox.Name = "SupplementalLocationComboBox"
        Me.SupplementalLocationComboBox.Size = New System.Drawing.Size(220, 24)
        Me.SupplementalLocationComboBox.TabIndex = 32
        '
        'PicEditSupplementalLocationList
        '
        Me.PicEditSupplementalLocationList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditSupplementalLocationList.Image = CType(resources.GetObject("PicEditSupplementalLocationList.Image"), System.Drawing.Image)
        Me.PicEditSupplementalLocationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditSupplementalLocationList.TabStop = False
        Me.PicEditSupplementalLocationList.Location = New System.Drawing.Point(238, 220)
        Me.PicEditSupplementalLocationList.Name = "PicEditSupplementalLocationList"
        Me.PicEditSupplementalLocationList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditSupplementalLocationList.TabIndex = 33
        '
        'Incident_pointTextBox
        '
        Me.Incident_pointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_point", True))
        Me.Incident_pointTextBox.Location = New System.Drawing.Point(270, 220)
        Me.Incident_pointTextBox.Name = "Incident_pointTextBox"
        Me.Incident_pointTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_pointTextBox.TabIndex = 34
        Me.LocationPanel.Controls.Add(Me.Label3)
        Me.LocationPanel.Controls.Add(Me.LocationComboBox)
        Me.LocationPanel.Controls.Add(Me.LocNumberLabel)
        Me.LocationPanel.Controls.Add(Me.Loc_numberNumericUpDown)
        Me.LocationPanel.Controls.Add(Me.LocPrefixLabel)
        Me.LocationPanel.Controls.Add(Me.LocPrefixComboBox)
        Me.LocationPanel.Controls.Add(Me.Street_NameLabel)
        Me.LocationPanel.Controls.Add(Me.Street_NameComboBox)
        Me.LocationPanel.Controls.Add(Me.PicEditStreetList)
        Me.LocationPanel.Controls.Add(Me.LocStreetTypeLabel)
        Me.LocationPanel.Controls.Add(Me.LocStreetTypeComboBox)
        Me.LocationPanel.Controls.Add(Me.LocSuffixLabel)
        Me.LocationPanel.Controls.Add(Me.LocSuffixComboBox)
        Me.LocationPanel.Controls.Add(Me.CrossSteet_HighwayLabel)
        Me.LocationPanel.Controls.Add(Me.Cross_SteetComboBox)
        Me.LocationPanel.Controls.Add(Me.HighwayComboBox)
        Me.LocationPanel.Controls.Add(Me.PicEditStreetList3)
        Me.LocationPanel.Controls.Add(Me.DirectionOfTravelLabel)
        Me.LocationPanel.Controls.Add(Me.DirOfTravelComboBox)
        Me.LocationPanel.Controls.Add(Me.MarkerLabel)
        Me.LocationPanel.Controls.Add(Me.markerTextBox)
        Me.LocationPanel.Controls.Add(Me.CrossStreesTextBox)
        Me.LocationPanel.Controls.Add(Me.Label4)
        Me.LocationPanel.Controls.Add(Me.CityComboBox)
        Me.LocationPanel.Controls.Add(Me.PicEditTownList)
        Me.LocationPanel.Controls.Add(Me.StateComboBox)
        Me.LocationPanel.Controls.Add(Me.ZipCodeComboBox)
        Me.LocationPanel.Controls.Add(Me.PicEditZipCodeList)
        Me.LocationPanel.Controls.Add(Me.Csop_countyComboBox)
        Me.LocationPanel.Controls.Add(Me.Csop_countryTextBox)
        Me.LocationPanel.Controls.Add(Me.PLaceLabel)
        Me.LocationPanel.Controls.Add(Me.PlaceComboBox)
        Me.LocationPanel.Controls.Add(Me.SupplementalLocationComboBox)
        Me.LocationPanel.Controls.Add(Me.PicEditSupplementalLocationList)
        Me.LocationPanel.Controls.Add(Me.Incident_pointTextBox)
        '
        'LocationPanel
        '
        Me.LocationPanel.Location = New System.Drawing.Point(10, 40)
        Me.LocationPanel.Name = "LocationPanel"
        Me.LocationPanel.Size = New System.Drawing.Size(960, 254)
        Me.LocationPanel.TabIndex = 1
        '
        'SiteLabel1
        '
        Me.SiteLabel1.Text = "Site"
        Me.SiteLabel1.AutoSize = False
        Me.SiteLabel1.Location = New System.Drawing.Point(10, 300)
        Me.SiteLabel1.Name = "SiteLabel1"
        Me.SiteLabel1.Size = New System.Drawing.Size(200, 20)
        Me.SiteLabel1.TabIndex = 2
        '
        'SiteLabel
        '
        Me.SiteLabel.Text = "Site"
        Me.SiteLabel.AutoSize = False
        Me.SiteLabel.Location = New System.Drawing.Point(10, 10)
        Me.SiteLabel.Name = "SiteLabel"
        Me.SiteLabel.Size = New System.Drawing.Size(200, 20)
        Me.SiteLabel.TabIndex = 0
        '
        'Nl_siteTextBox
        '
        Me.Nl_siteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "nl_site", True))
        Me.Nl_siteTextBox.Location = New System.Drawing.Point(218, 10)
        Me.Nl_siteTextBox.Name = "Nl_siteTextBox"
        Me.Nl_siteTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Nl_siteTextBox.TabIndex = 1
        '
        'SiteExampleLabel
        '
        Me.SiteExampleLabel.Text = "e.g. CITY PARK"
        Me.SiteExampleLabel.AutoSize = False
        Me.SiteExampleLabel.Location = New System.Drawing.Point(446, 10)
        Me.SiteExampleLabel.Name = "SiteExampleLabel"
        Me.SiteExampleLabel.Size = New System.Drawing.Size(200, 20)
        Me.SiteExampleLabel.TabIndex = 2
        '
        'SubSiteLabel
        '
        Me.SubSiteLabel.Text = "Subsite"
        Me.SubSiteLabel.AutoSize = False
        Me.SubSiteLabel.Location = New System.Drawing.Point(654, 10)
        Me.SubSiteLabel.Name = "SubSiteLabel"
        Me.SubSiteLabel.Size = New System.Drawing.Size(200, 20)
        Me.SubSiteLabel.TabIndex = 3
        '
        'Nl_subsiteTextBox
        '
        Me.Nl_subsiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "nl_subsite", True))
        Me.Nl_subsiteTextBox.Location = New System.Drawing.Point(10, 40)
        Me.Nl_subsiteTextBox.Name = "Nl_subsiteTextBox"
        Me.Nl_subsiteTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Nl_subsiteTextBox.TabIndex = 4
        '
        'SubSiteExampleLabel
        '
        Me.SubSiteExampleLabel.Text = "e.g. PAVILION"
        Me.SubSiteExampleLabel.AutoSize = False
        Me.SubSiteExampleLabel.Location = New System.Drawing.Point(238, 40)
        Me.SubSiteExampleLabel.Name = "SubSiteExampleLabel"
        Me.SubSiteExampleLabel.Size = New System.Drawing.Size(200, 20)
        Me.SubSiteExampleLabel.TabIndex = 5
        Me.SitePanel.Controls.Add(Me.SiteLabel)
        Me.SitePanel.Controls.Add(Me.Nl_siteTextBox)
        Me.SitePanel.Controls.Add(Me.SiteExampleLabel)
        Me.SitePanel.Controls.Add(Me.SubSiteLabel)
        Me.SitePanel.Controls.Add(Me.Nl_subsiteTextBox)
        Me.SitePanel.Controls.Add(Me.SubSiteExampleLabel)
        '
        'SitePanel
        '
        Me.SitePanel.Location = New System.Drawing.Point(10, 326)
        Me.SitePanel.Name = "SitePanel"
        Me.SitePanel.Size = New System.Drawing.Size(862, 74)
        Me.SitePanel.TabIndex = 3
        '
        'SructureLabel
        '
        Me.SructureLabel.Text = "Structure"
        Me.SructureLabel.AutoSize = False
        Me.SructureLabel.Location = New System.Drawing.Point(10, 10)
        Me.SructureLabel.Name = "SructureLabel"
        Me.SructureLabel.Size = New System.Drawing.Size(200, 20)
        Me.SructureLabel.TabIndex = 0
        '
        'Nl_structureTextBox
        '
        Me.Nl_structureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "nl_structure", True))
        Me.Nl_structureTextBox.Location = New System.Drawing.Point(218, 10)
        Me.Nl_structureTextBox.Name = "Nl_structureTextBox"
        Me.Nl_structureTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Nl_structureTextBox.TabIndex = 1
        '
        'BuildingExampleLabel
        '
        Me.BuildingExampleLabel.Text = "e.g. BUILDING A"
        Me.BuildingExampleLabel.AutoSize = False
        Me.BuildingExampleLabel.Location = New System.Drawing.Point(446, 10)
        Me.BuildingExampleLabel.Name = "BuildingExampleLabel"
        Me.BuildingExampleLabel.Size = New System.Drawing.Size(200, 20)
        Me.BuildingExampleLabel.TabIndex = 2
        '
        'UnitTypeLabel
        '
        Me.UnitTypeLabel.Text = "Unit type"
        Me.UnitTypeLabel.AutoSize = False
        Me.UnitTypeLabel.Location = New System.Drawing.Point(654, 10)
        Me.UnitTypeLabel.Name = "UnitTypeLabel"
        Me.UnitTypeLabel.Size = New System.Drawing.Size(200, 20)
        Me.UnitTypeLabel.TabIndex = 3
        '
        'nl_pre_typeComboBox
        '
        Me.nl_pre_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "nl_unit_pre_type", True))
        Me.nl_pre_typeComboBox.FormattingEnabled = True
        Me.nl_pre_typeComboBox.Location = New System.Drawing.Point(10, 40)
        Me.nl_pre_typeComboBox.Name = "nl_pre_typeComboBox"
        Me.nl_pre_typeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.nl_pre_typeComboBox.TabIndex = 4
        '
        'NumberLabel
        '
        Me.NumberLabel.Text = "Number"
        Me.NumberLabel.AutoSize = False
        Me.NumberLabel.Location = New System.Drawing.Point(238, 40)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(200, 20)
        Me.NumberLabel.TabIndex = 5
        '
        'Nl_roomTextBox
        '
        Me.Nl_roomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_civic_locationBindingSource, "nl_room", True))
        Me.Nl_roomTextBox.Location = New System.Drawing.Point(446, 40)
        Me.Nl_roomTextBox.Name = "Nl_roomTextBox"
        Me.Nl_roomTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Nl_roomTextBox.TabIndex = 6
        Me.BuildingPanel.Controls.Add(Me.SructureLabel)
        Me.BuildingPanel.Controls.Add(Me.Nl_structureTextBox)
        Me.BuildingPanel.Controls.Add(Me.BuildingExampleLabel)
        Me.BuildingPanel.Controls.Add(Me.UnitTypeLabel)
        Me.BuildingPanel.Controls.Add(Me.nl_pre_typeComboBox)
        Me.BuildingPanel.Controls.Add(Me.NumberLabel)
        Me.BuildingPanel.Controls.Add(Me.Nl_roomTextBox)
        '
        'BuildingPanel
        '
        Me.BuildingPanel.Location = New System.Drawing.Point(10, 406)
        Me.BuildingPanel.Name = "BuildingPanel"
        Me.BuildingPanel.Size = New System.Drawing.Size(862, 74)
        Me.BuildingPanel.TabIndex = 4
        '
        'IndoorsCheckBox
        '
        Me.IndoorsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_core_mod_incidentBindingSource, "incident_indoors", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.IndoorsCheckBox.Text = "Indoors"
        Me.IndoorsCheckBox.Location = New System.Drawing.Point(10, 486)
        Me.IndoorsCheckBox.Name = "IndoorsCheckBox"
        Me.IndoorsCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.IndoorsCheckBox.TabIndex = 5
        '
        'CiviliansCheckBox
        '
        Me.CiviliansCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_core_mod_incidentBindingSource, "incident_people_present", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CiviliansCheckBox.Text = "People present"
        Me.CiviliansCheckBox.Location = New System.Drawing.Point(238, 486)
        Me.CiviliansCheckBox.Name = "CiviliansCheckBox"
        Me.CiviliansCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.CiviliansCheckBox.TabIndex = 6
        '
        'Incident_displaced_numberNumericUpDown
        '
        Me.Incident_displaced_numberNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_core_mod_incidentBindingSource, "incident_displaced_number", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Incident_displaced_numberNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Incident_displaced_numberNumericUpDown.Location = New System.Drawing.Point(466, 486)
        Me.Incident_displaced_numberNumericUpDown.Name = "Incident_displaced_numberNumericUpDown"
        Me.Incident_displaced_numberNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Incident_displaced_numberNumericUpDown.TabIndex = 7
        '
        'Incident_displaced_causeComboBox
        '
        Me.Incident_displaced_causeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_displaced_cause", True))
        Me.Incident_displaced_causeComboBox.FormattingEnabled = True
        Me.Incident_displaced_causeComboBox.Location = New System.Drawing.Point(694, 486)
        Me.Incident_displaced_causeComboBox.Name = "Incident_displaced_causeComboBox"
        Me.Incident_displaced_causeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_displaced_causeComboBox.TabIndex = 8
        Me.Location.Controls.Add(Me.LocationHeaderPanel)
        Me.Location.Controls.Add(Me.LocationPanel)
        Me.Location.Controls.Add(Me.SiteLabel1)
        Me.Location.Controls.Add(Me.SitePanel)
        Me.Location.Controls.Add(Me.BuildingPanel)
        Me.Location.Controls.Add(Me.IndoorsCheckBox)
        Me.Location.Controls.Add(Me.CiviliansCheckBox)
        Me.Location.Controls.Add(Me.Incident_displaced_numberNumericUpDown)
        Me.Location.Controls.Add(Me.Incident_displaced_causeComboBox)
        '
        'Location
        '
        Me.Location.Location = New System.Drawing.Point(10, 10)
        Me.Location.Name = "Location"
        Me.Location.Padding = New System.Windows.Forms.Padding(3)
        Me.Location.Text = "Location"
        Me.Location.UseVisualStyleBackColor = True
        Me.Location.AutoScroll = True
        Me.Location.Size = New System.Drawing.Size(220, 24)
        Me.Location.TabIndex = 0
        '
        'MutualAidLabel
        '
        Me.MutualAidLabel.Text = "MUTUAL AID"
        Me.MutualAidLabel.AutoSize = False
        Me.MutualAidLabel.Location = New System.Drawing.Point(10, 10)
        Me.MutualAidLabel.Name = "MutualAidLabel"
        Me.MutualAidLabel.Size = New System.Drawing.Size(200, 20)
        Me.MutualAidLabel.TabIndex = 0
        Me.MutualAidHeaderPanel.Controls.Add(Me.MutualAidLabel)
        '
        'MutualAidHeaderPanel
        '
        Me.MutualAidHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MutualAidHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.MutualAidHeaderPanel.Name = "MutualAidHeaderPanel"
        Me.MutualAidHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.MutualAidHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.MutualAidHeaderPanel.TabIndex = 0
        '
        'AidTypeLabel
        '
        Me.AidTypeLabel.Text = "Aid direction"
        Me.AidTypeLabel.AutoSize = False
        Me.AidTypeLabel.Location = New System.Drawing.Point(10, 40)
        Me.AidTypeLabel.Name = "AidTypeLabel"
        Me.AidTypeLabel.Size = New System.Drawing.Size(200, 20)
        Me.AidTypeLabel.TabIndex = 1
        '
        'Incident_aid_directionComboBox
        '
        Me.Incident_aid_directionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_aid_direction", True))
        Me.Incident_aid_directionComboBox.FormattingEnabled = True
        Me.Incident_aid_directionComboBox.Items.AddRange(New Object() {"NONE", "GIVEN", "RECEIVED"})
        Me.Incident_aid_directionComboBox.Location = New System.Drawing.Point(218, 40)
        Me.Incident_aid_directionComboBox.Name = "Incident_aid_directionComboBox"
        Me.Incident_aid_directionComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_aid_directionComboBox.TabIndex = 2
        '
        'Incident_aid_directionTextBox
        '
        Me.Incident_aid_directionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_aid_direction", True))
        Me.Incident_aid_directionTextBox.Location = New System.Drawing.Point(446, 40)
        Me.Incident_aid_directionTextBox.Name = "Incident_aid_directionTextBox"
        Me.Incident_aid_directionTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_aid_directionTextBox.TabIndex = 3
        '
        'Incident_aid_typeTextBox
        '
        Me.Incident_aid_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_aid_type", True))
        Me.Incident_aid_typeTextBox.Location = New System.Drawing.Point(674, 40)
        Me.Incident_aid_typeTextBox.Name = "Incident_aid_typeTextBox"
        Me.Incident_aid_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_aid_typeTextBox.TabIndex = 4
        '
        'MutualAidCheckedListBox
        '
        Me.MutualAidCheckedListBox.CheckOnClick = True
        Me.MutualAidCheckedListBox.FormattingEnabled = True
        Me.MutualAidCheckedListBox.Location = New System.Drawing.Point(10, 70)
        Me.MutualAidCheckedListBox.Name = "MutualAidCheckedListBox"
        Me.MutualAidCheckedListBox.Size = New System.Drawing.Size(440, 200)
        Me.MutualAidCheckedListBox.TabIndex = 5
        '
        'PicEditMutualAidDepartmentList
        '
        Me.PicEditMutualAidDepartmentList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditMutualAidDepartmentList.Image = CType(resources.GetObject("PicEditMutualAidDepartmentList.Image"), System.Drawing.Image)
        Me.PicEditMutualAidDepartmentList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMutualAidDepartmentList.TabStop = False
        Me.PicEditMutualAidDepartmentList.Location = New System.Drawing.Point(458, 70)
        Me.PicEditMutualAidDepartmentList.Name = "PicEditMutualAidDepartmentList"
        Me.PicEditMutualAidDepartmentList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditMutualAidDepartmentList.TabIndex = 6
        '
        'Incident_aid_department_nameTextBox
        '
        Me.Incident_aid_department_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_aid_department_name", True))
        Me.Incident_aid_department_nameTextBox.Location = New System.Drawing.Point(490, 70)
        Me.Incident_aid_department_nameTextBox.Name = "Incident_aid_department_nameTextBox"
        Me.Incident_aid_department_nameTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_aid_department_nameTextBox.TabIndex = 7
        Me.Mutual_Aid.Controls.Add(Me.MutualAidHeaderPanel)
        Me.Mutual_Aid.Controls.Add(Me.AidTypeLabel)
        Me.Mutual_Aid.Controls.Add(Me.Incident_aid_directionComboBox)
        Me.Mutual_Aid.Controls.Add(Me.Incident_aid_directionTextBox)
        Me.Mutual_Aid.Controls.Add(Me.Incident_aid_typeTextBox)
        Me.Mutual_Aid.Controls.Add(Me.MutualAidCheckedListBox)
        Me.Mutual_Aid.Controls.Add(Me.PicEditMutualAidDepartmentList)
        Me.Mutual_Aid.Controls.Add(Me.Incident_aid_department_nameTextBox)
        '
        'Mutual_Aid
        '
        Me.Mutual_Aid.Location = New System.Drawing.Point(238, 10)
        Me.Mutual_Aid.Name = "Mutual_Aid"
        Me.Mutual_Aid.Padding = New System.Windows.Forms.Padding(3)
        Me.Mutual_Aid.Text = "Mutual Aid"
        Me.Mutual_Aid.UseVisualStyleBackColor = True
        Me.Mutual_Aid.AutoScroll = True
        Me.Mutual_Aid.Size = New System.Drawing.Size(220, 24)
        Me.Mutual_Aid.TabIndex = 1
        '
        'AttendanceLabel
        '
        Me.AttendanceLabel.Text = "ATTENDANCE"
        Me.AttendanceLabel.AutoSize = False
        Me.AttendanceLabel.Location = New System.Drawing.Point(10, 10)
        Me.AttendanceLabel.Name = "AttendanceLabel"
        Me.AttendanceLabel.Size = New System.Drawing.Size(200, 20)
        Me.AttendanceLabel.TabIndex = 0
        '
        'TotalAttendanceLabel
        '
        Me.TotalAttendanceLabel.Text = "Total:"
        Me.TotalAttendanceLabel.AutoSize = False
        Me.TotalAttendanceLabel.Location = New System.Drawing.Point(218, 10)
        Me.TotalAttendanceLabel.Name = "TotalAttendanceLabel"
        Me.TotalAttendanceLabel.Size = New System.Drawing.Size(200, 20)
        Me.TotalAttendanceLabel.TabIndex = 1
        '
        'TotalAttendanceValueLabel
        '
        Me.TotalAttendanceValueLabel.Text = "0"
        Me.TotalAttendanceValueLabel.AutoSize = False
        Me.TotalAttendanceValueLabel.Location = New System.Drawing.Point(426, 10)
        Me.TotalAttendanceValueLabel.Name = "TotalAttendanceValueLabel"
        Me.TotalAttendanceValueLabel.Size = New System.Drawing.Size(200, 20)
        Me.TotalAttendanceValueLabel.TabIndex = 2
        '
        'PicPrintAttendance
        '
        Me.PicPrintAttendance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintAttendance.Image = CType(resources.GetObject("PicPrintAttendance.Image"), System.Drawing.Image)
        Me.PicPrintAttendance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintAttendance.TabStop = False
        Me.PicPrintAttendance.Location = New System.Drawing.Point(634, 10)
        Me.PicPrintAttendance.Name = "PicPrintAttendance"
        Me.PicPrintAttendance.Size = New System.Drawing.Size(24, 24)
        Me.PicPrintAttendance.TabIndex = 3
        Me.AttendanceHeaderPanel.Controls.Add(Me.AttendanceLabel)
        Me.AttendanceHeaderPanel.Controls.Add(Me.TotalAttendanceLabel)
        Me.AttendanceHeaderPanel.Controls.Add(Me.TotalAttendanceValueLabel)
        Me.AttendanceHeaderPanel.Controls.Add(Me.PicPrintAttendance)
        '
        'AttendanceHeaderPanel
        '
        Me.AttendanceHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AttendanceHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.AttendanceHeaderPanel.Name = "AttendanceHeaderPanel"
        Me.AttendanceHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.AttendanceHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.AttendanceHeaderPanel.TabIndex = 0
        '
        'IncidentAttendanceDataGridView
        '
        Me.IncidentAttendanceDataGridView.AllowUserToAddRows = False
        Me.IncidentAttendanceDataGridView.AllowUserToDeleteRows = False
        Me.IncidentAttendanceDataGridView.AutoGenerateColumns = False
        Me.IncidentAttendanceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncidentAttendanceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.MemberInformation_MemberID, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn11, Me.Column1})
        Me.IncidentAttendanceDataGridView.DataSource = Me.IncidentAttendanceBindingSource
        Me.IncidentAttendanceDataGridView.ReadOnly = True
        Me.IncidentAttendanceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IncidentAttendanceDataGridView.ContextMenuStrip = Me.AttendanceContextMenuStrip
        Me.IncidentAttendanceDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IncidentAttendanceDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.IncidentAttendanceDataGridView.Name = "IncidentAttendanceDataGridView"
        Me.IncidentAttendanceDataGridView.Size = New System.Drawing.Size(800, 400)
        Me.IncidentAttendanceDataGridView.TabIndex = 1
        Me.Attendance.Controls.Add(Me.IncidentAttendanceDataGridView)
        Me.Attendance.Controls.Add(Me.AttendanceHeaderPanel)
        '
        'Attendance
        '
        Me.Attendance.Location = New System.Drawing.Point(466, 10)
        Me.Attendance.Name = "Attendance"
        Me.Attendance.Padding = New System.Windows.Forms.Padding(3)
        Me.Attendance.Text = "Attendance"
        Me.Attendance.UseVisualStyleBackColor = True
        Me.Attendance.AutoScroll = True
        Me.Attendance.Size = New System.Drawing.Size(220, 24)
        Me.Attendance.TabIndex = 2
        '
        'IncidentTypeLabel
        '
        Me.IncidentTypeLabel.Text = "INCIDENT TYPE"
        Me.IncidentTypeLabel.AutoSize = False
        Me.IncidentTypeLabel.Location = New System.Drawing.Point(10, 10)
        Me.IncidentTypeLabel.Name = "IncidentTypeLabel"
        Me.IncidentTypeLabel.Size = New System.Drawing.Size(200, 20)
        Me.IncidentTypeLabel.TabIndex = 0
        Me.IncidentTypeHeaderPanel.Controls.Add(Me.IncidentTypeLabel)
        '
        'IncidentTypeHeaderPanel
        '
        Me.IncidentTypeHeaderPanel.Location = New System.Drawing.Point(10, 10)
        Me.IncidentTypeHeaderPanel.Name = "IncidentTypeHeaderPanel"
        Me.IncidentTypeHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.IncidentTypeHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.IncidentTypeHeaderPanel.TabIndex = 0
        '
        'IncidentTypeListBox
        '
        Me.IncidentTypeListBox.FormattingEnabled = True
        Me.IncidentTypeListBox.ContextMenuStrip = Me.IncidentTypeContextMenuStrip
        Me.IncidentTypeListBox.Location = New System.Drawing.Point(10, 46)
        Me.IncidentTypeListBox.Name = "IncidentTypeListBox"
        Me.IncidentTypeListBox.Size = New System.Drawing.Size(440, 90)
        Me.IncidentTypeListBox.TabIndex = 1
        '
        'Incident_final_typeTextBox
        '
        Me.Incident_final_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_final_type", True))
        Me.Incident_final_typeTextBox.Location = New System.Drawing.Point(458, 46)
        Me.Incident_final_typeTextBox.Name = "Incident_final_typeTextBox"
        Me.Incident_final_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_final_typeTextBox.TabIndex = 2
        '
        'ActionTakenLabel
        '
        Me.ActionTakenLabel.Text = "ACTIONS TAKEN"
        Me.ActionTakenLabel.AutoSize = False
        Me.ActionTakenLabel.Location = New System.Drawing.Point(10, 10)
        Me.ActionTakenLabel.Name = "ActionTakenLabel"
        Me.ActionTakenLabel.Size = New System.Drawing.Size(200, 20)
        Me.ActionTakenLabel.TabIndex = 0
        Me.ActionTakenHeaderPanel.Controls.Add(Me.ActionTakenLabel)
        '
        'ActionTakenHeaderPanel
        '
        Me.ActionTakenHeaderPanel.Location = New System.Drawing.Point(10, 142)
        Me.ActionTakenHeaderPanel.Name = "ActionTakenHeaderPanel"
        Me.ActionTakenHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.ActionTakenHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.ActionTakenHeaderPanel.TabIndex = 3
        '
        'ActionTakenListBox
        '
        Me.ActionTakenListBox.FormattingEnabled = True
        Me.ActionTakenListBox.ContextMenuStrip = Me.ActionTakenContextMenuStrip
        Me.ActionTakenListBox.Location = New System.Drawing.Point(10, 178)
        Me.ActionTakenListBox.Name = "ActionTakenListBox"
        Me.ActionTakenListBox.Size = New System.Drawing.Size(440, 90)
        Me.ActionTakenListBox.TabIndex = 4
        '
        'Incident_actions_takenTextBox
        '
        Me.Incident_actions_takenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_actions_taken", True))
        Me.Incident_actions_takenTextBox.Location = New System.Drawing.Point(458, 178)
        Me.Incident_actions_takenTextBox.Name = "Incident_actions_takenTextBox"
        Me.Incident_actions_takenTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Incident_actions_takenTextBox.TabIndex = 5
        '
        'Incident_rescue_animalNumericUpDown
        '
        Me.Incident_rescue_animalNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_core_mod_incidentBindingSource, "incident_rescue_animal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Incident_rescue_animalNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Incident_rescue_animalNumericUpDown.Location = New System.Drawing.Point(686, 178)
        Me.Incident_rescue_animalNumericUpDown.Name = "Incident_rescue_animalNumericUpDown"
        Me.Incident_rescue_animalNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Incident_rescue_animalNumericUpDown.TabIndex = 6
        '
        'Label23
        '
        Me.Label23.Text = "TACTIC TIMESTAMPS"
        Me.Label23.AutoSize = False
        Me.Label23.Location = New System.Drawing.Point(10, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(200, 20)
        Me.Label23.TabIndex = 0
        Me.Panel6.Controls.Add(Me.Label23)
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(10, 274)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel6.Size = New System.Drawing.Size(900, 30)
        Me.Panel6.TabIndex = 7
        '
        'TacticTimestampIDTextBox
        '
        Me.TacticTimestampIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "TacticTimestampID", True))
        Me.TacticTimestampIDTextBox.Location = New System.Drawing.Point(10, 10)
        Me.TacticTimestampIDTextBox.Name = "TacticTimestampIDTextBox"
        Me.TacticTimestampIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.TacticTimestampIDTextBox.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.Text = "Command established"
        Me.Label34.AutoSize = False
        Me.Label34.Location = New System.Drawing.Point(238, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(200, 20)
        Me.Label34.TabIndex = 1
        '
        'CommandDatePicker
        '
        Me.CommandDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.CommandDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CommandDatePicker.Location = New System.Drawing.Point(446, 10)
        Me.CommandDatePicker.Name = "CommandDatePicker"
        Me.CommandDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.CommandDatePicker.TabIndex = 2
        '
        'CommandDateTextBox
        '
        Me.CommandDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_command_established", True))
        Me.CommandDateTextBox.Location = New System.Drawing.Point(674, 10)
        Me.CommandDateTextBox.Name = "CommandDateTextBox"
        Me.CommandDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.CommandDateTextBox.TabIndex = 3
        '
        'DeleteCommand
        '
        Me.DeleteCommand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteCommand.Image = CType(resources.GetObject("DeleteCommand.Image"), System.Drawing.Image)
        Me.DeleteCommand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteCommand.TabStop = False
        Me.DeleteCommand.Location = New System.Drawing.Point(902, 10)
        Me.DeleteCommand.Name = "DeleteCommand"
        Me.DeleteCommand.Size = New System.Drawing.Size(24, 24)
        Me.DeleteCommand.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.Text = "Size-up completed"
        Me.Label35.AutoSize = False
        Me.Label35.Location = New System.Drawing.Point(10, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(200, 20)
        Me.Label35.TabIndex = 5
        '
        'SizeupCompletedDatePicker
        '
        Me.SizeupCompletedDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.SizeupCompletedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SizeupCompletedDatePicker.Location = New System.Drawing.Point(218, 40)
        Me.SizeupCompletedDatePicker.Name = "SizeupCompletedDatePicker"
        Me.SizeupCompletedDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.SizeupCompletedDatePicker.TabIndex = 6
        '
        'SizeupCompletedDateTextBox
        '
        Me.SizeupCompletedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_completed_sizeup", True))
        Me.SizeupCompletedDateTextBox.Location = New System.Drawing.Point(446, 40)
        Me.SizeupCompletedDateTextBox.Name = "SizeupCompletedDateTextBox"
        Me.SizeupCompletedDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.SizeupCompletedDateTextBox.TabIndex = 7
        '
        'DeleteSizeup
        '
        Me.DeleteSizeup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteSizeup.Image = CType(resources.GetObject("DeleteSizeup.Image"), System.Drawing.Image)
        Me.DeleteSizeup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteSizeup.TabStop = False
        Me.DeleteSizeup.Location = New System.Drawing.Point(674, 40)
        Me.DeleteSizeup.Name = "DeleteSizeup"
        Me.DeleteSizeup.Size = New System.Drawing.Size(24, 24)
        Me.DeleteSizeup.TabIndex = 8
        '
        'Label36
        '
        Me.Label36.Text = "Primary search begun"
        Me.Label36.AutoSize = False
        Me.Label36.Location = New System.Drawing.Point(706, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(200, 20)
        Me.Label36.TabIndex = 9
        '
        'SearchStartedDatePicker
        '
        Me.SearchStartedDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.SearchStartedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SearchStartedDatePicker.Location = New System.Drawing.Point(10, 70)
        Me.SearchStartedDatePicker.Name = "SearchStartedDatePicker"
        Me.SearchStartedDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.SearchStartedDatePicker.TabIndex = 10
        '
        'SearchStartDateTextBox
        '
        Me.SearchStartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_primary_search_begin", True))
        Me.SearchStartDateTextBox.Location = New System.Drawing.Point(238, 70)
        Me.SearchStartDateTextBox.Name = "SearchStartDateTextBox"
        Me.SearchStartDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.SearchStartDateTextBox.TabIndex = 11
        '
        'DeleteSearchStart
        '
        Me.DeleteSearchStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteSearchStart.Image = CType(resources.GetObject("DeleteSearchStart.Image"), System.Drawing.Image)
        Me.DeleteSearchStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteSearchStart.TabStop = False
        Me.DeleteSearchStart.Location = New System.Drawing.Point(466, 70)
        Me.DeleteSearchStart.Name = "DeleteSearchStart"
        Me.DeleteSearchStart.Size = New System.Drawing.Size(24, 24)
        Me.DeleteSearchStart.TabIndex = 12
        '
        'Label37
        '
        Me.Label37.Text = "Primary search complete"
        Me.Label37.AutoSize = False
        Me.Label37.Location = New System.Drawing.Point(498, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(200, 20)
        Me.Label37.TabIndex = 13
        '
        'SearchCompletedDatePicker
        '
        Me.SearchCompletedDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.SearchCompletedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SearchCompletedDatePicker.Location = New System.Drawing.Point(706, 70)
        Me.SearchCompletedDatePicker.Name = "SearchCompletedDatePicker"
        Me.SearchCompletedDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.SearchCompletedDatePicker.TabIndex = 14
        '
        'SearchCompletedDateTextBox
        '
        Me.SearchCompletedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_primary_search_complete", True))
        Me.SearchCompletedDateTextBox.Location = New System.Drawing.Point(10, 100)
        Me.SearchCompletedDateTextBox.Name = "SearchCompletedDateTextBox"
        Me.SearchCompletedDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.SearchCompletedDateTextBox.TabIndex = 15
        '
        'DeleteSearchEnd
        '
        Me.DeleteSearchEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteSearchEnd.Image = CType(resources.GetObject("DeleteSearchEnd.Image"), System.Drawing.Image)
        Me.DeleteSearchEnd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteSearchEnd.TabStop = False
        Me.DeleteSearchEnd.Location = New System.Drawing.Point(238, 100)
        Me.DeleteSearchEnd.Name = "DeleteSearchEnd"
        Me.DeleteSearchEnd.Size = New System.Drawing.Size(24, 24)
        Me.DeleteSearchEnd.TabIndex = 16
        '
        'Label41
        '
        Me.Label41.Text = "Water on fire"
        Me.Label41.AutoSize = False
        Me.Label41.Location = New System.Drawing.Point(270, 100)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(200, 20)
        Me.Label41.TabIndex = 17
        '
        'WaterDatePicker
        '
        Me.WaterDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.WaterDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.WaterDatePicker.Location = New System.Drawing.Point(478, 100)
        Me.WaterDatePicker.Name = "WaterDatePicker"
        Me.WaterDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.WaterDatePicker.TabIndex = 18
        '
        'WaterDateTextBox
        '
        Me.WaterDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_water_on_fire", True))
        Me.WaterDateTextBox.Location = New System.Drawing.Point(706, 100)
        Me.WaterDateTextBox.Name = "WaterDateTextBox"
        Me.WaterDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.WaterDateTextBox.TabIndex = 19
        '
        'DeleteWaterOnFire
        '
        Me.DeleteWaterOnFire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteWaterOnFire.Image = CType(resources.GetObject("DeleteWaterOnFire.Image"), System.Drawing.Image)
        Me.DeleteWaterOnFire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteWaterOnFire.TabStop = False
        Me.DeleteWaterOnFire.Location = New System.Drawing.Point(934, 100)
        Me.DeleteWaterOnFire.Name = "DeleteWaterOnFire"
        Me.DeleteWaterOnFire.Size = New System.Drawing.Size(24, 24)
        Me.DeleteWaterOnFire.TabIndex = 20
        '
        'Label42
        '
        Me.Label42.Text = "Fire knocked down"
        Me.Label42.AutoSize = False
        Me.Label42.Location = New System.Drawing.Point(10, 130)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(200, 20)
        Me.Label42.TabIndex = 21
        '
        'KnockedDownDatePicker
        '
        Me.KnockedDownDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.KnockedDownDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KnockedDownDatePicker.Location = New System.Drawing.Point(218, 130)
        Me.KnockedDownDatePicker.Name = "KnockedDownDatePicker"
        Me.KnockedDownDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.KnockedDownDatePicker.TabIndex = 22
        '
        'KnockedDownDateTextBox
        '
        Me.KnockedDownDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_fire_knocked_down", True))
        Me.KnockedDownDateTextBox.Location = New System.Drawing.Point(446, 130)
        Me.KnockedDownDateTextBox.Name = "KnockedDownDateTextBox"
        Me.KnockedDownDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.KnockedDownDateTextBox.TabIndex = 23
        '
        'DeleteKnockedDown
        '
        Me.DeleteKnockedDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteKnockedDown.Image = CType(resources.GetObject("DeleteKnockedDown.Image"), System.Drawing.Image)
        Me.DeleteKnockedDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteKnockedDown.TabStop = False
        Me.DeleteKnockedDown.Location = New System.Drawing.Point(674, 130)
        Me.DeleteKnockedDown.Name = "DeleteKnockedDown"
        Me.DeleteKnockedDown.Size = New System.Drawing.Size(24, 24)
        Me.DeleteKnockedDown.TabIndex = 24
        '
        'Label45
        '
        Me.Label45.Text = "Fire under control"
        Me.Label45.AutoSize = False
        Me.Label45.Location = New System.Drawing.Point(706, 130)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(200, 20)
        Me.Label45.TabIndex = 25
        '
        'UnderControlDatePicker
        '
        Me.UnderControlDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.UnderControlDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.UnderControlDatePicker.Location = New System.Drawing.Point(10, 160)
        Me.UnderControlDatePicker.Name = "UnderControlDatePicker"
        Me.UnderControlDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.UnderControlDatePicker.TabIndex = 26
        '
        'UnderControlDateTextBox
        '
        Me.UnderControlDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_fire_under_control", True))
        Me.UnderControlDateTextBox.Location = New System.Drawing.Point(238, 160)
        Me.UnderControlDateTextBox.Name = "UnderControlDateTextBox"
        Me.UnderControlDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.UnderControlDateTextBox.TabIndex = 27
        '
        'DeleteUnderControl
        '
        Me.DeleteUnderControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteUnderControl.Image = CType(resources.GetObject("DeleteUnderControl.Image"), System.Drawing.Image)
        Me.DeleteUnderControl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteUnderControl.TabStop = False
        Me.DeleteUnderControl.Location = New System.Drawing.Point(466, 160)
        Me.DeleteUnderControl.Name = "DeleteUnderControl"
        Me.DeleteUnderControl.Size = New System.Drawing.Size(24, 24)
        Me.DeleteUnderControl.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.Text = "Suppression complete"
        Me.Label14.AutoSize = False
        Me.Label14.Location = New System.Drawing.Point(498, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 20)
        Me.Label14.TabIndex = 29
        '
        'SuppressionCompleteDatePicker
        '
        Me.SuppressionCompleteDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.SuppressionCompleteDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SuppressionCompleteDatePicker.Location = New System.Drawing.Point(706, 160)
        Me.SuppressionCompleteDatePicker.Name = "SuppressionCompleteDatePicker"
        Me.SuppressionCompleteDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.SuppressionCompleteDatePicker.TabIndex = 30
        '
        'SuppressionCompleteDateTextBox
        '
        Me.SuppressionCompleteDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_suppression_complete", True))
        Me.SuppressionCompleteDateTextBox.Location = New System.Drawing.Point(10, 190)
        Me.SuppressionCompleteDateTextBox.Name = "SuppressionCompleteDateTextBox"
        Me.SuppressionCompleteDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.SuppressionCompleteDateTextBox.TabIndex = 31
        '
        'DeleteSuppressionCompleted
        '
        Me.DeleteSuppressionCompleted.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteSuppressionCompleted.Image = CType(resources.GetObject("DeleteSuppressionCompleted.Image"), System.Drawing.Image)
        Me.DeleteSuppressionCompleted.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteSuppressionCompleted.TabStop = False
        Me.DeleteSuppressionCompleted.Location = New System.Drawing.Point(238, 190)
        Me.DeleteSuppressionCompleted.Name = "DeleteSuppressionCompleted"
        Me.DeleteSuppressionCompleted.Size = New System.Drawing.Size(24, 24)
        Me.DeleteSuppressionCompleted.TabIndex = 32
        '
        'Label15
        '
        Me.Label15.Text = "Extrication complete"
        Me.Label15.AutoSize = False
        Me.Label15.Location = New System.Drawing.Point(270, 190)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 20)
        Me.Label15.TabIndex = 33
        '
        'ExtricationCompletedDatePicker
        '
        Me.ExtricationCompletedDatePicker.CustomFormat = "MM/dd/yyyy HH:mm"
        Me.ExtricationCompletedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExtricationCompletedDatePicker.Location = New System.Drawing.Point(478, 190)
        Me.ExtricationCompletedDatePicker.Name = "ExtricationCompletedDatePicker"
        Me.ExtricationCompletedDatePicker.Size = New System.Drawing.Size(220, 24)
        Me.ExtricationCompletedDatePicker.TabIndex = 34
        '
        'ExtricationCompletedDateTextBox
        '
        Me.ExtricationCompletedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_tactic_timestampsBindingSource, "time_extrication_complete", True))
        Me.ExtricationCompletedDateTextBox.Location = New System.Drawing.Point(706, 190)
        Me.ExtricationCompletedDateTextBox.Name = "ExtricationCompletedDateTextBox"
        Me.ExtricationCompletedDateTextBox.Size = New System.Drawing.Size(220, 24)
        Me.ExtricationCompletedDateTextBox.TabIndex = 35
        '
        'DeleteExtrication
        '
        Me.DeleteExtrication.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteExtrication.Image = CType(resources.GetObject("DeleteExtrication.Image"), System.Drawing.Image)
        Me.DeleteExtrication.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteExtrication.TabStop = False
        Me.DeleteExtrication.Location = New System.Drawing.Point(934, 190)
        Me.DeleteExtrication.Name = "DeleteExtrication"
        Me.DeleteExtrication.Size = New System.Drawing.Size(24, 24)
        Me.DeleteExtrication.TabIndex = 36
        Me.TacticalTimestampPanel.Controls.Add(Me.TacticTimestampIDTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label34)
        Me.TacticalTimestampPanel.Controls.Add(Me.CommandDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.CommandDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteCommand)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label35)
        Me.TacticalTimestampPanel.Controls.Add(Me.SizeupCompletedDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.SizeupCompletedDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteSizeup)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label36)
        Me.TacticalTimestampPanel.Controls.Add(Me.SearchStartedDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.SearchStartDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteSearchStart)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label37)
        Me.TacticalTimestampPanel.Controls.Add(Me.SearchCompletedDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.SearchCompletedDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteSearchEnd)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label41)
        Me.TacticalTimestampPanel.Controls.Add(Me.WaterDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.WaterDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteWaterOnFire)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label42)
        Me.TacticalTimestampPanel.Controls.Add(Me.KnockedDownDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.KnockedDownDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteKnockedDown)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label45)
        Me.TacticalTimestampPanel.Controls.Add(Me.UnderControlDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.UnderControlDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteUnderControl)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label14)
        Me.TacticalTimestampPanel.Controls.Add(Me.SuppressionCompleteDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.SuppressionCompleteDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteSuppressionCompleted)
        Me.TacticalTimestampPanel.Controls.Add(Me.Label15)
        Me.TacticalTimestampPanel.Controls.Add(Me.ExtricationCompletedDatePicker)
        Me.TacticalTimestampPanel.Controls.Add(Me.ExtricationCompletedDateTextBox)
        Me.TacticalTimestampPanel.Controls.Add(Me.DeleteExtrication)
        '
        'TacticalTimestampPanel
        '
        Me.TacticalTimestampPanel.Location = New System.Drawing.Point(10, 310)
        Me.TacticalTimestampPanel.Name = "TacticalTimestampPanel"
        Me.TacticalTimestampPanel.Size = New System.Drawing.Size(960, 224)
        Me.TacticalTimestampPanel.TabIndex = 8
        Me.All_Calls.Controls.Add(Me.IncidentTypeHeaderPanel)
        Me.All_Calls.Controls.Add(Me.IncidentTypeListBox)
        Me.All_Calls.Controls.Add(Me.Incident_final_typeTextBox)
        Me.All_Calls.Controls.Add(Me.ActionTakenHeaderPanel)
        Me.All_Calls.Controls.Add(Me.ActionTakenListBox)
        Me.All_Calls.Controls.Add(Me.Incident_actions_takenTextBox)
        Me.All_Calls.Controls.Add(Me.Incident_rescue_animalNumericUpDown)
        Me.All_Calls.Controls.Add(Me.Panel6)
        Me.All_Calls.Controls.Add(Me.TacticalTimestampPanel)
        '
        'All_Calls
        '
        Me.All_Calls.Location = New System.Drawing.Point(694, 10)
        Me.All_Calls.Name = "All_Calls"
        Me.All_Calls.Padding = New System.Windows.Forms.Padding(3)
        Me.All_Calls.Text = "All Calls"
        Me.All_Calls.UseVisualStyleBackColor = True
        Me.All_Calls.AutoScroll = True
        Me.All_Calls.Size = New System.Drawing.Size(220, 24)
        Me.All_Calls.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Text = "FIRE"
        Me.Label8.AutoSize = False
        Me.Label8.Location = New System.Drawing.Point(10, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 20)
        Me.Label8.TabIndex = 0
        Me.AllFiresHeadderPanel.Controls.Add(Me.Label8)
        '
        'AllFiresHeadderPanel
        '
        Me.AllFiresHeadderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AllFiresHeadderPanel.Location = New System.Drawing.Point(0, 0)
        Me.AllFiresHeadderPanel.Name = "AllFiresHeadderPanel"
        Me.AllFiresHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.AllFiresHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.AllFiresHeadderPanel.TabIndex = 0
        '
        'AddFireModuleButton
        '
        Me.AddFireModuleButton.Text = "Add Module"
        Me.AddFireModuleButton.Location = New System.Drawing.Point(10, 40)
        Me.AddFireModuleButton.Name = "AddFireModuleButton"
        Me.AddFireModuleButton.Size = New System.Drawing.Size(120, 28)
        Me.AddFireModuleButton.TabIndex = 1
        '
        'FireIDTextBox
        '
        Me.FireIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "FireID", True))
        Me.FireIDTextBox.Location = New System.Drawing.Point(138, 40)
        Me.FireIDTextBox.Name = "FireIDTextBox"
        Me.FireIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.FireIDTextBox.TabIndex = 2
        '
        'SuppressionLabel
        '
        Me.SuppressionLabel.Text = "Water supply / suppression appliances"
        Me.SuppressionLabel.AutoSize = False
        Me.SuppressionLabel.Location = New System.Drawing.Point(10, 10)
        Me.SuppressionLabel.Name = "SuppressionLabel"
        Me.SuppressionLabel.Size = New System.Drawing.Size(200, 20)
        Me.SuppressionLabel.TabIndex = 0
        '
        'Fire_water_supplyComboBox
        '
        Me.Fire_water_supplyComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "fire_water_supply", True))
        Me.Fire_water_supplyComboBox.FormattingEnabled = True
        Me.Fire_water_supplyComboBox.Items.AddRange(New Object() {"HYDRANT", "TANK_WATER", "WATER_TENDER_SHUTTLE", "DRAFT", "NURSE_OTHER_APPARATUS", "SUPPLY_FROM_FIRE_BOAT", "FOAM_ADDITIVE", "NONE"})
        Me.Fire_water_supplyComboBox.Location = New System.Drawing.Point(218, 10)
        Me.Fire_water_supplyComboBox.Name = "Fire_water_supplyComboBox"
        Me.Fire_water_supplyComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_water_supplyComboBox.TabIndex = 1
        '
        'FireSuppressionApplianceCheckedListBox
        '
        Me.FireSuppressionApplianceCheckedListBox.CheckOnClick = True
        Me.FireSuppressionApplianceCheckedListBox.FormattingEnabled = True
        Me.FireSuppressionApplianceCheckedListBox.Items.AddRange(New Object() {"BOOSTER_LINE", "SMALL_DIAMETER_HOSELINE", "MEDIUM_DIAMETER_HOSELINE", "LARGE_DIAMETER_HOSELINE", "MASTER_STREAM", "ELEVATED_MASTER_STREAM", "FIRE_EXTINGUISHER", "OTHER"})
        Me.FireSuppressionApplianceCheckedListBox.Location = New System.Drawing.Point(10, 10)
        Me.FireSuppressionApplianceCheckedListBox.Name = "FireSuppressionApplianceCheckedListBox"
        Me.FireSuppressionApplianceCheckedListBox.Size = New System.Drawing.Size(300, 130)
        Me.FireSuppressionApplianceCheckedListBox.TabIndex = 0
        '
        'Fire_suppression_applianceTextBox
        '
        Me.Fire_suppression_applianceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "fire_suppression_appliance", True))
        Me.Fire_suppression_applianceTextBox.Location = New System.Drawing.Point(318, 10)
        Me.Fire_suppression_applianceTextBox.Name = "Fire_suppression_applianceTextBox"
        Me.Fire_suppression_applianceTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_applianceTextBox.TabIndex = 1
        Me.Panel1.Controls.Add(Me.FireSuppressionApplianceCheckedListBox)
        Me.Panel1.Controls.Add(Me.Fire_suppression_applianceTextBox)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(10, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(546, 150)
        Me.Panel1.TabIndex = 2
        '
        'InvestigationLabel
        '
        Me.InvestigationLabel.Text = "Investigation"
        Me.InvestigationLabel.AutoSize = False
        Me.InvestigationLabel.Location = New System.Drawing.Point(10, 196)
        Me.InvestigationLabel.Name = "InvestigationLabel"
        Me.InvestigationLabel.Size = New System.Drawing.Size(200, 20)
        Me.InvestigationLabel.TabIndex = 3
        '
        'Fire_investigation_needComboBox
        '
        Me.Fire_investigation_needComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "fire_investigation_need", True))
        Me.Fire_investigation_needComboBox.FormattingEnabled = True
        Me.Fire_investigation_needComboBox.Items.AddRange(New Object() {"YES", "NO", "NOT_EVALUATED", "NOT_APPLICABLE"})
        Me.Fire_investigation_needComboBox.Location = New System.Drawing.Point(218, 196)
        Me.Fire_investigation_needComboBox.Name = "Fire_investigation_needComboBox"
        Me.Fire_investigation_needComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_investigation_needComboBox.TabIndex = 4
        '
        'Fire_investigation_typeLabel
        '
        Me.Fire_investigation_typeLabel.Text = "Investigation type"
        Me.Fire_investigation_typeLabel.AutoSize = False
        Me.Fire_investigation_typeLabel.Location = New System.Drawing.Point(10, 10)
        Me.Fire_investigation_typeLabel.Name = "Fire_investigation_typeLabel"
        Me.Fire_investigation_typeLabel.Size = New System.Drawing.Size(200, 20)
        Me.Fire_investigation_typeLabel.TabIndex = 0
        '
        'FireInvestigationTypeCheckedListBox
        '
        Me.FireInvestigationTypeCheckedListBox.CheckOnClick = True
        Me.FireInvestigationTypeCheckedListBox.FormattingEnabled = True
        Me.FireInvestigationTypeCheckedListBox.Items.AddRange(New Object() {"INVESTIGATED_ON_SCENE_RESOURCE", "INVESTIGATED_BY_FIRE_MARSHAL", "INVESTIGATED_BY_LAW_ENFORCEMENT", "INVESTIGATED_BY_INSURANCE", "NONE", "OTHER"})
        Me.FireInvestigationTypeCheckedListBox.Location = New System.Drawing.Point(218, 10)
        Me.FireInvestigationTypeCheckedListBox.Name = "FireInvestigationTypeCheckedListBox"
        Me.FireInvestigationTypeCheckedListBox.Size = New System.Drawing.Size(300, 130)
        Me.FireInvestigationTypeCheckedListBox.TabIndex = 1
        '
        'Fire_investigation_typeTextBox
        '
        Me.Fire_investigation_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "fire_investigation_type", True))
        Me.Fire_investigation_typeTextBox.Location = New System.Drawing.Point(526, 10)
        Me.Fire_investigation_typeTextBox.Name = "Fire_investigation_typeTextBox"
        Me.Fire_investigation_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_investigation_typeTextBox.TabIndex = 2
        Me.Panel2.Controls.Add(Me.Fire_investigation_typeLabel)
        Me.Panel2.Controls.Add(Me.FireInvestigationTypeCheckedListBox)
        Me.Panel2.Controls.Add(Me.Fire_investigation_typeTextBox)
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(10, 226)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(754, 150)
        Me.Panel2.TabIndex = 5
        '
        'OutsideFiresLabel
        '
        Me.OutsideFiresLabel.Text = "OUTSIDE FIRE"
        Me.OutsideFiresLabel.AutoSize = False
        Me.OutsideFiresLabel.Location = New System.Drawing.Point(10, 382)
        Me.OutsideFiresLabel.Name = "OutsideFiresLabel"
        Me.OutsideFiresLabel.Size = New System.Drawing.Size(200, 20)
        Me.OutsideFiresLabel.TabIndex = 6
        '
        'Outside_fire_causeComboBox
        '
        Me.Outside_fire_causeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "outside_fire_cause", True))
        Me.Outside_fire_causeComboBox.FormattingEnabled = True
        Me.Outside_fire_causeComboBox.Items.AddRange(New Object() {"ACCIDENTAL", "INTENTIONAL", "NATURAL", "UNDETERMINED", "UNDER_INVESTIGATION"})
        Me.Outside_fire_causeComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Outside_fire_causeComboBox.Name = "Outside_fire_causeComboBox"
        Me.Outside_fire_causeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Outside_fire_causeComboBox.TabIndex = 0
        '
        'Outside_fire_acres_burnedNumericUpDown
        '
        Me.Outside_fire_acres_burnedNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_fireBindingSource, "outside_fire_acres_burned", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Outside_fire_acres_burnedNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Outside_fire_acres_burnedNumericUpDown.Location = New System.Drawing.Point(238, 10)
        Me.Outside_fire_acres_burnedNumericUpDown.Name = "Outside_fire_acres_burnedNumericUpDown"
        Me.Outside_fire_acres_burnedNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Outside_fire_acres_burnedNumericUpDown.TabIndex = 1
        Me.OutsideFirePanel.Controls.Add(Me.Outside_fire_causeComboBox)
        Me.OutsideFirePanel.Controls.Add(Me.Outside_fire_acres_burnedNumericUpDown)
        '
        'OutsideFirePanel
        '
        Me.OutsideFirePanel.Location = New System.Drawing.Point(10, 408)
        Me.OutsideFirePanel.Name = "OutsideFirePanel"
        Me.OutsideFirePanel.Size = New System.Drawing.Size(466, 44)
        Me.OutsideFirePanel.TabIndex = 7
        '
        'StructureFiresLabel
        '
        Me.StructureFiresLabel.Text = "STRUCTURE FIRE"
        Me.StructureFiresLabel.AutoSize = False
        Me.StructureFiresLabel.Location = New System.Drawing.Point(10, 458)
        Me.StructureFiresLabel.Name = "StructureFiresLabel"
        Me.StructureFiresLabel.Size = New System.Drawing.Size(200, 20)
        Me.StructureFiresLabel.TabIndex = 8
        '
        'Structure_arrival_conditionsComboBox
        '
        Me.Structure_arrival_conditionsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "structure_arrival_conditions", True))
        Me.Structure_arrival_conditionsComboBox.FormattingEnabled = True
        Me.Structure_arrival_conditionsComboBox.Items.AddRange(New Object() {"NO_SMOKE_FIRE_SHOWING", "SMOKE_SHOWING", "SMOKE_FIRE_SHOWING", "STRUCTURE_INVOLVED", "FULLY_INVOLVED"})
        Me.Structure_arrival_conditionsComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Structure_arrival_conditionsComboBox.Name = "Structure_arrival_conditionsComboBox"
        Me.Structure_arrival_conditionsComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Structure_arrival_conditionsComboBox.TabIndex = 0
        '
        'Structure_progression_conditionsComboBox
        '
        Me.Structure_progression_conditionsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "structure_progression_conditions", True))
        Me.Structure_progression_conditionsComboBox.FormattingEnabled = True
        Me.Structure_progression_conditionsComboBox.Items.AddRange(New Object() {"CONFINED_TO_OBJECT", "CONFINED_TO_ROOM", "CONFINED_TO_FLOOR", "CONFINED_TO_BUILDING", "BEYOND_BUILDING"})
        Me.Structure_progression_conditionsComboBox.Location = New System.Drawing.Point(238, 10)
        Me.Structure_progression_conditionsComboBox.Name = "Structure_progression_conditionsComboBox"
        Me.Structure_progression_conditionsComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Structure_progression_conditionsComboBox.TabIndex = 1
        '
        'Structure_damageComboBox
        '
        Me.Structure_damageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "structure_damage", True))
        Me.Structure_damageComboBox.FormattingEnabled = True
        Me.Structure_damageComboBox.Items.AddRange(New Object() {"NO_DAMAGE", "MINOR_DAMAGE", "MODERATE_DAMAGE", "MAJOR_DAMAGE"})
        Me.Structure_damageComboBox.Location = New System.Drawing.Point(466, 10)
        Me.Structure_damageComboBox.Name = "Structure_damageComboBox"
        Me.Structure_damageComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Structure_damageComboBox.TabIndex = 2
        '
        'Structure_floor_of_originNumericUpDown
        '
        Me.Structure_floor_of_originNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_fireBindingSource, "structure_floor_of_origin", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Structure_floor_of_originNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Structure_floor_of_originNumericUpDown.Location = New System.Drawing.Point(694, 10)
        Me.Structure_floor_of_originNumericUpDown.Name = "Structure_floor_of_originNumericUpDown"
        Me.Structure_floor_of_originNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Structure_floor_of_originNumericUpDown.TabIndex = 3
        '
        'Structure_room_of_originComboBox
        '
        Me.Structure_room_of_originComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "structure_room_of_origin", True))
        Me.Structure_room_of_originComboBox.FormattingEnabled = True
        Me.Structure_room_of_originComboBox.Location = New System.Drawing.Point(10, 40)
        Me.Structure_room_of_originComboBox.Name = "Structure_room_of_originComboBox"
        Me.Structure_room_of_originComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Structure_room_of_originComboBox.TabIndex = 4
        '
        'Structure_fire_causeComboBox
        '
        Me.Structure_fire_causeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_fireBindingSource, "structure_fire_cause", True))
        Me.Structure_fire_causeComboBox.FormattingEnabled = True
        Me.Structure_fire_causeComboBox.Items.AddRange(New Object() {"ACCIDENTAL", "INTENTIONAL", "NATURAL", "UNDETERMINED", "UNDER_INVESTIGATION"})
        Me.Structure_fire_causeComboBox.Location = New System.Drawing.Point(238, 40)
        Me.Structure_fire_causeComboBox.Name = "Structure_fire_causeComboBox"
        Me.Structure_fire_causeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Structure_fire_causeComboBox.TabIndex = 5
        Me.StructureFirePanel.Controls.Add(Me.Structure_arrival_conditionsComboBox)
        Me.StructureFirePanel.Controls.Add(Me.Structure_progression_conditionsComboBox)
        Me.StructureFirePanel.Controls.Add(Me.Structure_damageComboBox)
        Me.StructureFirePanel.Controls.Add(Me.Structure_floor_of_originNumericUpDown)
        Me.StructureFirePanel.Controls.Add(Me.Structure_room_of_originComboBox)
        Me.StructureFirePanel.Controls.Add(Me.Structure_fire_causeComboBox)
        '
        'StructureFirePanel
        '
        Me.StructureFirePanel.Location = New System.Drawing.Point(10, 484)
        Me.StructureFirePanel.Name = "StructureFirePanel"
        Me.StructureFirePanel.Size = New System.Drawing.Size(922, 74)
        Me.StructureFirePanel.TabIndex = 9
        Me.AllFiresPanel.Controls.Add(Me.SuppressionLabel)
        Me.AllFiresPanel.Controls.Add(Me.Fire_water_supplyComboBox)
        Me.AllFiresPanel.Controls.Add(Me.Panel1)
        Me.AllFiresPanel.Controls.Add(Me.InvestigationLabel)
        Me.AllFiresPanel.Controls.Add(Me.Fire_investigation_needComboBox)
        Me.AllFiresPanel.Controls.Add(Me.Panel2)
        Me.AllFiresPanel.Controls.Add(Me.OutsideFiresLabel)
        Me.AllFiresPanel.Controls.Add(Me.OutsideFirePanel)
        Me.AllFiresPanel.Controls.Add(Me.StructureFiresLabel)
        Me.AllFiresPanel.Controls.Add(Me.StructureFirePanel)
        '
        'AllFiresPanel
        '
        Me.AllFiresPanel.Location = New System.Drawing.Point(10, 74)
        Me.AllFiresPanel.Name = "AllFiresPanel"
        Me.AllFiresPanel.Size = New System.Drawing.Size(942, 574)
        Me.AllFiresPanel.TabIndex = 3
        Me.Fire.Controls.Add(Me.AllFiresHeadderPanel)
        Me.Fire.Controls.Add(Me.AddFireModuleButton)
        Me.Fire.Controls.Add(Me.FireIDTextBox)
        Me.Fire.Controls.Add(Me.AllFiresPanel)
        '
        'Fire
        '
        Me.Fire.Location = New System.Drawing.Point(10, 40)
        Me.Fire.Name = "Fire"
        Me.Fire.Padding = New System.Windows.Forms.Padding(3)
        Me.Fire.Text = "Fire"
        Me.Fire.UseVisualStyleBackColor = True
        Me.Fire.AutoScroll = True
        Me.Fire.Size = New System.Drawing.Size(220, 24)
        Me.Fire.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Text = "MEDICAL"
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.TabIndex = 0
        Me.MedicalHeadderPanel.Controls.Add(Me.Label1)
        '
        'MedicalHeadderPanel
        '
        Me.MedicalHeadderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MedicalHeadderPanel.Location = New System.Drawing.Point(0, 0)
        Me.MedicalHeadderPanel.Name = "MedicalHeadderPanel"
        Me.MedicalHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.MedicalHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.MedicalHeadderPanel.TabIndex = 0
        '
        'AddMedicalModuleButton
        '
        Me.AddMedicalModuleButton.Text = "Add Module"
        Me.AddMedicalModuleButton.Location = New System.Drawing.Point(10, 40)
        Me.AddMedicalModuleButton.Name = "AddMedicalModuleButton"
        Me.AddMedicalModuleButton.Size = New System.Drawing.Size(120, 28)
        Me.AddMedicalModuleButton.TabIndex = 1
        '
        'MedicalIDTextBox
        '
        Me.MedicalIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_medicalBindingSource, "MedicalID", True))
        Me.MedicalIDTextBox.Location = New System.Drawing.Point(138, 40)
        Me.MedicalIDTextBox.Name = "MedicalIDTextBox"
        Me.MedicalIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.MedicalIDTextBox.TabIndex = 2
        '
        'Patient_care_reportTextBox
        '
        Me.Patient_care_reportTextBox.Multiline = True
        Me.Patient_care_reportTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Patient_care_reportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_medicalBindingSource, "patient_care_report", True))
        Me.Patient_care_reportTextBox.Location = New System.Drawing.Point(10, 10)
        Me.Patient_care_reportTextBox.Name = "Patient_care_reportTextBox"
        Me.Patient_care_reportTextBox.Size = New System.Drawing.Size(440, 60)
        Me.Patient_care_reportTextBox.TabIndex = 0
        '
        'Patient_evaluation_careComboBox
        '
        Me.Patient_evaluation_careComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_medicalBindingSource, "patient_evaluation_care", True))
        Me.Patient_evaluation_careComboBox.FormattingEnabled = True
        Me.Patient_evaluation_careComboBox.Items.AddRange(New Object() {"PATIENT_EVALUATED_CARE_PROVIDED", "PATIENT_EVALUATED_NO_CARE_REQUIRED", "PATIENT_REFUSED_EVALUATION_CARE", "PATIENT_DEAD_ON_ARRIVAL"})
        Me.Patient_evaluation_careComboBox.Location = New System.Drawing.Point(458, 10)
        Me.Patient_evaluation_careComboBox.Name = "Patient_evaluation_careComboBox"
        Me.Patient_evaluation_careComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Patient_evaluation_careComboBox.TabIndex = 1
        '
        'Patient_improved_statusComboBox
        '
        Me.Patient_improved_statusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_medicalBindingSource, "patient_improved_status", True))
        Me.Patient_improved_statusComboBox.FormattingEnabled = True
        Me.Patient_improved_statusComboBox.Items.AddRange(New Object() {"IMPROVED", "UNCHANGED", "WORSE"})
        Me.Patient_improved_statusComboBox.Location = New System.Drawing.Point(686, 10)
        Me.Patient_improved_statusComboBox.Name = "Patient_improved_statusComboBox"
        Me.Patient_improved_statusComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Patient_improved_statusComboBox.TabIndex = 2
        '
        'Medical_dispositionComboBox
        '
        Me.Medical_dispositionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_medicalBindingSource, "medical_disposition", True))
        Me.Medical_dispositionComboBox.FormattingEnabled = True
        Me.Medical_dispositionComboBox.Items.AddRange(New Object() {"TRANSPORTED", "PATIENT_REFUSED", "NO_PATIENT_FOUND", "DEAD_ON_SCENE", "TREATED_RELEASED"})
        Me.Medical_dispositionComboBox.Location = New System.Drawing.Point(10, 76)
        Me.Medical_dispositionComboBox.Name = "Medical_dispositionComboBox"
        Me.Medical_dispositionComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Medical_dispositionComboBox.TabIndex = 3
        Me.MedicalPanel.Controls.Add(Me.Patient_care_reportTextBox)
        Me.MedicalPanel.Controls.Add(Me.Patient_evaluation_careComboBox)
        Me.MedicalPanel.Controls.Add(Me.Patient_improved_statusComboBox)
        Me.MedicalPanel.Controls.Add(Me.Medical_dispositionComboBox)
        '
        'MedicalPanel
        '
        Me.MedicalPanel.Location = New System.Drawing.Point(10, 74)
        Me.MedicalPanel.Name = "MedicalPanel"
        Me.MedicalPanel.Size = New System.Drawing.Size(914, 110)
        Me.MedicalPanel.TabIndex = 3
        Me.Medical.Controls.Add(Me.MedicalHeadderPanel)
        Me.Medical.Controls.Add(Me.AddMedicalModuleButton)
        Me.Medical.Controls.Add(Me.MedicalIDTextBox)
        Me.Medical.Controls.Add(Me.MedicalPanel)
        '
        'Medical
        '
        Me.Medical.Location = New System.Drawing.Point(238, 40)
        Me.Medical.Name = "Medical"
        Me.Medical.Padding = New System.Windows.Forms.Padding(3)
        Me.Medical.Text = "Medical"
        Me.Medical.UseVisualStyleBackColor = True
        Me.Medical.AutoScroll = True
        Me.Medical.Size = New System.Drawing.Size(220, 24)
        Me.Medical.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Text = "HAZ-MAT"
        Me.Label7.AutoSize = False
        Me.Label7.Location = New System.Drawing.Point(10, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 20)
        Me.Label7.TabIndex = 0
        Me.HazardsHeaderPanel.Controls.Add(Me.Label7)
        '
        'HazardsHeaderPanel
        '
        Me.HazardsHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HazardsHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HazardsHeaderPanel.Name = "HazardsHeaderPanel"
        Me.HazardsHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.HazardsHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.HazardsHeaderPanel.TabIndex = 0
        '
        'AddHazMatModuleButton
        '
        Me.AddHazMatModuleButton.Text = "Add Module"
        Me.AddHazMatModuleButton.Location = New System.Drawing.Point(10, 40)
        Me.AddHazMatModuleButton.Name = "AddHazMatModuleButton"
        Me.AddHazMatModuleButton.Size = New System.Drawing.Size(120, 28)
        Me.AddHazMatModuleButton.TabIndex = 1
        '
        'HazardIDTextBox
        '
        Me.HazardIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "HazardID", True))
        Me.HazardIDTextBox.Location = New System.Drawing.Point(138, 40)
        Me.HazardIDTextBox.Name = "HazardIDTextBox"
        Me.HazardIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.HazardIDTextBox.TabIndex = 2
        '
        'Hazsit_dispositionComboBox
        '
        Me.Hazsit_dispositionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "hazsit_disposition", True))
        Me.Hazsit_dispositionComboBox.FormattingEnabled = True
        Me.Hazsit_dispositionComboBox.Items.AddRange(New Object() {"RELEASE_CONTAINED", "NO_RELEASE", "RELEASE_NOT_CONTAINED"})
        Me.Hazsit_dispositionComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Hazsit_dispositionComboBox.Name = "Hazsit_dispositionComboBox"
        Me.Hazsit_dispositionComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Hazsit_dispositionComboBox.TabIndex = 0
        '
        'Hazsit_evacuatedNumericUpDown
        '
        Me.Hazsit_evacuatedNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_hazardBindingSource, "hazsit_evacuated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Hazsit_evacuatedNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Hazsit_evacuatedNumericUpDown.Location = New System.Drawing.Point(238, 10)
        Me.Hazsit_evacuatedNumericUpDown.Name = "Hazsit_evacuatedNumericUpDown"
        Me.Hazsit_evacuatedNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Hazsit_evacuatedNumericUpDown.TabIndex = 1
        '
        'Chemical_release_occurredCheckBox
        '
        Me.Chemical_release_occurredCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_hazardBindingSource, "chemical_release_occurred", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Chemical_release_occurredCheckBox.Text = "Chemical release occurred"
        Me.Chemical_release_occurredCheckBox.Location = New System.Drawing.Point(466, 10)
        Me.Chemical_release_occurredCheckBox.Name = "Chemical_release_occurredCheckBox"
        Me.Chemical_release_occurredCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_release_occurredCheckBox.TabIndex = 2
        '
        'Chemical_nameTextBox
        '
        Me.Chemical_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "chemical_name", True))
        Me.Chemical_nameTextBox.Location = New System.Drawing.Point(10, 10)
        Me.Chemical_nameTextBox.Name = "Chemical_nameTextBox"
        Me.Chemical_nameTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_nameTextBox.TabIndex = 0
        '
        'Chemical_dot_classComboBox
        '
        Me.Chemical_dot_classComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "chemical_dot_class", True))
        Me.Chemical_dot_classComboBox.FormattingEnabled = True
        Me.Chemical_dot_classComboBox.Location = New System.Drawing.Point(238, 10)
        Me.Chemical_dot_classComboBox.Name = "Chemical_dot_classComboBox"
        Me.Chemical_dot_classComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_dot_classComboBox.TabIndex = 1
        '
        'Chemical_physical_stateComboBox
        '
        Me.Chemical_physical_stateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "chemical_physical_state", True))
        Me.Chemical_physical_stateComboBox.FormattingEnabled = True
        Me.Chemical_physical_stateComboBox.Location = New System.Drawing.Point(466, 10)
        Me.Chemical_physical_stateComboBox.Name = "Chemical_physical_stateComboBox"
        Me.Chemical_physical_stateComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_physical_stateComboBox.TabIndex = 2
        '
        'Chemical_amount_estNumericUpDown
        '
        Me.Chemical_amount_estNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_hazardBindingSource, "chemical_amount_est", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Chemical_amount_estNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Chemical_amount_estNumericUpDown.DecimalPlaces = 2
        Me.Chemical_amount_estNumericUpDown.Location = New System.Drawing.Point(694, 10)
        Me.Chemical_amount_estNumericUpDown.Name = "Chemical_amount_estNumericUpDown"
        Me.Chemical_amount_estNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_amount_estNumericUpDown.TabIndex = 3
        '
        'Chemical_amount_est_unitsComboBox
        '
        Me.Chemical_amount_est_unitsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "chemical_amount_est_units", True))
        Me.Chemical_amount_est_unitsComboBox.FormattingEnabled = True
        Me.Chemical_amount_est_unitsComboBox.Location = New System.Drawing.Point(10, 40)
        Me.Chemical_amount_est_unitsComboBox.Name = "Chemical_amount_est_unitsComboBox"
        Me.Chemical_amount_est_unitsComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_amount_est_unitsComboBox.TabIndex = 4
        '
        'Chemical_release_intoComboBox
        '
        Me.Chemical_release_intoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "chemical_release_into", True))
        Me.Chemical_release_intoComboBox.FormattingEnabled = True
        Me.Chemical_release_intoComboBox.Location = New System.Drawing.Point(238, 40)
        Me.Chemical_release_intoComboBox.Name = "Chemical_release_intoComboBox"
        Me.Chemical_release_intoComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_release_intoComboBox.TabIndex = 5
        '
        'Chemical_release_causeComboBox
        '
        Me.Chemical_release_causeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_hazardBindingSource, "chemical_release_cause", True))
        Me.Chemical_release_causeComboBox.FormattingEnabled = True
        Me.Chemical_release_causeComboBox.Location = New System.Drawing.Point(466, 40)
        Me.Chemical_release_causeComboBox.Name = "Chemical_release_causeComboBox"
        Me.Chemical_release_causeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Chemical_release_causeComboBox.TabIndex = 6
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_nameTextBox)
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_dot_classComboBox)
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_physical_stateComboBox)
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_amount_estNumericUpDown)
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_amount_est_unitsComboBox)
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_release_intoComboBox)
        Me.ChemicalReleasePanel.Controls.Add(Me.Chemical_release_causeComboBox)
        '
        'ChemicalReleasePanel
        '
        Me.ChemicalReleasePanel.Location = New System.Drawing.Point(10, 40)
        Me.ChemicalReleasePanel.Name = "ChemicalReleasePanel"
        Me.ChemicalReleasePanel.Size = New System.Drawing.Size(922, 74)
        Me.ChemicalReleasePanel.TabIndex = 3
        Me.HazardsPanel.Controls.Add(Me.Hazsit_dispositionComboBox)
        Me.HazardsPanel.Controls.Add(Me.Hazsit_evacuatedNumericUpDown)
        Me.HazardsPanel.Controls.Add(Me.Chemical_release_occurredCheckBox)
        Me.HazardsPanel.Controls.Add(Me.ChemicalReleasePanel)
        '
        'HazardsPanel
        '
        Me.HazardsPanel.Location = New System.Drawing.Point(10, 74)
        Me.HazardsPanel.Name = "HazardsPanel"
        Me.HazardsPanel.Size = New System.Drawing.Size(942, 130)
        Me.HazardsPanel.TabIndex = 3
        Me.Hazards.Controls.Add(Me.HazardsHeaderPanel)
        Me.Hazards.Controls.Add(Me.AddHazMatModuleButton)
        Me.Hazards.Controls.Add(Me.HazardIDTextBox)
        Me.Hazards.Controls.Add(Me.HazardsPanel)
        '
        'Hazards
        '
        Me.Hazards.Location = New System.Drawing.Point(466, 40)
        Me.Hazards.Name = "Hazards"
        Me.Hazards.Padding = New System.Windows.Forms.Padding(3)
        Me.Hazards.Text = "Haz-Mat"
        Me.Hazards.UseVisualStyleBackColor = True
        Me.Hazards.AutoScroll = True
        Me.Hazards.Size = New System.Drawing.Size(220, 24)
        Me.Hazards.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.Text = "EMERGING HAZARDS"
        Me.Label13.AutoSize = False
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 20)
        Me.Label13.TabIndex = 0
        Me.EmergingHazzardsHeadderPanel.Controls.Add(Me.Label13)
        '
        'EmergingHazzardsHeadderPanel
        '
        Me.EmergingHazzardsHeadderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.EmergingHazzardsHeadderPanel.Location = New System.Drawing.Point(0, 0)
        Me.EmergingHazzardsHeadderPanel.Name = "EmergingHazzardsHeadderPanel"
        Me.EmergingHazzardsHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.EmergingHazzardsHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.EmergingHazzardsHeadderPanel.TabIndex = 0
        '
        'AddEmergingHazardsButton
        '
        Me.AddEmergingHazardsButton.Text = "Add Module"
        Me.AddEmergingHazardsButton.Location = New System.Drawing.Point(10, 40)
        Me.AddEmergingHazardsButton.Name = "AddEmergingHazardsButton"
        Me.AddEmergingHazardsButton.Size = New System.Drawing.Size(120, 28)
        Me.AddEmergingHazardsButton.TabIndex = 1
        '
        'EmergingHazardIDTextBox
        '
        Me.EmergingHazardIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "EmergingHazzardID", True))
        Me.EmergingHazardIDTextBox.Location = New System.Drawing.Point(138, 40)
        Me.EmergingHazardIDTextBox.Name = "EmergingHazardIDTextBox"
        Me.EmergingHazardIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.EmergingHazardIDTextBox.TabIndex = 2
        '
        'Elec_categoryTextBox
        '
        Me.Elec_categoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "elec_category", True))
        Me.Elec_categoryTextBox.Location = New System.Drawing.Point(10, 10)
        Me.Elec_categoryTextBox.Name = "Elec_categoryTextBox"
        Me.Elec_categoryTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_categoryTextBox.TabIndex = 0
        '
        'Elec_typeTextBox
        '
        Me.Elec_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "elec_type", True))
        Me.Elec_typeTextBox.Location = New System.Drawing.Point(238, 10)
        Me.Elec_typeTextBox.Name = "Elec_typeTextBox"
        Me.Elec_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_typeTextBox.TabIndex = 1
        '
        'Elec_subtypeLabel
        '
        Me.Elec_subtypeLabel.Text = "Electric hazard (right click to pick)"
        Me.Elec_subtypeLabel.AutoSize = False
        Me.Elec_subtypeLabel.Location = New System.Drawing.Point(466, 10)
        Me.Elec_subtypeLabel.Name = "Elec_subtypeLabel"
        Me.Elec_subtypeLabel.Size = New System.Drawing.Size(200, 20)
        Me.Elec_subtypeLabel.TabIndex = 2
        '
        'Elec_subtypeTextBox
        '
        Me.Elec_subtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "elec_subtype", True))
        Me.Elec_subtypeTextBox.Location = New System.Drawing.Point(674, 10)
        Me.Elec_subtypeTextBox.Name = "Elec_subtypeTextBox"
        Me.Elec_subtypeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_subtypeTextBox.TabIndex = 3
        Me.ElectTypePanel.Controls.Add(Me.Elec_categoryTextBox)
        Me.ElectTypePanel.Controls.Add(Me.Elec_typeTextBox)
        Me.ElectTypePanel.Controls.Add(Me.Elec_subtypeLabel)
        Me.ElectTypePanel.Controls.Add(Me.Elec_subtypeTextBox)
        '
        'ElectTypePanel
        '
        Me.ElectTypePanel.ContextMenuStrip = Me.EmergingHazardContextMenuStrip
        Me.ElectTypePanel.Location = New System.Drawing.Point(10, 10)
        Me.ElectTypePanel.Name = "ElectTypePanel"
        Me.ElectTypePanel.Size = New System.Drawing.Size(902, 44)
        Me.ElectTypePanel.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Text = "Electric hazard"
        Me.Label16.AutoSize = False
        Me.Label16.Location = New System.Drawing.Point(10, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 20)
        Me.Label16.TabIndex = 0
        '
        'Elec_targetComboBox
        '
        Me.Elec_targetComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "elec_target", True))
        Me.Elec_targetComboBox.FormattingEnabled = True
        Me.Elec_targetComboBox.Location = New System.Drawing.Point(218, 10)
        Me.Elec_targetComboBox.Name = "Elec_targetComboBox"
        Me.Elec_targetComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_targetComboBox.TabIndex = 1
        '
        'Elec_suppressComboBox
        '
        Me.Elec_suppressComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "elec_suppress", True))
        Me.Elec_suppressComboBox.FormattingEnabled = True
        Me.Elec_suppressComboBox.Location = New System.Drawing.Point(446, 10)
        Me.Elec_suppressComboBox.Name = "Elec_suppressComboBox"
        Me.Elec_suppressComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_suppressComboBox.TabIndex = 2
        '
        'Elec_reignitionCheckBox
        '
        Me.Elec_reignitionCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_emerging_hazardBindingSource, "elec_reignition", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Elec_reignitionCheckBox.Text = "Reignition"
        Me.Elec_reignitionCheckBox.Location = New System.Drawing.Point(674, 10)
        Me.Elec_reignitionCheckBox.Name = "Elec_reignitionCheckBox"
        Me.Elec_reignitionCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_reignitionCheckBox.TabIndex = 3
        '
        'Elec_vehicle_statusLabel
        '
        Me.Elec_vehicle_statusLabel.Text = "Vehicle"
        Me.Elec_vehicle_statusLabel.AutoSize = False
        Me.Elec_vehicle_statusLabel.Location = New System.Drawing.Point(10, 40)
        Me.Elec_vehicle_statusLabel.Name = "Elec_vehicle_statusLabel"
        Me.Elec_vehicle_statusLabel.Size = New System.Drawing.Size(200, 20)
        Me.Elec_vehicle_statusLabel.TabIndex = 4
        '
        'Elec_vehicle_statusCheckBox
        '
        Me.Elec_vehicle_statusCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_emerging_hazardBindingSource, "elec_vehicle_status", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Elec_vehicle_statusCheckBox.Text = "Vehicle status"
        Me.Elec_vehicle_statusCheckBox.Location = New System.Drawing.Point(218, 40)
        Me.Elec_vehicle_statusCheckBox.Name = "Elec_vehicle_statusCheckBox"
        Me.Elec_vehicle_statusCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Elec_vehicle_statusCheckBox.TabIndex = 5
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Elec_targetComboBox)
        Me.Panel5.Controls.Add(Me.Elec_suppressComboBox)
        Me.Panel5.Controls.Add(Me.Elec_reignitionCheckBox)
        Me.Panel5.Controls.Add(Me.Elec_vehicle_statusLabel)
        Me.Panel5.Controls.Add(Me.Elec_vehicle_statusCheckBox)
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(10, 60)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(902, 74)
        Me.Panel5.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.Text = "Power generation"
        Me.Label17.AutoSize = False
        Me.Label17.Location = New System.Drawing.Point(10, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 20)
        Me.Label17.TabIndex = 0
        '
        'Powergen_hardware_typeComboBox
        '
        Me.Powergen_hardware_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "powergen_hardware_type", True))
        Me.Powergen_hardware_typeComboBox.FormattingEnabled = True
        Me.Powergen_hardware_typeComboBox.Location = New System.Drawing.Point(218, 10)
        Me.Powergen_hardware_typeComboBox.Name = "Powergen_hardware_typeComboBox"
        Me.Powergen_hardware_typeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Powergen_hardware_typeComboBox.TabIndex = 1
        '
        'Powergen_pv_typeComboBox
        '
        Me.Powergen_pv_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "powergen_pv_type", True))
        Me.Powergen_pv_typeComboBox.FormattingEnabled = True
        Me.Powergen_pv_typeComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Powergen_pv_typeComboBox.Name = "Powergen_pv_typeComboBox"
        Me.Powergen_pv_typeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Powergen_pv_typeComboBox.TabIndex = 0
        '
        'Powergen_pv_ignitionComboBox
        '
        Me.Powergen_pv_ignitionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "powergen_pv_ignition", True))
        Me.Powergen_pv_ignitionComboBox.FormattingEnabled = True
        Me.Powergen_pv_ignitionComboBox.Location = New System.Drawing.Point(238, 10)
        Me.Powergen_pv_ignitionComboBox.Name = "Powergen_pv_ignitionComboBox"
        Me.Powergen_pv_ignitionComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Powergen_pv_ignitionComboBox.TabIndex = 1
        Me.PV_Panel.Controls.Add(Me.Powergen_pv_typeComboBox)
        Me.PV_Panel.Controls.Add(Me.Powergen_pv_ignitionComboBox)
        '
        'PV_Panel
        '
        Me.PV_Panel.Location = New System.Drawing.Point(10, 40)
        Me.PV_Panel.Name = "PV_Panel"
        Me.PV_Panel.Size = New System.Drawing.Size(466, 44)
        Me.PV_Panel.TabIndex = 2
        Me.PowerGenerationPanel.Controls.Add(Me.Label17)
        Me.PowerGenerationPanel.Controls.Add(Me.Powergen_hardware_typeComboBox)
        Me.PowerGenerationPanel.Controls.Add(Me.PV_Panel)
        '
        'PowerGenerationPanel
        '
        Me.PowerGenerationPanel.Location = New System.Drawing.Point(10, 140)
        Me.PowerGenerationPanel.Name = "PowerGenerationPanel"
        Me.PowerGenerationPanel.Size = New System.Drawing.Size(486, 100)
        Me.PowerGenerationPanel.TabIndex = 2
        '
        'Csst_ignition_sourceCheckBox
        '
        Me.Csst_ignition_sourceCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_emerging_hazardBindingSource, "csst_ignition_source", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Csst_ignition_sourceCheckBox.Text = "CSST ignition source"
        Me.Csst_ignition_sourceCheckBox.Location = New System.Drawing.Point(10, 10)
        Me.Csst_ignition_sourceCheckBox.Name = "Csst_ignition_sourceCheckBox"
        Me.Csst_ignition_sourceCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Csst_ignition_sourceCheckBox.TabIndex = 0
        '
        'Csst_lightningComboBox
        '
        Me.Csst_lightningComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "csst_lightning", True))
        Me.Csst_lightningComboBox.FormattingEnabled = True
        Me.Csst_lightningComboBox.Location = New System.Drawing.Point(238, 10)
        Me.Csst_lightningComboBox.Name = "Csst_lightningComboBox"
        Me.Csst_lightningComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Csst_lightningComboBox.TabIndex = 1
        '
        'Csst_groundedComboBox
        '
        Me.Csst_groundedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_emerging_hazardBindingSource, "csst_grounded", True))
        Me.Csst_groundedComboBox.FormattingEnabled = True
        Me.Csst_groundedComboBox.Location = New System.Drawing.Point(466, 10)
        Me.Csst_groundedComboBox.Name = "Csst_groundedComboBox"
        Me.Csst_groundedComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Csst_groundedComboBox.TabIndex = 2
        Me.BatteryPanel.Controls.Add(Me.Csst_ignition_sourceCheckBox)
        Me.BatteryPanel.Controls.Add(Me.Csst_lightningComboBox)
        Me.BatteryPanel.Controls.Add(Me.Csst_groundedComboBox)
        '
        'BatteryPanel
        '
        Me.BatteryPanel.Location = New System.Drawing.Point(10, 246)
        Me.BatteryPanel.Name = "BatteryPanel"
        Me.BatteryPanel.Size = New System.Drawing.Size(694, 44)
        Me.BatteryPanel.TabIndex = 3
        Me.EmergingHazardsPanel.Controls.Add(Me.ElectTypePanel)
        Me.EmergingHazardsPanel.Controls.Add(Me.Panel5)
        Me.EmergingHazardsPanel.Controls.Add(Me.PowerGenerationPanel)
        Me.EmergingHazardsPanel.Controls.Add(Me.BatteryPanel)
        '
        'EmergingHazardsPanel
        '
        Me.EmergingHazardsPanel.Location = New System.Drawing.Point(10, 74)
        Me.EmergingHazardsPanel.Name = "EmergingHazardsPanel"
        Me.EmergingHazardsPanel.Size = New System.Drawing.Size(922, 306)
        Me.EmergingHazardsPanel.TabIndex = 3
        Me.Emerging_Hazards.Controls.Add(Me.EmergingHazzardsHeadderPanel)
        Me.Emerging_Hazards.Controls.Add(Me.AddEmergingHazardsButton)
        Me.Emerging_Hazards.Controls.Add(Me.EmergingHazardIDTextBox)
        Me.Emerging_Hazards.Controls.Add(Me.EmergingHazardsPanel)
        '
        'Emerging_Hazards
        '
        Me.Emerging_Hazards.Location = New System.Drawing.Point(694, 40)
        Me.Emerging_Hazards.Name = "Emerging_Hazards"
        Me.Emerging_Hazards.Padding = New System.Windows.Forms.Padding(3)
        Me.Emerging_Hazards.Text = "Emerging Hazards"
        Me.Emerging_Hazards.UseVisualStyleBackColor = True
        Me.Emerging_Hazards.AutoScroll = True
        Me.Emerging_Hazards.Size = New System.Drawing.Size(220, 24)
        Me.Emerging_Hazards.TabIndex = 7
        '
        'AddFireAlarmModuleButton
        '
        Me.AddFireAlarmModuleButton.Text = "Add Module"
        Me.AddFireAlarmModuleButton.Location = New System.Drawing.Point(10, 10)
        Me.AddFireAlarmModuleButton.Name = "AddFireAlarmModuleButton"
        Me.AddFireAlarmModuleButton.Size = New System.Drawing.Size(120, 28)
        Me.AddFireAlarmModuleButton.TabIndex = 0
        '
        'RiskIDTextBox
        '
        Me.RiskIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "RiskID", True))
        Me.RiskIDTextBox.Location = New System.Drawing.Point(138, 10)
        Me.RiskIDTextBox.Name = "RiskIDTextBox"
        Me.RiskIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.RiskIDTextBox.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.Text = "SMOKE ALARM"
        Me.Label18.AutoSize = False
        Me.Label18.Location = New System.Drawing.Point(10, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 20)
        Me.Label18.TabIndex = 0
        Me.SmokeAlarmHeadderPanel.Controls.Add(Me.Label18)
        '
        'SmokeAlarmHeadderPanel
        '
        Me.SmokeAlarmHeadderPanel.Location = New System.Drawing.Point(10, 10)
        Me.SmokeAlarmHeadderPanel.Name = "SmokeAlarmHeadderPanel"
        Me.SmokeAlarmHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.SmokeAlarmHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.SmokeAlarmHeadderPanel.TabIndex = 0
        '
        'Smoke_alarm_presenceComboBox
        '
        Me.Smoke_alarm_presenceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "smoke_alarm_presence", True))
        Me.Smoke_alarm_presenceComboBox.FormattingEnabled = True
        Me.Smoke_alarm_presenceComboBox.Items.AddRange(New Object() {"PRESENT", "NOT_PRESENT", "UNKNOWN"})
        Me.Smoke_alarm_presenceComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Smoke_alarm_presenceComboBox.Name = "Smoke_alarm_presenceComboBox"
        Me.Smoke_alarm_presenceComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Smoke_alarm_presenceComboBox.TabIndex = 0
        '
        'SmokeAlarmTypeCheckedListBox
        '
        Me.SmokeAlarmTypeCheckedListBox.CheckOnClick = True
        Me.SmokeAlarmTypeCheckedListBox.FormattingEnabled = True
        Me.SmokeAlarmTypeCheckedListBox.Items.AddRange(New Object() {"HARDWIRED", "BATTERY", "HARDWIRED_WITH_BATTERY", "PLUG_IN", "WIRELESS", "OTHER"})
        Me.SmokeAlarmTypeCheckedListBox.Location = New System.Drawing.Point(10, 10)
        Me.SmokeAlarmTypeCheckedListBox.Name = "SmokeAlarmTypeCheckedListBox"
        Me.SmokeAlarmTypeCheckedListBox.Size = New System.Drawing.Size(300, 130)
        Me.SmokeAlarmTypeCheckedListBox.TabIndex = 0
        '
        'Smoke_alarm_typeTextBox
        '
        Me.Smoke_alarm_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "smoke_alarm_type", True))
        Me.Smoke_alarm_typeTextBox.Location = New System.Drawing.Point(318, 10)
        Me.Smoke_alarm_typeTextBox.Name = "Smoke_alarm_typeTextBox"
        Me.Smoke_alarm_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Smoke_alarm_typeTextBox.TabIndex = 1
        '
        'Smoke_alarm_workingCheckBox
        '
        Me.Smoke_alarm_workingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_risk_reductionBindingSource, "smoke_alarm_working", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Smoke_alarm_workingCheckBox.Text = "Working"
        Me.Smoke_alarm_workingCheckBox.Location = New System.Drawing.Point(546, 10)
        Me.Smoke_alarm_workingCheckBox.Name = "Smoke_alarm_workingCheckBox"
        Me.Smoke_alarm_workingCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Smoke_alarm_workingCheckBox.TabIndex = 2
        '
        'Smoke_alarm_operationComboBox
        '
        Me.Smoke_alarm_operationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "smoke_alarm_operation", True))
        Me.Smoke_alarm_operationComboBox.FormattingEnabled = True
        Me.Smoke_alarm_operationComboBox.Location = New System.Drawing.Point(10, 146)
        Me.Smoke_alarm_operationComboBox.Name = "Smoke_alarm_operationComboBox"
        Me.Smoke_alarm_operationComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Smoke_alarm_operationComboBox.TabIndex = 3
        '
        'Smoke_alarm_operation_failLabel
        '
        Me.Smoke_alarm_operation_failLabel.Text = "Failure"
        Me.Smoke_alarm_operation_failLabel.AutoSize = False
        Me.Smoke_alarm_operation_failLabel.Location = New System.Drawing.Point(238, 146)
        Me.Smoke_alarm_operation_failLabel.Name = "Smoke_alarm_operation_failLabel"
        Me.Smoke_alarm_operation_failLabel.Size = New System.Drawing.Size(200, 20)
        Me.Smoke_alarm_operation_failLabel.TabIndex = 4
        '
        'Smoke_alarm_operation_failComboBox
        '
        Me.Smoke_alarm_operation_failComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "smoke_alarm_operation_fail", True))
        Me.Smoke_alarm_operation_failComboBox.FormattingEnabled = True
        Me.Smoke_alarm_operation_failComboBox.Location = New System.Drawing.Point(446, 146)
        Me.Smoke_alarm_operation_failComboBox.Name = "Smoke_alarm_operation_failComboBox"
        Me.Smoke_alarm_operation_failComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Smoke_alarm_operation_failComboBox.TabIndex = 5
        '
        'Smoke_alarm_operation_actionLabel
        '
        Me.Smoke_alarm_operation_actionLabel.Text = "Occupant action"
        Me.Smoke_alarm_operation_actionLabel.AutoSize = False
        Me.Smoke_alarm_operation_actionLabel.Location = New System.Drawing.Point(674, 146)
        Me.Smoke_alarm_operation_actionLabel.Name = "Smoke_alarm_operation_actionLabel"
        Me.Smoke_alarm_operation_actionLabel.Size = New System.Drawing.Size(200, 20)
        Me.Smoke_alarm_operation_actionLabel.TabIndex = 6
        '
        'Smoke_alarm_operation_actionComboBox
        '
        Me.Smoke_alarm_operation_actionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "smoke_alarm_operation_action", True))
        Me.Smoke_alarm_operation_actionComboBox.FormattingEnabled = True
        Me.Smoke_alarm_operation_actionComboBox.Location = New System.Drawing.Point(10, 176)
        Me.Smoke_alarm_operation_actionComboBox.Name = "Smoke_alarm_operation_actionComboBox"
        Me.Smoke_alarm_operation_actionComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Smoke_alarm_operation_actionComboBox.TabIndex = 7
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.SmokeAlarmTypeCheckedListBox)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_typeTextBox)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_workingCheckBox)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_operationComboBox)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_operation_failLabel)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_operation_failComboBox)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_operation_actionLabel)
        Me.SmokeAlarmPresentPanel.Controls.Add(Me.Smoke_alarm_operation_actionComboBox)
        '
        'SmokeAlarmPresentPanel
        '
        Me.SmokeAlarmPresentPanel.Location = New System.Drawing.Point(10, 40)
        Me.SmokeAlarmPresentPanel.Name = "SmokeAlarmPresentPanel"
        Me.SmokeAlarmPresentPanel.Size = New System.Drawing.Size(882, 210)
        Me.SmokeAlarmPresentPanel.TabIndex = 1
        Me.SmokeAlarmPanel.Controls.Add(Me.Smoke_alarm_presenceComboBox)
        Me.SmokeAlarmPanel.Controls.Add(Me.SmokeAlarmPresentPanel)
        '
        'SmokeAlarmPanel
        '
        Me.SmokeAlarmPanel.Location = New System.Drawing.Point(10, 46)
        Me.SmokeAlarmPanel.Name = "SmokeAlarmPanel"
        Me.SmokeAlarmPanel.Size = New System.Drawing.Size(902, 266)
        Me.SmokeAlarmPanel.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Text = "FIRE ALARM"
        Me.Label19.AutoSize = False
        Me.Label19.Location = New System.Drawing.Point(10, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 20)
        Me.Label19.TabIndex = 0
        Me.FireAlarmHeadderPanel.Controls.Add(Me.Label19)
        '
        'FireAlarmHeadderPanel
        '
        Me.FireAlarmHeadderPanel.Location = New System.Drawing.Point(10, 318)
        Me.FireAlarmHeadderPanel.Name = "FireAlarmHeadderPanel"
        Me.FireAlarmHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.FireAlarmHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.FireAlarmHeadderPanel.TabIndex = 2
        '
        'Fire_alarm_presenceComboBox
        '
        Me.Fire_alarm_presenceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_alarm_presence", True))
        Me.Fire_alarm_presenceComboBox.FormattingEnabled = True
        Me.Fire_alarm_presenceComboBox.Items.AddRange(New Object() {"PRESENT", "NOT_PRESENT", "UNKNOWN"})
        Me.Fire_alarm_presenceComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Fire_alarm_presenceComboBox.Name = "Fire_alarm_presenceComboBox"
        Me.Fire_alarm_presenceComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_alarm_presenceComboBox.TabIndex = 0
        '
        'Fire_alarm_typeComboBox
        '
        Me.Fire_alarm_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_alarm_type", True))
        Me.Fire_alarm_typeComboBox.FormattingEnabled = True
        Me.Fire_alarm_typeComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Fire_alarm_typeComboBox.Name = "Fire_alarm_typeComboBox"
        Me.Fire_alarm_typeComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_alarm_typeComboBox.TabIndex = 0
        '
        'Fire_alarm_operationComboBox
        '
        Me.Fire_alarm_operationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_alarm_operation", True))
        Me.Fire_alarm_operationComboBox.FormattingEnabled = True
        Me.Fire_alarm_operationComboBox.Location = New System.Drawing.Point(238, 10)
        Me.Fire_alarm_operationComboBox.Name = "Fire_alarm_operationComboBox"
        Me.Fire_alarm_operationComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_alarm_operationComboBox.TabIndex = 1
        Me.FireAlarmPresentPanel.Controls.Add(Me.Fire_alarm_typeComboBox)
        Me.FireAlarmPresentPanel.Controls.Add(Me.Fire_alarm_operationComboBox)
        '
        'FireAlarmPresentPanel
        '
        Me.FireAlarmPresentPanel.Location = New System.Drawing.Point(10, 40)
        Me.FireAlarmPresentPanel.Name = "FireAlarmPresentPanel"
        Me.FireAlarmPresentPanel.Size = New System.Drawing.Size(466, 44)
        Me.FireAlarmPresentPanel.TabIndex = 1
        Me.FireAlarmPanel.Controls.Add(Me.Fire_alarm_presenceComboBox)
        Me.FireAlarmPanel.Controls.Add(Me.FireAlarmPresentPanel)
        '
        'FireAlarmPanel
        '
        Me.FireAlarmPanel.Location = New System.Drawing.Point(10, 354)
        Me.FireAlarmPanel.Name = "FireAlarmPanel"
        Me.FireAlarmPanel.Size = New System.Drawing.Size(486, 100)
        Me.FireAlarmPanel.TabIndex = 3
        '
        'Label48
        '
        Me.Label48.Text = "OTHER ALARM"
        Me.Label48.AutoSize = False
        Me.Label48.Location = New System.Drawing.Point(10, 10)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(200, 20)
        Me.Label48.TabIndex = 0
        Me.OtherAlarmHeadderPanel.Controls.Add(Me.Label48)
        '
        'OtherAlarmHeadderPanel
        '
        Me.OtherAlarmHeadderPanel.Location = New System.Drawing.Point(10, 460)
        Me.OtherAlarmHeadderPanel.Name = "OtherAlarmHeadderPanel"
        Me.OtherAlarmHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.OtherAlarmHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.OtherAlarmHeadderPanel.TabIndex = 4
        '
        'Other_alarm_presenceComboBox
        '
        Me.Other_alarm_presenceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "other_alarm_presence", True))
        Me.Other_alarm_presenceComboBox.FormattingEnabled = True
        Me.Other_alarm_presenceComboBox.Items.AddRange(New Object() {"PRESENT", "NOT_PRESENT", "UNKNOWN"})
        Me.Other_alarm_presenceComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Other_alarm_presenceComboBox.Name = "Other_alarm_presenceComboBox"
        Me.Other_alarm_presenceComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Other_alarm_presenceComboBox.TabIndex = 0
        '
        'OtherAlarmTypeLabel
        '
        Me.OtherAlarmTypeLabel.Text = "Other alarm type"
        Me.OtherAlarmTypeLabel.AutoSize = False
        Me.OtherAlarmTypeLabel.Location = New System.Drawing.Point(10, 10)
        Me.OtherAlarmTypeLabel.Name = "OtherAlarmTypeLabel"
        Me.OtherAlarmTypeLabel.Size = New System.Drawing.Size(200, 20)
        Me.OtherAlarmTypeLabel.TabIndex = 0
        '
        'OtherAlarmTypeCheckedListBox
        '
        Me.OtherAlarmTypeCheckedListBox.CheckOnClick = True
        Me.OtherAlarmTypeCheckedListBox.FormattingEnabled = True
        Me.OtherAlarmTypeCheckedListBox.Items.AddRange(New Object() {"CARBON_MONOXIDE", "HEAT_DETECTOR", "NATURAL_GAS", "OTHER"})
        Me.OtherAlarmTypeCheckedListBox.Location = New System.Drawing.Point(218, 10)
        Me.OtherAlarmTypeCheckedListBox.Name = "OtherAlarmTypeCheckedListBox"
        Me.OtherAlarmTypeCheckedListBox.Size = New System.Drawing.Size(300, 130)
        Me.OtherAlarmTypeCheckedListBox.TabIndex = 1
        '
        'Other_alarm_typeTextBox
        '
        Me.Other_alarm_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "other_alarm_type", True))
        Me.Other_alarm_typeTextBox.Location = New System.Drawing.Point(526, 10)
        Me.Other_alarm_typeTextBox.Name = "Other_alarm_typeTextBox"
        Me.Other_alarm_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Other_alarm_typeTextBox.TabIndex = 2
        Me.OtherAlarmPresentPanel.Controls.Add(Me.OtherAlarmTypeLabel)
        Me.OtherAlarmPresentPanel.Controls.Add(Me.OtherAlarmTypeCheckedListBox)
        Me.OtherAlarmPresentPanel.Controls.Add(Me.Other_alarm_typeTextBox)
        '
        'OtherAlarmPresentPanel
        '
        Me.OtherAlarmPresentPanel.Location = New System.Drawing.Point(10, 40)
        Me.OtherAlarmPresentPanel.Name = "OtherAlarmPresentPanel"
        Me.OtherAlarmPresentPanel.Size = New System.Drawing.Size(754, 150)
        Me.OtherAlarmPresentPanel.TabIndex = 1
        Me.OtherAlarmPanel.Controls.Add(Me.Other_alarm_presenceComboBox)
        Me.OtherAlarmPanel.Controls.Add(Me.OtherAlarmPresentPanel)
        '
        'OtherAlarmPanel
        '
        Me.OtherAlarmPanel.Location = New System.Drawing.Point(10, 496)
        Me.OtherAlarmPanel.Name = "OtherAlarmPanel"
        Me.OtherAlarmPanel.Size = New System.Drawing.Size(774, 206)
        Me.OtherAlarmPanel.TabIndex = 5
        Me.RiskReductionFlowLayoutPanel.Controls.Add(Me.SmokeAlarmHeadderPanel)
        Me.RiskReductionFlowLayoutPanel.Controls.Add(Me.SmokeAlarmPanel)
        Me.RiskReductionFlowLayoutPanel.Controls.Add(Me.FireAlarmHeadderPanel)
        Me.RiskReductionFlowLayoutPanel.Controls.Add(Me.FireAlarmPanel)
        Me.RiskReductionFlowLayoutPanel.Controls.Add(Me.OtherAlarmHeadderPanel)
        Me.RiskReductionFlowLayoutPanel.Controls.Add(Me.OtherAlarmPanel)
        '
        'RiskReductionFlowLayoutPanel
        '
        Me.RiskReductionFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiskReductionFlowLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.RiskReductionFlowLayoutPanel.Name = "RiskReductionFlowLayoutPanel"
        Me.RiskReductionFlowLayoutPanel.Size = New System.Drawing.Size(800, 400)
        Me.RiskReductionFlowLayoutPanel.TabIndex = 2
        Me.Fire_Alarm.Controls.Add(Me.RiskReductionFlowLayoutPanel)
        Me.Fire_Alarm.Controls.Add(Me.AddFireAlarmModuleButton)
        Me.Fire_Alarm.Controls.Add(Me.RiskIDTextBox)
        '
        'Fire_Alarm
        '
        Me.Fire_Alarm.Location = New System.Drawing.Point(10, 70)
        Me.Fire_Alarm.Name = "Fire_Alarm"
        Me.Fire_Alarm.Padding = New System.Windows.Forms.Padding(3)
        Me.Fire_Alarm.Text = "Fire Alarm"
        Me.Fire_Alarm.UseVisualStyleBackColor = True
        Me.Fire_Alarm.AutoScroll = True
        Me.Fire_Alarm.Size = New System.Drawing.Size(220, 24)
        Me.Fire_Alarm.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.Text = "AUTOMATIC SUPPRESSION"
        Me.Label20.AutoSize = False
        Me.Label20.Location = New System.Drawing.Point(10, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(200, 20)
        Me.Label20.TabIndex = 0
        Me.AutomaticSuppressionHeadderPanel.Controls.Add(Me.Label20)
        '
        'AutomaticSuppressionHeadderPanel
        '
        Me.AutomaticSuppressionHeadderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AutomaticSuppressionHeadderPanel.Location = New System.Drawing.Point(0, 0)
        Me.AutomaticSuppressionHeadderPanel.Name = "AutomaticSuppressionHeadderPanel"
        Me.AutomaticSuppressionHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.AutomaticSuppressionHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.AutomaticSuppressionHeadderPanel.TabIndex = 0
        '
        'AddFireSuppressionButton
        '
        Me.AddFireSuppressionButton.Text = "Add Module"
        Me.AddFireSuppressionButton.Location = New System.Drawing.Point(10, 40)
        Me.AddFireSuppressionButton.Name = "AddFireSuppressionButton"
        Me.AddFireSuppressionButton.Size = New System.Drawing.Size(120, 28)
        Me.AddFireSuppressionButton.TabIndex = 1
        '
        'Fire_suppression_presenceComboBox
        '
        Me.Fire_suppression_presenceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_suppression_presence", True))
        Me.Fire_suppression_presenceComboBox.FormattingEnabled = True
        Me.Fire_suppression_presenceComboBox.Items.AddRange(New Object() {"PRESENT", "NOT_PRESENT", "UNKNOWN"})
        Me.Fire_suppression_presenceComboBox.Location = New System.Drawing.Point(10, 10)
        Me.Fire_suppression_presenceComboBox.Name = "Fire_suppression_presenceComboBox"
        Me.Fire_suppression_presenceComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_presenceComboBox.TabIndex = 0
        '
        'FireSuppressionTypeCheckedListBox
        '
        Me.FireSuppressionTypeCheckedListBox.CheckOnClick = True
        Me.FireSuppressionTypeCheckedListBox.FormattingEnabled = True
        Me.FireSuppressionTypeCheckedListBox.Items.AddRange(New Object() {"WET_PIPE_SPRINKLER", "DRY_PIPE_SPRINKLER", "PRE_ACTION_SPRINKLER", "DELUGE_SPRINKLER", "FOAM", "DRY_CHEMICAL", "CLEAN_AGENT", "CARBON_DIOXIDE", "WATER_MIST", "OTHER"})
        Me.FireSuppressionTypeCheckedListBox.Location = New System.Drawing.Point(10, 10)
        Me.FireSuppressionTypeCheckedListBox.Name = "FireSuppressionTypeCheckedListBox"
        Me.FireSuppressionTypeCheckedListBox.Size = New System.Drawing.Size(300, 130)
        Me.FireSuppressionTypeCheckedListBox.TabIndex = 0
        '
        'Fire_suppression_typeTextBox
        '
        Me.Fire_suppression_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_suppression_type", True))
        Me.Fire_suppression_typeTextBox.Location = New System.Drawing.Point(318, 10)
        Me.Fire_suppression_typeTextBox.Name = "Fire_suppression_typeTextBox"
        Me.Fire_suppression_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_typeTextBox.TabIndex = 1
        '
        'Fire_suppression_full_partialComboBox
        '
        Me.Fire_suppression_full_partialComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_suppression_full_partial", True))
        Me.Fire_suppression_full_partialComboBox.FormattingEnabled = True
        Me.Fire_suppression_full_partialComboBox.Location = New System.Drawing.Point(546, 10)
        Me.Fire_suppression_full_partialComboBox.Name = "Fire_suppression_full_partialComboBox"
        Me.Fire_suppression_full_partialComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_full_partialComboBox.TabIndex = 2
        '
        'Fire_suppression_operationComboBox
        '
        Me.Fire_suppression_operationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_suppression_operation", True))
        Me.Fire_suppression_operationComboBox.FormattingEnabled = True
        Me.Fire_suppression_operationComboBox.Location = New System.Drawing.Point(10, 146)
        Me.Fire_suppression_operationComboBox.Name = "Fire_suppression_operationComboBox"
        Me.Fire_suppression_operationComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_operationComboBox.TabIndex = 3
        '
        'Fire_suppression_operation_sprinklerNumericUpDown
        '
        Me.Fire_suppression_operation_sprinklerNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_risk_reductionBindingSource, "fire_suppression_operation_sprinkler", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Fire_suppression_operation_sprinklerNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Fire_suppression_operation_sprinklerNumericUpDown.Location = New System.Drawing.Point(238, 146)
        Me.Fire_suppression_operation_sprinklerNumericUpDown.Name = "Fire_suppression_operation_sprinklerNumericUpDown"
        Me.Fire_suppression_operation_sprinklerNumericUpDown.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_operation_sprinklerNumericUpDown.TabIndex = 4
        '
        'Fire_suppression_operation_failureLabel
        '
        Me.Fire_suppression_operation_failureLabel.Text = "Failure"
        Me.Fire_suppression_operation_failureLabel.AutoSize = False
        Me.Fire_suppression_operation_failureLabel.Location = New System.Drawing.Point(466, 146)
        Me.Fire_suppression_operation_failureLabel.Name = "Fire_suppression_operation_failureLabel"
        Me.Fire_suppression_operation_failureLabel.Size = New System.Drawing.Size(200, 20)
        Me.Fire_suppression_operation_failureLabel.TabIndex = 5
        '
        'Fire_suppression_operation_failureComboBox
        '
        Me.Fire_suppression_operation_failureComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "fire_suppression_operation_failure", True))
        Me.Fire_suppression_operation_failureComboBox.FormattingEnabled = True
        Me.Fire_suppression_operation_failureComboBox.Location = New System.Drawing.Point(674, 146)
        Me.Fire_suppression_operation_failureComboBox.Name = "Fire_suppression_operation_failureComboBox"
        Me.Fire_suppression_operation_failureComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Fire_suppression_operation_failureComboBox.TabIndex = 6
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.FireSuppressionTypeCheckedListBox)
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.Fire_suppression_typeTextBox)
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.Fire_suppression_full_partialComboBox)
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.Fire_suppression_operationComboBox)
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.Fire_suppression_operation_sprinklerNumericUpDown)
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.Fire_suppression_operation_failureLabel)
        Me.AutomaticSuppressionDetailsPanel.Controls.Add(Me.Fire_suppression_operation_failureComboBox)
        '
        'AutomaticSuppressionDetailsPanel
        '
        Me.AutomaticSuppressionDetailsPanel.Location = New System.Drawing.Point(10, 40)
        Me.AutomaticSuppressionDetailsPanel.Name = "AutomaticSuppressionDetailsPanel"
        Me.AutomaticSuppressionDetailsPanel.Size = New System.Drawing.Size(902, 180)
        Me.AutomaticSuppressionDetailsPanel.TabIndex = 1
        '
        'Cooking_fire_suppression_presenceComboBox
        '
        Me.Cooking_fire_suppression_presenceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "cooking_fire_suppression_presence", True))
        Me.Cooking_fire_suppression_presenceComboBox.FormattingEnabled = True
        Me.Cooking_fire_suppression_presenceComboBox.Items.AddRange(New Object() {"PRESENT", "NOT_PRESENT", "UNKNOWN"})
        Me.Cooking_fire_suppression_presenceComboBox.Location = New System.Drawing.Point(10, 226)
        Me.Cooking_fire_suppression_presenceComboBox.Name = "Cooking_fire_suppression_presenceComboBox"
        Me.Cooking_fire_suppression_presenceComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Cooking_fire_suppression_presenceComboBox.TabIndex = 2
        '
        'Cooking_fire_suppression_typeLabel
        '
        Me.Cooking_fire_suppression_typeLabel.Text = "Cooking suppression type"
        Me.Cooking_fire_suppression_typeLabel.AutoSize = False
        Me.Cooking_fire_suppression_typeLabel.Location = New System.Drawing.Point(10, 10)
        Me.Cooking_fire_suppression_typeLabel.Name = "Cooking_fire_suppression_typeLabel"
        Me.Cooking_fire_suppression_typeLabel.Size = New System.Drawing.Size(200, 20)
        Me.Cooking_fire_suppression_typeLabel.TabIndex = 0
        '
        'CookingFireSuppressionTypeCheckedListBox
        '
        Me.CookingFireSuppressionTypeCheckedListBox.CheckOnClick = True
        Me.CookingFireSuppressionTypeCheckedListBox.FormattingEnabled = True
        Me.CookingFireSuppressionTypeCheckedListBox.Items.AddRange(New Object() {"WET_CHEMICAL", "DRY_CHEMICAL", "WATER_MIST", "OTHER"})
        Me.CookingFireSuppressionTypeCheckedListBox.Location = New System.Drawing.Point(218, 10)
        Me.CookingFireSuppressionTypeCheckedListBox.Name = "CookingFireSuppressionTypeCheckedListBox"
        Me.CookingFireSuppressionTypeCheckedListBox.Size = New System.Drawing.Size(300, 130)
        Me.CookingFireSuppressionTypeCheckedListBox.TabIndex = 1
        '
        'Cooking_fire_suppression_typeTextBox
        '
        Me.Cooking_fire_suppression_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_risk_reductionBindingSource, "cooking_fire_suppression_type", True))
        Me.Cooking_fire_suppression_typeTextBox.Location = New System.Drawing.Point(526, 10)
        Me.Cooking_fire_suppression_typeTextBox.Name = "Cooking_fire_suppression_typeTextBox"
        Me.Cooking_fire_suppression_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Cooking_fire_suppression_typeTextBox.TabIndex = 2
        Me.CookingFireSuppressionPanel.Controls.Add(Me.Cooking_fire_suppression_typeLabel)
        Me.CookingFireSuppressionPanel.Controls.Add(Me.CookingFireSuppressionTypeCheckedListBox)
        Me.CookingFireSuppressionPanel.Controls.Add(Me.Cooking_fire_suppression_typeTextBox)
        '
        'CookingFireSuppressionPanel
        '
        Me.CookingFireSuppressionPanel.Location = New System.Drawing.Point(10, 256)
        Me.CookingFireSuppressionPanel.Name = "CookingFireSuppressionPanel"
        Me.CookingFireSuppressionPanel.Size = New System.Drawing.Size(754, 150)
        Me.CookingFireSuppressionPanel.TabIndex = 3
        Me.AutomaticSuppressionPanel.Controls.Add(Me.Fire_suppression_presenceComboBox)
        Me.AutomaticSuppressionPanel.Controls.Add(Me.AutomaticSuppressionDetailsPanel)
        Me.AutomaticSuppressionPanel.Controls.Add(Me.Cooking_fire_suppression_presenceComboBox)
        Me.AutomaticSuppressionPanel.Controls.Add(Me.CookingFireSuppressionPanel)
        '
        'AutomaticSuppressionPanel
        '
        Me.AutomaticSuppressionPanel.Location = New System.Drawing.Point(10, 74)
        Me.AutomaticSuppressionPanel.Name = "AutomaticSuppressionPanel"
        Me.AutomaticSuppressionPanel.Size = New System.Drawing.Size(922, 422)
        Me.AutomaticSuppressionPanel.TabIndex = 2
        Me.Automatic_Suppression.Controls.Add(Me.AutomaticSuppressionHeadderPanel)
        Me.Automatic_Suppression.Controls.Add(Me.AddFireSuppressionButton)
        Me.Automatic_Suppression.Controls.Add(Me.AutomaticSuppressionPanel)
        '
        'Automatic_Suppression
        '
        Me.Automatic_Suppression.Location = New System.Drawing.Point(238, 70)
        Me.Automatic_Suppression.Name = "Automatic_Suppression"
        Me.Automatic_Suppression.Padding = New System.Windows.Forms.Padding(3)
        Me.Automatic_Suppression.Text = "Automatic Suppression"
        Me.Automatic_Suppression.UseVisualStyleBackColor = True
        Me.Automatic_Suppression.AutoScroll = True
        Me.Automatic_Suppression.Size = New System.Drawing.Size(220, 24)
        Me.Automatic_Suppression.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.Text = "UNITS (right click)"
        Me.Label21.AutoSize = False
        Me.Label21.Location = New System.Drawing.Point(10, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 20)
        Me.Label21.TabIndex = 0
        Me.Panel3.Controls.Add(Me.Label21)
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.Size = New System.Drawing.Size(900, 30)
        Me.Panel3.TabIndex = 0
        '
        'NERIS_mod_unit_responseDataGridView
        '
        Me.NERIS_mod_unit_responseDataGridView.AllowUserToAddRows = False
        Me.NERIS_mod_unit_responseDataGridView.AllowUserToDeleteRows = False
        Me.NERIS_mod_unit_responseDataGridView.AutoGenerateColumns = False
        Me.NERIS_mod_unit_responseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NERIS_mod_unit_responseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn4, Me.time_at_patient, Me.time_enroute_hospital, Me.time_arrived_hospital, Me.time_transfer_to_facility, Me.time_transfer_to_agency, Me.hospital_destination, Me.Column2})
        Me.NERIS_mod_unit_responseDataGridView.DataSource = Me.NERIS_mod_unit_responseBindingSource
        Me.NERIS_mod_unit_responseDataGridView.ReadOnly = True
        Me.NERIS_mod_unit_responseDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NERIS_mod_unit_responseDataGridView.ContextMenuStrip = Me.ApparatusContextMenuStrip
        Me.NERIS_mod_unit_responseDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NERIS_mod_unit_responseDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.NERIS_mod_unit_responseDataGridView.Name = "NERIS_mod_unit_responseDataGridView"
        Me.NERIS_mod_unit_responseDataGridView.Size = New System.Drawing.Size(800, 400)
        Me.NERIS_mod_unit_responseDataGridView.TabIndex = 1
        Me.Response_Times.Controls.Add(Me.NERIS_mod_unit_responseDataGridView)
        Me.Response_Times.Controls.Add(Me.Panel3)
        '
        'Response_Times
        '
        Me.Response_Times.Location = New System.Drawing.Point(466, 70)
        Me.Response_Times.Name = "Response_Times"
        Me.Response_Times.Padding = New System.Windows.Forms.Padding(3)
        Me.Response_Times.Text = "Units"
        Me.Response_Times.UseVisualStyleBackColor = True
        Me.Response_Times.AutoScroll = True
        Me.Response_Times.Size = New System.Drawing.Size(220, 24)
        Me.Response_Times.TabIndex = 10
        '
        'Label32
        '
        Me.Label32.Text = "LOCATION USE"
        Me.Label32.AutoSize = False
        Me.Label32.Location = New System.Drawing.Point(10, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(200, 20)
        Me.Label32.TabIndex = 0
        Me.LocationUseHeadderPanel.Controls.Add(Me.Label32)
        '
        'LocationUseHeadderPanel
        '
        Me.LocationUseHeadderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.LocationUseHeadderPanel.Location = New System.Drawing.Point(0, 0)
        Me.LocationUseHeadderPanel.Name = "LocationUseHeadderPanel"
        Me.LocationUseHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.LocationUseHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.LocationUseHeadderPanel.TabIndex = 0
        '
        'AddLocationUseModuleButton
        '
        Me.AddLocationUseModuleButton.Text = "Add Module"
        Me.AddLocationUseModuleButton.Location = New System.Drawing.Point(10, 40)
        Me.AddLocationUseModuleButton.Name = "AddLocationUseModuleButton"
        Me.AddLocationUseModuleButton.Size = New System.Drawing.Size(120, 28)
        Me.AddLocationUseModuleButton.TabIndex = 1
        '
        'LocationUseIDTextBox
        '
        Me.LocationUseIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_location_useBindingSource, "LocationUseID", True))
        Me.LocationUseIDTextBox.Location = New System.Drawing.Point(138, 40)
        Me.LocationUseIDTextBox.Name = "LocationUseIDTextBox"
        Me.LocationUseIDTextBox.Size = New System.Drawing.Size(220, 24)
        Me.LocationUseIDTextBox.TabIndex = 2
        '
        'Use_typeTextBox
        '
        Me.Use_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_location_useBindingSource, "use_type", True))
        Me.Use_typeTextBox.Location = New System.Drawing.Point(10, 10)
        Me.Use_typeTextBox.Name = "Use_typeTextBox"
        Me.Use_typeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_typeTextBox.TabIndex = 0
        '
        'Use_subtypeTextBox
        '
        Me.Use_subtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_location_useBindingSource, "use_subtype", True))
        Me.Use_subtypeTextBox.Location = New System.Drawing.Point(238, 10)
        Me.Use_subtypeTextBox.Name = "Use_subtypeTextBox"
        Me.Use_subtypeTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_subtypeTextBox.TabIndex = 1
        '
        'Use_statusCheckBox
        '
        Me.Use_statusCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_location_useBindingSource, "use_status", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Use_statusCheckBox.Text = "In use"
        Me.Use_statusCheckBox.Location = New System.Drawing.Point(466, 10)
        Me.Use_statusCheckBox.Name = "Use_statusCheckBox"
        Me.Use_statusCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_statusCheckBox.TabIndex = 2
        '
        'Use_intendedCheckBox
        '
        Me.Use_intendedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_location_useBindingSource, "use_intended", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Use_intendedCheckBox.Text = "Used as intended"
        Me.Use_intendedCheckBox.Location = New System.Drawing.Point(694, 10)
        Me.Use_intendedCheckBox.Name = "Use_intendedCheckBox"
        Me.Use_intendedCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_intendedCheckBox.TabIndex = 3
        '
        'NotUsedReasonLabel
        '
        Me.NotUsedReasonLabel.Text = "Not used reason"
        Me.NotUsedReasonLabel.AutoSize = False
        Me.NotUsedReasonLabel.Location = New System.Drawing.Point(10, 40)
        Me.NotUsedReasonLabel.Name = "NotUsedReasonLabel"
        Me.NotUsedReasonLabel.Size = New System.Drawing.Size(200, 20)
        Me.NotUsedReasonLabel.TabIndex = 4
        '
        'Use_vacancyComboBox
        '
        Me.Use_vacancyComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_location_useBindingSource, "use_vacancy", True))
        Me.Use_vacancyComboBox.FormattingEnabled = True
        Me.Use_vacancyComboBox.Items.AddRange(New Object() {"VACANT", "UNDER_CONSTRUCTION", "IDLE", "UNKNOWN"})
        Me.Use_vacancyComboBox.Location = New System.Drawing.Point(218, 40)
        Me.Use_vacancyComboBox.Name = "Use_vacancyComboBox"
        Me.Use_vacancyComboBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_vacancyComboBox.TabIndex = 5
        '
        'Use_secondaryCheckBox
        '
        Me.Use_secondaryCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_location_useBindingSource, "use_secondary", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Use_secondaryCheckBox.Text = "Secondary use"
        Me.Use_secondaryCheckBox.Location = New System.Drawing.Point(446, 40)
        Me.Use_secondaryCheckBox.Name = "Use_secondaryCheckBox"
        Me.Use_secondaryCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_secondaryCheckBox.TabIndex = 6
        '
        'Use_type_secondaryLabel
        '
        Me.Use_type_secondaryLabel.Text = "Secondary type"
        Me.Use_type_secondaryLabel.AutoSize = False
        Me.Use_type_secondaryLabel.Location = New System.Drawing.Point(674, 40)
        Me.Use_type_secondaryLabel.Name = "Use_type_secondaryLabel"
        Me.Use_type_secondaryLabel.Size = New System.Drawing.Size(200, 20)
        Me.Use_type_secondaryLabel.TabIndex = 7
        '
        'Use_type_secondaryTextBox
        '
        Me.Use_type_secondaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_location_useBindingSource, "use_type_secondary", True))
        Me.Use_type_secondaryTextBox.Location = New System.Drawing.Point(10, 70)
        Me.Use_type_secondaryTextBox.Name = "Use_type_secondaryTextBox"
        Me.Use_type_secondaryTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_type_secondaryTextBox.TabIndex = 8
        '
        'Use_subtype_secondaryLabel
        '
        Me.Use_subtype_secondaryLabel.Text = "Secondary subtype"
        Me.Use_subtype_secondaryLabel.AutoSize = False
        Me.Use_subtype_secondaryLabel.Location = New System.Drawing.Point(238, 70)
        Me.Use_subtype_secondaryLabel.Name = "Use_subtype_secondaryLabel"
        Me.Use_subtype_secondaryLabel.Size = New System.Drawing.Size(200, 20)
        Me.Use_subtype_secondaryLabel.TabIndex = 9
        '
        'Use_subtype_secondaryTextBox
        '
        Me.Use_subtype_secondaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_location_useBindingSource, "use_subtype_secondary", True))
        Me.Use_subtype_secondaryTextBox.Location = New System.Drawing.Point(446, 70)
        Me.Use_subtype_secondaryTextBox.Name = "Use_subtype_secondaryTextBox"
        Me.Use_subtype_secondaryTextBox.Size = New System.Drawing.Size(220, 24)
        Me.Use_subtype_secondaryTextBox.TabIndex = 10
        Me.LocationUsePanel.Controls.Add(Me.Use_typeTextBox)
        Me.LocationUsePanel.Controls.Add(Me.Use_subtypeTextBox)
        Me.LocationUsePanel.Controls.Add(Me.Use_statusCheckBox)
        Me.LocationUsePanel.Controls.Add(Me.Use_intendedCheckBox)
        Me.LocationUsePanel.Controls.Add(Me.NotUsedReasonLabel)
        Me.LocationUsePanel.Controls.Add(Me.Use_vacancyComboBox)
        Me.LocationUsePanel.Controls.Add(Me.Use_secondaryCheckBox)
        Me.LocationUsePanel.Controls.Add(Me.Use_type_secondaryLabel)
        Me.LocationUsePanel.Controls.Add(Me.Use_type_secondaryTextBox)
        Me.LocationUsePanel.Controls.Add(Me.Use_subtype_secondaryLabel)
        Me.LocationUsePanel.Controls.Add(Me.Use_subtype_secondaryTextBox)
        '
        'LocationUsePanel
        '
        Me.LocationUsePanel.Location = New System.Drawing.Point(10, 74)
        Me.LocationUsePanel.Name = "LocationUsePanel"
        Me.LocationUsePanel.Size = New System.Drawing.Size(922, 104)
        Me.LocationUsePanel.TabIndex = 3
        Me.Location_Use.Controls.Add(Me.LocationUseHeadderPanel)
        Me.Location_Use.Controls.Add(Me.AddLocationUseModuleButton)
        Me.Location_Use.Controls.Add(Me.LocationUseIDTextBox)
        Me.Location_Use.Controls.Add(Me.LocationUsePanel)
        '
        'Location_Use
        '
        Me.Location_Use.Location = New System.Drawing.Point(694, 70)
        Me.Location_Use.Name = "Location_Use"
        Me.Location_Use.Padding = New System.Windows.Forms.Padding(3)
        Me.Location_Use.Text = "Location Use"
        Me.Location_Use.UseVisualStyleBackColor = True
        Me.Location_Use.AutoScroll = True
        Me.Location_Use.Size = New System.Drawing.Size(220, 24)
        Me.Location_Use.TabIndex = 11
        '
        'Label33
        '
        Me.Label33.Text = "CASUALTIES (right click)"
        Me.Label33.AutoSize = False
        Me.Label33.Location = New System.Drawing.Point(10, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(200, 20)
        Me.Label33.TabIndex = 0
        Me.CasualtiesHeadderPanel.Controls.Add(Me.Label33)
        '
        'CasualtiesHeadderPanel
        '
        Me.CasualtiesHeadderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CasualtiesHeadderPanel.Location = New System.Drawing.Point(0, 0)
        Me.CasualtiesHeadderPanel.Name = "CasualtiesHeadderPanel"
        Me.CasualtiesHeadderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.CasualtiesHeadderPanel.Size = New System.Drawing.Size(900, 30)
        Me.CasualtiesHeadderPanel.TabIndex = 0
        '
        'NERIS_mod_rescue_nonffDataGridView
        '
        Me.NERIS_mod_rescue_nonffDataGridView.AllowUserToAddRows = False
        Me.NERIS_mod_rescue_nonffDataGridView.AllowUserToDeleteRows = False
        Me.NERIS_mod_rescue_nonffDataGridView.AutoGenerateColumns = False
        Me.NERIS_mod_rescue_nonffDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NERIS_mod_rescue_nonffDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59})
        Me.NERIS_mod_rescue_nonffDataGridView.DataSource = Me.NERIS_mod_rescue_nonffBindingSource
        Me.NERIS_mod_rescue_nonffDataGridView.ReadOnly = True
        Me.NERIS_mod_rescue_nonffDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NERIS_mod_rescue_nonffDataGridView.ContextMenuStrip = Me.Civilian_CasualtiesContextMenuStrip
        Me.NERIS_mod_rescue_nonffDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NERIS_mod_rescue_nonffDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.NERIS_mod_rescue_nonffDataGridView.Name = "NERIS_mod_rescue_nonffDataGridView"
        Me.NERIS_mod_rescue_nonffDataGridView.Size = New System.Drawing.Size(800, 400)
        Me.NERIS_mod_rescue_nonffDataGridView.TabIndex = 0
        Me.Civilian.Controls.Add(Me.NERIS_mod_rescue_nonffDataGridView)
        '
        'Civilian
        '
        Me.Civilian.Location = New System.Drawing.Point(10, 10)
        Me.Civilian.Name = "Civilian"
        Me.Civilian.Padding = New System.Windows.Forms.Padding(3)
        Me.Civilian.Text = "Civilian"
        Me.Civilian.UseVisualStyleBackColor = True
        Me.Civilian.AutoScroll = True
        Me.Civilian.Size = New System.Drawing.Size(220, 24)
        Me.Civilian.TabIndex = 0
        '
        'NERIS_mod_rescue_ffDataGridView
        '
        Me.NERIS_mod_rescue_ffDataGridView.AllowUserToAddRows = False
        Me.NERIS_mod_rescue_ffDataGridView.AllowUserToDeleteRows = False
        Me.NERIS_mod_rescue_ffDataGridView.AutoGenerateColumns = False
        Me.NERIS_mod_rescue_ffDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NERIS_mod_rescue_ffDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44})
        Me.NERIS_mod_rescue_ffDataGridView.DataSource = Me.NERIS_mod_rescue_ffBindingSource
        Me.NERIS_mod_rescue_ffDataGridView.ReadOnly = True
        Me.NERIS_mod_rescue_ffDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NERIS_mod_rescue_ffDataGridView.ContextMenuStrip = Me.FF_CasialtiesContextMenuStrip
        Me.NERIS_mod_rescue_ffDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NERIS_mod_rescue_ffDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.NERIS_mod_rescue_ffDataGridView.Name = "NERIS_mod_rescue_ffDataGridView"
        Me.NERIS_mod_rescue_ffDataGridView.Size = New System.Drawing.Size(800, 400)
        Me.NERIS_mod_rescue_ffDataGridView.TabIndex = 0
        Me.Firefighter.Controls.Add(Me.NERIS_mod_rescue_ffDataGridView)
        '
        'Firefighter
        '
        Me.Firefighter.Location = New System.Drawing.Point(238, 10)
        Me.Firefighter.Name = "Firefighter"
        Me.Firefighter.Padding = New System.Windows.Forms.Padding(3)
        Me.Firefighter.Text = "Firefighter"
        Me.Firefighter.UseVisualStyleBackColor = True
        Me.Firefighter.AutoScroll = True
        Me.Firefighter.Size = New System.Drawing.Size(220, 24)
        Me.Firefighter.TabIndex = 1
        Me.CasualtiesTabControl.Controls.Add(Me.Civilian)
        Me.CasualtiesTabControl.Controls.Add(Me.Firefighter)
        '
        'CasualtiesTabControl
        '
        Me.CasualtiesTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CasualtiesTabControl.Location = New System.Drawing.Point(0, 0)
        Me.CasualtiesTabControl.Name = "CasualtiesTabControl"
        Me.CasualtiesTabControl.SelectedIndex = 0
        Me.CasualtiesTabControl.Size = New System.Drawing.Size(800, 400)
        Me.CasualtiesTabControl.TabIndex = 1
        Me.Casualties.Controls.Add(Me.CasualtiesTabControl)
        Me.Casualties.Controls.Add(Me.CasualtiesHeadderPanel)
        '
        'Casualties
        '
        Me.Casualties.Location = New System.Drawing.Point(10, 100)
        Me.Casualties.Name = "Casualties"
        Me.Casualties.Padding = New System.Windows.Forms.Padding(3)
        Me.Casualties.Text = "Casualties"
        Me.Casualties.UseVisualStyleBackColor = True
        Me.Casualties.AutoScroll = True
        Me.Casualties.Size = New System.Drawing.Size(220, 24)
        Me.Casualties.TabIndex = 12
        '
        'Label22
        '
        Me.Label22.Text = "NARRATIVE"
        Me.Label22.AutoSize = False
        Me.Label22.Location = New System.Drawing.Point(10, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(200, 20)
        Me.Label22.TabIndex = 0
        Me.Panel4.Controls.Add(Me.Label22)
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel4.Size = New System.Drawing.Size(900, 30)
        Me.Panel4.TabIndex = 0
        '
        'Incident_narrative_outcomeTextBox
        '
        Me.Incident_narrative_outcomeTextBox.Multiline = True
        Me.Incident_narrative_outcomeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Incident_narrative_outcomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_narrative_outcome", True))
        Me.Incident_narrative_outcomeTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Incident_narrative_outcomeTextBox.Location = New System.Drawing.Point(0, 0)
        Me.Incident_narrative_outcomeTextBox.Name = "Incident_narrative_outcomeTextBox"
        Me.Incident_narrative_outcomeTextBox.Size = New System.Drawing.Size(800, 400)
        Me.Incident_narrative_outcomeTextBox.TabIndex = 0
        Me.Outcome.Controls.Add(Me.Incident_narrative_outcomeTextBox)
        '
        'Outcome
        '
        Me.Outcome.Location = New System.Drawing.Point(10, 10)
        Me.Outcome.Name = "Outcome"
        Me.Outcome.Padding = New System.Windows.Forms.Padding(3)
        Me.Outcome.Text = "Outcome"
        Me.Outcome.UseVisualStyleBackColor = True
        Me.Outcome.AutoScroll = True
        Me.Outcome.Size = New System.Drawing.Size(220, 24)
        Me.Outcome.TabIndex = 0
        '
        'Incident_narrative_impedanceTextBox
        '
        Me.Incident_narrative_impedanceTextBox.Multiline = True
        Me.Incident_narrative_impedanceTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Incident_narrative_impedanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "incident_narrative_impedance", True))
        Me.Incident_narrative_impedanceTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Incident_narrative_impedanceTextBox.Location = New System.Drawing.Point(0, 0)
        Me.Incident_narrative_impedanceTextBox.Name = "Incident_narrative_impedanceTextBox"
        Me.Incident_narrative_impedanceTextBox.Size = New System.Drawing.Size(800, 400)
        Me.Incident_narrative_impedanceTextBox.TabIndex = 0
        Me.Impedance.Controls.Add(Me.Incident_narrative_impedanceTextBox)
        '
        'Impedance
        '
        Me.Impedance.Location = New System.Drawing.Point(238, 10)
        Me.Impedance.Name = "Impedance"
        Me.Impedance.Padding = New System.Windows.Forms.Padding(3)
        Me.Impedance.Text = "Impedance"
        Me.Impedance.UseVisualStyleBackColor = True
        Me.Impedance.AutoScroll = True
        Me.Impedance.Size = New System.Drawing.Size(220, 24)
        Me.Impedance.TabIndex = 1
        Me.NarrativeTabControl.Controls.Add(Me.Outcome)
        Me.NarrativeTabControl.Controls.Add(Me.Impedance)
        '
        'NarrativeTabControl
        '
        Me.NarrativeTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NarrativeTabControl.Location = New System.Drawing.Point(0, 0)
        Me.NarrativeTabControl.Name = "NarrativeTabControl"
        Me.NarrativeTabControl.SelectedIndex = 0
        Me.NarrativeTabControl.Size = New System.Drawing.Size(800, 400)
        Me.NarrativeTabControl.TabIndex = 1
        Me.Narrative.Controls.Add(Me.NarrativeTabControl)
        Me.Narrative.Controls.Add(Me.Panel4)
        '
        'Narrative
        '
        Me.Narrative.Location = New System.Drawing.Point(238, 100)
        Me.Narrative.Name = "Narrative"
        Me.Narrative.Padding = New System.Windows.Forms.Padding(3)
        Me.Narrative.Text = "Narrative"
        Me.Narrative.UseVisualStyleBackColor = True
        Me.Narrative.AutoScroll = True
        Me.Narrative.Size = New System.Drawing.Size(220, 24)
        Me.Narrative.TabIndex = 13
        '
        'Label39
        '
        Me.Label39.Text = "ATTACHMENTS (right click, drag and drop)"
        Me.Label39.AutoSize = False
        Me.Label39.Location = New System.Drawing.Point(10, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(200, 20)
        Me.Label39.TabIndex = 0
        Me.IncidentAttachmentsHeaderPanel.Controls.Add(Me.Label39)
        '
        'IncidentAttachmentsHeaderPanel
        '
        Me.IncidentAttachmentsHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.IncidentAttachmentsHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.IncidentAttachmentsHeaderPanel.Name = "IncidentAttachmentsHeaderPanel"
        Me.IncidentAttachmentsHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.IncidentAttachmentsHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.IncidentAttachmentsHeaderPanel.TabIndex = 0
        '
        'AttachmentsListBox
        '
        Me.AttachmentsListBox.FormattingEnabled = True
        Me.AttachmentsListBox.ContextMenuStrip = Me.AttachmentsContextMenuStrip
        Me.AttachmentsListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AttachmentsListBox.Location = New System.Drawing.Point(0, 0)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(800, 400)
        Me.AttachmentsListBox.TabIndex = 1
        Me.Attachments.Controls.Add(Me.AttachmentsListBox)
        Me.Attachments.Controls.Add(Me.IncidentAttachmentsHeaderPanel)
        '
        'Attachments
        '
        Me.Attachments.Location = New System.Drawing.Point(466, 100)
        Me.Attachments.Name = "Attachments"
        Me.Attachments.Padding = New System.Windows.Forms.Padding(3)
        Me.Attachments.Text = "Attachments"
        Me.Attachments.UseVisualStyleBackColor = True
        Me.Attachments.AutoScroll = True
        Me.Attachments.Size = New System.Drawing.Size(220, 24)
        Me.Attachments.TabIndex = 14
        '
        'Label40
        '
        Me.Label40.Text = "CLOSE REPORT / DISPATCH COMMENTS"
        Me.Label40.AutoSize = False
        Me.Label40.Location = New System.Drawing.Point(10, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(200, 20)
        Me.Label40.TabIndex = 0
        Me.DispatchersCommentsHeaderPanel.Controls.Add(Me.Label40)
        '
        'DispatchersCommentsHeaderPanel
        '
        Me.DispatchersCommentsHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DispatchersCommentsHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.DispatchersCommentsHeaderPanel.Name = "DispatchersCommentsHeaderPanel"
        Me.DispatchersCommentsHeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.DispatchersCommentsHeaderPanel.Size = New System.Drawing.Size(900, 30)
        Me.DispatchersCommentsHeaderPanel.TabIndex = 0
        '
        'CloseReportTextBox
        '
        Me.CloseReportTextBox.Multiline = True
        Me.CloseReportTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CloseReportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_core_mod_incidentBindingSource, "IncidentCloseReport", True))
        Me.CloseReportTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CloseReportTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CloseReportTextBox.Name = "CloseReportTextBox"
        Me.CloseReportTextBox.Size = New System.Drawing.Size(800, 400)
        Me.CloseReportTextBox.TabIndex = 1
        Me.CloseReport.Controls.Add(Me.CloseReportTextBox)
        Me.CloseReport.Controls.Add(Me.DispatchersCommentsHeaderPanel)
        '
        'CloseReport
        '
        Me.CloseReport.Location = New System.Drawing.Point(694, 100)
        Me.CloseReport.Name = "CloseReport"
        Me.CloseReport.Padding = New System.Windows.Forms.Padding(3)
        Me.CloseReport.Text = "Close Report"
        Me.CloseReport.UseVisualStyleBackColor = True
        Me.CloseReport.AutoScroll = True
        Me.CloseReport.Size = New System.Drawing.Size(220, 24)
        Me.CloseReport.TabIndex = 15
        Me.IncidentsTabControl.Controls.Add(Me.Location)
        Me.IncidentsTabControl.Controls.Add(Me.Mutual_Aid)
        Me.IncidentsTabControl.Controls.Add(Me.Attendance)
        Me.IncidentsTabControl.Controls.Add(Me.All_Calls)
        Me.IncidentsTabControl.Controls.Add(Me.Fire)
        Me.IncidentsTabControl.Controls.Add(Me.Medical)
        Me.IncidentsTabControl.Controls.Add(Me.Hazards)
        Me.IncidentsTabControl.Controls.Add(Me.Emerging_Hazards)
        Me.IncidentsTabControl.Controls.Add(Me.Fire_Alarm)
        Me.IncidentsTabControl.Controls.Add(Me.Automatic_Suppression)
        Me.IncidentsTabControl.Controls.Add(Me.Response_Times)
        Me.IncidentsTabControl.Controls.Add(Me.Location_Use)
        Me.IncidentsTabControl.Controls.Add(Me.Casualties)
        Me.IncidentsTabControl.Controls.Add(Me.Narrative)
        Me.IncidentsTabControl.Controls.Add(Me.Attachments)
        Me.IncidentsTabControl.Controls.Add(Me.CloseReport)
        '
        'IncidentsTabControl
        '
        Me.IncidentsTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IncidentsTabControl.Location = New System.Drawing.Point(0, 0)
        Me.IncidentsTabControl.Name = "IncidentsTabControl"
        Me.IncidentsTabControl.SelectedIndex = 0
        Me.IncidentsTabControl.Size = New System.Drawing.Size(800, 400)
        Me.IncidentsTabControl.TabIndex = 1
        Me.IncidentDetailsPanel.Controls.Add(Me.IncidentsTabControl)
        Me.IncidentDetailsPanel.Controls.Add(Me.IncidentPanel)
        '
        'IncidentDetailsPanel
        '
        Me.IncidentDetailsPanel.Location = New System.Drawing.Point(10, 126)
        Me.IncidentDetailsPanel.Name = "IncidentDetailsPanel"
        Me.IncidentDetailsPanel.Size = New System.Drawing.Size(300, 94)
        Me.IncidentDetailsPanel.TabIndex = 2
        Me.FlowLayoutPanel1.Controls.Add(Me.IncidentLocationHeaderPanel)
        Me.FlowLayoutPanel1.Controls.Add(Me.IncidentLocationPanel)
        Me.FlowLayoutPanel1.Controls.Add(Me.IncidentDetailsPanel)
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(800, 400)
        Me.FlowLayoutPanel1.TabIndex = 0
        Me.SplitContainer1.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        '
        'IncidentsLabel
        '
        Me.IncidentsLabel.Text = "NERIS  Incident Reports"
        Me.IncidentsLabel.AutoSize = False
        Me.IncidentsLabel.Location = New System.Drawing.Point(10, 10)
        Me.IncidentsLabel.Name = "IncidentsLabel"
        Me.IncidentsLabel.Size = New System.Drawing.Size(200, 20)
        Me.IncidentsLabel.TabIndex = 0
        '
        'PicAdd
        '
        Me.PicAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabStop = False
        Me.PicAdd.Location = New System.Drawing.Point(218, 10)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(40, 40)
        Me.PicAdd.TabIndex = 1
        '
        'lblAdd
        '
        Me.lblAdd.Text = "Add"
        Me.lblAdd.AutoSize = False
        Me.lblAdd.Location = New System.Drawing.Point(266, 10)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(200, 20)
        Me.lblAdd.TabIndex = 2
        '
        'PicSave
        '
        Me.PicSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabStop = False
        Me.PicSave.Location = New System.Drawing.Point(474, 10)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(40, 40)
        Me.PicSave.TabIndex = 3
        '
        'lblSave
        '
        Me.lblSave.Text = "Save"
        Me.lblSave.AutoSize = False
        Me.lblSave.Location = New System.Drawing.Point(522, 10)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(200, 20)
        Me.lblSave.TabIndex = 4
        '
        'PicDelete
        '
        Me.PicDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabStop = False
        Me.PicDelete.Location = New System.Drawing.Point(730, 10)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(40, 40)
        Me.PicDelete.TabIndex = 5
        '
        'lblDelete
        '
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.AutoSize = False
        Me.lblDelete.Location = New System.Drawing.Point(10, 56)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(200, 20)
        Me.lblDelete.TabIndex = 6
        '
        'PicCheckErrors
        '
        Me.PicCheckErrors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCheckErrors.Image = CType(resources.GetObject("PicCheckErrors.Image"), System.Drawing.Image)
        Me.PicCheckErrors.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCheckErrors.TabStop = False
        Me.PicCheckErrors.Location = New System.Drawing.Point(218, 56)
        Me.PicCheckErrors.Name = "PicCheckErrors"
        Me.PicCheckErrors.Size = New System.Drawing.Size(40, 40)
        Me.PicCheckErrors.TabIndex = 7
        '
        'lblCheckErrors
        '
        Me.lblCheckErrors.Text = "Check Errors"
        Me.lblCheckErrors.AutoSize = False
        Me.lblCheckErrors.Location = New System.Drawing.Point(266, 56)
        Me.lblCheckErrors.Name = "lblCheckErrors"
        Me.lblCheckErrors.Size = New System.Drawing.Size(200, 20)
        Me.lblCheckErrors.TabIndex = 8
        '
        'PicPrint
        '
        Me.PicPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabStop = False
        Me.PicPrint.Location = New System.Drawing.Point(474, 56)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(40, 40)
        Me.PicPrint.TabIndex = 9
        '
        'lblPrint
        '
        Me.lblPrint.Text = "Print"
        Me.lblPrint.AutoSize = False
        Me.lblPrint.Location = New System.Drawing.Point(522, 56)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(200, 20)
        Me.lblPrint.TabIndex = 10
        '
        'PicFind
        '
        Me.PicFind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFind.Image = CType(resources.GetObject("PicFind.Image"), System.Drawing.Image)
        Me.PicFind.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFind.TabStop = False
        Me.PicFind.Location = New System.Drawing.Point(730, 56)
        Me.PicFind.Name = "PicFind"
        Me.PicFind.Size = New System.Drawing.Size(40, 40)
        Me.PicFind.TabIndex = 11
        '
        'lblFind
        '
        Me.lblFind.Text = "Find"
        Me.lblFind.AutoSize = False
        Me.lblFind.Location = New System.Drawing.Point(10, 102)
        Me.lblFind.Name = "lblFind"
        Me.lblFind.Size = New System.Drawing.Size(200, 20)
        Me.lblFind.TabIndex = 12
        '
        'PicMapView
        '
        Me.PicMapView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMapView.Image = CType(resources.GetObject("PicMapView.Image"), System.Drawing.Image)
        Me.PicMapView.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMapView.TabStop = False
        Me.PicMapView.Location = New System.Drawing.Point(218, 102)
        Me.PicMapView.Name = "PicMapView"
        Me.PicMapView.Size = New System.Drawing.Size(40, 40)
        Me.PicMapView.TabIndex = 13
        '
        'lblMapView
        '
        Me.lblMapView.Text = "Map"
        Me.lblMapView.AutoSize = False
        Me.lblMapView.Location = New System.Drawing.Point(266, 102)
        Me.lblMapView.Name = "lblMapView"
        Me.lblMapView.Size = New System.Drawing.Size(200, 20)
        Me.lblMapView.TabIndex = 14
        '
        'PicIncidentImporter1
        '
        Me.PicIncidentImporter1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIncidentImporter1.Image = CType(resources.GetObject("PicIncidentImporter1.Image"), System.Drawing.Image)
        Me.PicIncidentImporter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicIncidentImporter1.TabStop = False
        Me.PicIncidentImporter1.Location = New System.Drawing.Point(474, 102)
        Me.PicIncidentImporter1.Name = "PicIncidentImporter1"
        Me.PicIncidentImporter1.Size = New System.Drawing.Size(40, 40)
        Me.PicIncidentImporter1.TabIndex = 15
        '
        'lblIncidentImporter1
        '
        Me.lblIncidentImporter1.Text = "Import"
        Me.lblIncidentImporter1.AutoSize = False
        Me.lblIncidentImporter1.Location = New System.Drawing.Point(522, 102)
        Me.lblIncidentImporter1.Name = "lblIncidentImporter1"
        Me.lblIncidentImporter1.Size = New System.Drawing.Size(200, 20)
        Me.lblIncidentImporter1.TabIndex = 16
        '
        'PreviousYearButton
        '
        Me.PreviousYearButton.Text = "<"
        Me.PreviousYearButton.Location = New System.Drawing.Point(730, 102)
        Me.PreviousYearButton.Name = "PreviousYearButton"
        Me.PreviousYearButton.Size = New System.Drawing.Size(120, 28)
        Me.PreviousYearButton.TabIndex = 17
        '
        'lblIncidentYear
        '
        Me.lblIncidentYear.Text = "Year"
        Me.lblIncidentYear.AutoSize = False
        Me.lblIncidentYear.Location = New System.Drawing.Point(10, 148)
        Me.lblIncidentYear.Name = "lblIncidentYear"
        Me.lblIncidentYear.Size = New System.Drawing.Size(200, 20)
        Me.lblIncidentYear.TabIndex = 18
        '
        'NextYearButton
        '
        Me.NextYearButton.Text = ">"
        Me.NextYearButton.Location = New System.Drawing.Point(218, 148)
        Me.NextYearButton.Name = "NextYearButton"
        Me.NextYearButton.Size = New System.Drawing.Size(120, 28)
        Me.NextYearButton.TabIndex = 19
        Me.PanelTop.Controls.Add(Me.IncidentsLabel)
        Me.PanelTop.Controls.Add(Me.PicAdd)
        Me.PanelTop.Controls.Add(Me.lblAdd)
        Me.PanelTop.Controls.Add(Me.PicSave)
        Me.PanelTop.Controls.Add(Me.lblSave)
        Me.PanelTop.Controls.Add(Me.PicDelete)
        Me.PanelTop.Controls.Add(Me.lblDelete)
        Me.PanelTop.Controls.Add(Me.PicCheckErrors)
        Me.PanelTop.Controls.Add(Me.lblCheckErrors)
        Me.PanelTop.Controls.Add(Me.PicPrint)
        Me.PanelTop.Controls.Add(Me.lblPrint)
        Me.PanelTop.Controls.Add(Me.PicFind)
        Me.PanelTop.Controls.Add(Me.lblFind)
        Me.PanelTop.Controls.Add(Me.PicMapView)
        Me.PanelTop.Controls.Add(Me.lblMapView)
        Me.PanelTop.Controls.Add(Me.PicIncidentImporter1)
        Me.PanelTop.Controls.Add(Me.lblIncidentImporter1)
        Me.PanelTop.Controls.Add(Me.PreviousYearButton)
        Me.PanelTop.Controls.Add(Me.lblIncidentYear)
        Me.PanelTop.Controls.Add(Me.NextYearButton)
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.SteelBlue
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1400, 70)
        Me.PanelTop.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 70)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.Controls.Add(Me.IncidentListDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1400, 830)
        Me.SplitContainer1.SplitterDistance = 240
        Me.SplitContainer1.TabIndex = 1
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.RiskReductionFlowLayoutPanel.AutoScroll = True
        Me.IncidentPanel.Size = New System.Drawing.Size(940, 70)
        Me.IncidentDetailsPanel.Size = New System.Drawing.Size(970, 640)
        Me.IncidentListExpandDelayTimer.Interval = 100
        Me.LoadTimer.Interval = 100
        Me.LoadTimer1.Interval = 100
        '
        'frmNERIS_Incidents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1400, 900)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.PanelTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNERIS_Incidents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NERIS Incidents"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.AttendanceContextMenuStrip.ResumeLayout(False)
        Me.IncidentTypeContextMenuStrip.ResumeLayout(False)
        Me.ActionTakenContextMenuStrip.ResumeLayout(False)
        Me.EmergingHazardContextMenuStrip.ResumeLayout(False)
        Me.ApparatusContextMenuStrip.ResumeLayout(False)
        Me.FF_CasialtiesContextMenuStrip.ResumeLayout(False)
        Me.Civilian_CasualtiesContextMenuStrip.ResumeLayout(False)
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ActionTakenHeaderPanel.ResumeLayout(False)
        Me.ActionTakenHeaderPanel.PerformLayout()
        Me.AllFiresHeadderPanel.ResumeLayout(False)
        Me.AllFiresHeadderPanel.PerformLayout()
        Me.AllFiresPanel.ResumeLayout(False)
        Me.AllFiresPanel.PerformLayout()
        Me.All_Calls.ResumeLayout(False)
        Me.Attachments.ResumeLayout(False)
        Me.Attendance.ResumeLayout(False)
        Me.AttendanceHeaderPanel.ResumeLayout(False)
        Me.AttendanceHeaderPanel.PerformLayout()
        Me.AutomaticSuppressionDetailsPanel.ResumeLayout(False)
        Me.AutomaticSuppressionDetailsPanel.PerformLayout()
        Me.AutomaticSuppressionHeadderPanel.ResumeLayout(False)
        Me.AutomaticSuppressionHeadderPanel.PerformLayout()
        Me.AutomaticSuppressionPanel.ResumeLayout(False)
        Me.AutomaticSuppressionPanel.PerformLayout()
        Me.Automatic_Suppression.ResumeLayout(False)
        Me.BatteryPanel.ResumeLayout(False)
        Me.BatteryPanel.PerformLayout()
        Me.BuildingPanel.ResumeLayout(False)
        Me.BuildingPanel.PerformLayout()
        Me.Casualties.ResumeLayout(False)
        Me.CasualtiesHeadderPanel.ResumeLayout(False)
        Me.CasualtiesHeadderPanel.PerformLayout()
        Me.CasualtiesTabControl.ResumeLayout(False)
        Me.ChemicalReleasePanel.ResumeLayout(False)
        Me.ChemicalReleasePanel.PerformLayout()
        Me.Civilian.ResumeLayout(False)
        Me.CloseReport.ResumeLayout(False)
        Me.CookingFireSuppressionPanel.ResumeLayout(False)
        Me.CookingFireSuppressionPanel.PerformLayout()
        Me.DispatchersCommentsHeaderPanel.ResumeLayout(False)
        Me.DispatchersCommentsHeaderPanel.PerformLayout()
        Me.ElectTypePanel.ResumeLayout(False)
        Me.ElectTypePanel.PerformLayout()
        Me.EmergingHazardsPanel.ResumeLayout(False)
        Me.EmergingHazardsPanel.PerformLayout()
        Me.EmergingHazzardsHeadderPanel.ResumeLayout(False)
        Me.EmergingHazzardsHeadderPanel.PerformLayout()
        Me.Emerging_Hazards.ResumeLayout(False)
        Me.Fire.ResumeLayout(False)
        Me.FireAlarmHeadderPanel.ResumeLayout(False)
        Me.FireAlarmHeadderPanel.PerformLayout()
        Me.FireAlarmPanel.ResumeLayout(False)
        Me.FireAlarmPanel.PerformLayout()
        Me.FireAlarmPresentPanel.ResumeLayout(False)
        Me.FireAlarmPresentPanel.PerformLayout()
        Me.Fire_Alarm.ResumeLayout(False)
        Me.Firefighter.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Hazards.ResumeLayout(False)
        Me.HazardsHeaderPanel.ResumeLayout(False)
        Me.HazardsHeaderPanel.PerformLayout()
        Me.HazardsPanel.ResumeLayout(False)
        Me.HazardsPanel.PerformLayout()
        Me.Impedance.ResumeLayout(False)
        Me.IncidentAttachmentsHeaderPanel.ResumeLayout(False)
        Me.IncidentAttachmentsHeaderPanel.PerformLayout()
        Me.IncidentDetailsPanel.ResumeLayout(False)
        Me.IncidentDetailsPanel.PerformLayout()
        Me.IncidentLocationHeaderPanel.ResumeLayout(False)
        Me.IncidentLocationHeaderPanel.PerformLayout()
        Me.IncidentLocationPanel.ResumeLayout(False)
        Me.IncidentLocationPanel.PerformLayout()
        Me.IncidentPanel.ResumeLayout(False)
        Me.IncidentPanel.PerformLayout()
        Me.IncidentTypeHeaderPanel.ResumeLayout(False)
        Me.IncidentTypeHeaderPanel.PerformLayout()
        Me.IncidentsTabControl.ResumeLayout(False)
        Me.Location.ResumeLayout(False)
        Me.LocationHeaderPanel.ResumeLayout(False)
        Me.LocationHeaderPanel.PerformLayout()
        Me.LocationPanel.ResumeLayout(False)
        Me.LocationPanel.PerformLayout()
        Me.LocationUseHeadderPanel.ResumeLayout(False)
        Me.LocationUseHeadderPanel.PerformLayout()
        Me.LocationUsePanel.ResumeLayout(False)
        Me.LocationUsePanel.PerformLayout()
        Me.Location_Use.ResumeLayout(False)
        Me.Medical.ResumeLayout(False)
        Me.MedicalHeadderPanel.ResumeLayout(False)
        Me.MedicalHeadderPanel.PerformLayout()
        Me.MedicalPanel.ResumeLayout(False)
        Me.MedicalPanel.PerformLayout()
        Me.MutualAidHeaderPanel.ResumeLayout(False)
        Me.MutualAidHeaderPanel.PerformLayout()
        Me.Mutual_Aid.ResumeLayout(False)
        Me.Narrative.ResumeLayout(False)
        Me.NarrativeTabControl.ResumeLayout(False)
        Me.OtherAlarmHeadderPanel.ResumeLayout(False)
        Me.OtherAlarmHeadderPanel.PerformLayout()
        Me.OtherAlarmPanel.ResumeLayout(False)
        Me.OtherAlarmPanel.PerformLayout()
        Me.OtherAlarmPresentPanel.ResumeLayout(False)
        Me.OtherAlarmPresentPanel.PerformLayout()
        Me.Outcome.ResumeLayout(False)
        Me.OutsideFirePanel.ResumeLayout(False)
        Me.OutsideFirePanel.PerformLayout()
        Me.PV_Panel.ResumeLayout(False)
        Me.PV_Panel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PowerGenerationPanel.ResumeLayout(False)
        Me.PowerGenerationPanel.PerformLayout()
        Me.Response_Times.ResumeLayout(False)
        Me.RiskReductionFlowLayoutPanel.ResumeLayout(False)
        Me.SitePanel.ResumeLayout(False)
        Me.SitePanel.PerformLayout()
        Me.SmokeAlarmHeadderPanel.ResumeLayout(False)
        Me.SmokeAlarmHeadderPanel.PerformLayout()
        Me.SmokeAlarmPanel.ResumeLayout(False)
        Me.SmokeAlarmPanel.PerformLayout()
        Me.SmokeAlarmPresentPanel.ResumeLayout(False)
        Me.SmokeAlarmPresentPanel.PerformLayout()
        Me.StructureFirePanel.ResumeLayout(False)
        Me.StructureFirePanel.PerformLayout()
        Me.TacticalTimestampPanel.ResumeLayout(False)
        Me.TacticalTimestampPanel.PerformLayout()
        CType(Me.Chemical_amount_estNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteCommand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteExtrication, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteKnockedDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteSearchEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteSearchStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteSizeup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteSuppressionCompleted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteUnderControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteWaterOnFire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fire_suppression_operation_sprinklerNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hazsit_evacuatedNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentAttendanceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentNumberNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Incident_displaced_numberNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Incident_rescue_animalNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Loc_numberNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_core_mod_incidentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_dispatch_commentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_civic_locationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_emerging_hazardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_fireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_hazardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_location_useBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_medicalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_parcelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_rescue_ffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_rescue_ffDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_rescue_nonffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_rescue_nonffDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_risk_reductionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_tactic_timestampsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_unit_responseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_unit_responseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Outside_fire_acres_burnedNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCheckErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditDispatchInformationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMutualAidDepartmentList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStreetList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStreetList3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditSupplementalLocationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditTownList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditZipCodeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIncidentImporter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMapView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintRipAndRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Structure_floor_of_originNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
