Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents DirecctionsGroupBox As GroupBox
    Friend WithEvents RadioButtonAddress As RadioButton
    Friend WithEvents RadioButtonInFrontOf As RadioButton
    Friend WithEvents RadioButtonIntersection As RadioButton
    Friend WithEvents RadioButtonAdjacentTo As RadioButton
    Friend WithEvents RadioButtonRearOf As RadioButton
    Friend WithEvents RadioButtonDirections As RadioButton
    Friend WithEvents RadioButtonGrid As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PicCheckErrors As PictureBox
    Friend WithEvents PicMapView As PictureBox
    Friend WithEvents TabNarritive As TabPage
    Friend WithEvents SupplementalEntryTextBox As TextBox
    Friend WithEvents TabCasualties As TabPage
    Friend WithEvents TabVehicelFires As TabPage
    Friend WithEvents TabHazMat As TabPage
    Friend WithEvents TabEquipmentInvolved As TabPage
    Friend WithEvents TabSprinklers As TabPage
    Friend WithEvents TabSmokeDetectors As TabPage
    Friend WithEvents TabPropertyLoss As TabPage
    Friend WithEvents TabStructureFires As TabPage
    Friend WithEvents TabAllFires As TabPage
    Friend WithEvents TabAllCalls As TabPage
    Friend WithEvents PicMutualAidList As PictureBox
    Friend WithEvents Mutual_Aid_StateComboBox As ComboBox
    Friend WithEvents MemberMakingReportComboBox As ComboBox
    Friend WithEvents OfficeInChargeComboBox As ComboBox
    Friend WithEvents Thier_FDID_NumberComboBox As ComboBox
    Friend WithEvents MutualAidLabel As Label
    Friend WithEvents PanelMutualAid As Panel
    Friend WithEvents IncidentTypeTreeViewButton As Button
    Friend WithEvents IncidentTypeComboBox As ComboBox
    Friend WithEvents Authorization_Date As DateTimePicker
    Friend WithEvents TimesLabel As Label
    Friend WithEvents PanelTimes As Panel
    Friend WithEvents CloseTime As MaskedTextBox
    Friend WithEvents OnSceneTime As MaskedTextBox
    Friend WithEvents EnrouteTime As MaskedTextBox
    Friend WithEvents DispatchTime As MaskedTextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DispatchDate = New System.Windows.Forms.DateTimePicker()
        Me.CopyDatesButton = New System.Windows.Forms.Button()
        Me.CloseDate = New System.Windows.Forms.DateTimePicker()
        Me.EnrouteDate = New System.Windows.Forms.DateTimePicker()
        Me.OnSceneDate = New System.Windows.Forms.DateTimePicker()
        Me.TabAttendance = New System.Windows.Forms.TabPage()
        Me.TabIncidentList = New System.Windows.Forms.TabPage()
        Me.IncidentListDataGridView = New System.Windows.Forms.DataGridView()
        Me.IncidentsTabControl = New System.Windows.Forms.TabControl()
        Me.MutualAidGroupBox = New System.Windows.Forms.GroupBox()
        Me.RadioButtonReceived = New System.Windows.Forms.RadioButton()
        Me.RadioButtonGiven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNone = New System.Windows.Forms.RadioButton()
        Me.Thier_FDID_NumberLabel = New System.Windows.Forms.Label()
        Me.Mutual_Aid_Thier_StateLabel = New System.Windows.Forms.Label()
        Me.TransactionLabel = New System.Windows.Forms.Label()
        Me.AuthorizationLabel = New System.Windows.Forms.Label()
        Me.ResourcesLable = New System.Windows.Forms.Label()
        Me.IncidentLabel = New System.Windows.Forms.Label()
        Me.PanelIncident = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NoCallsThisMonthRadioButton = New System.Windows.Forms.RadioButton()
        Me.DeleteIncidentRadioButton = New System.Windows.Forms.RadioButton()
        Me.ChangeIncidentRadioButton = New System.Windows.Forms.RadioButton()
        Me.NewIncidentRadioButton = New System.Windows.Forms.RadioButton()
        Me.Personel_SupressionNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Apparatus_SupressionNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Apparatus_EMSNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Apparatus_OtherNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Personel_EMSNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Personel_OtherNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Primary_Action_TakenComboBox = New System.Windows.Forms.ComboBox()
        Me.Additional_Action_Taken1ComboBox = New System.Windows.Forms.ComboBox()
        Me.SecondaryActionTakenTreeViewButton = New System.Windows.Forms.Button()
        Me.PrimaryActionTakenTreeViewButton = New System.Windows.Forms.Button()
        Me.tblAlarmLinkDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAddAttendance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttendance = New System.Windows.Forms.PictureBox()
        Me.TotalAttendanceLabel = New System.Windows.Forms.Label()
        Me.TotalAttendanceValueLabel = New System.Windows.Forms.Label()
        Me.TotalPersonnelValueLabel = New System.Windows.Forms.Label()
        Me.CopyOtherAttendanceCountButton = New System.Windows.Forms.Button()
        Me.CopyEmsAttendanceCountButton = New System.Windows.Forms.Button()
        Me.CopyFireAttendanceCountButton = New System.Windows.Forms.Button()
        Me.PropertyUseLabel = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DollarLossLabel = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Content_LossNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Property_LossNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Pre_Incident_Property_ValueNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Number_of_Residential_Units_in_BuildingNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mixed_Property_UseComboBox = New System.Windows.Forms.ComboBox()
        Me.Property_UseComboBox = New System.Windows.Forms.ComboBox()
        Me.Number_of_Buildings_InvolvedNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.PropertyUseTreeButton = New System.Windows.Forms.Button()
        Me.IgnitionLabel = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.FactorsLabel = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Area_of_Fire_OriginComboBox = New System.Windows.Forms.ComboBox()
        Me.Heat_SourceComboBox = New System.Windows.Forms.ComboBox()
        Me.Item_First_IgnitedComboBox = New System.Windows.Forms.ComboBox()
        Me.Type_of_Material_First_IgnitedComboBox = New System.Windows.Forms.ComboBox()
        Me.Contributing_FactorsComboBox = New System.Windows.Forms.ComboBox()
        Me.Fire_Suppression_FactorsComboBox = New System.Windows.Forms.ComboBox()
        Me.CauseLabel = New System.Windows.Forms.Label()
        Me.WildlandFireLabel = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Wildland_Acres_BurnedNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.AgeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Juvenile_ArsonCheckBox = New System.Windows.Forms.CheckBox()
        Me.GenderComboBox = New System.Windows.Forms.ComboBox()
        Me.Human_FactorsComboBox = New System.Windows.Forms.ComboBox()
        Me.Cause_of_IgnitionComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Equipment_YearNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Equipment_Serial_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.Equipment_ModelTextBox = New System.Windows.Forms.TextBox()
        Me.Equipment_BrandTextBox = New System.Windows.Forms.TextBox()
        Me.Equipment_Power_SourceComboBox = New System.Windows.Forms.ComboBox()
        Me.Equipment_InvolvedComboBox = New System.Windows.Forms.ComboBox()
        Me.Equipment_PortabilityComboBox = New System.Windows.Forms.ComboBox()
        Me.BuildingDamageLabel = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.BuildingSizeLabel = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.StructureLabel = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Fire_SpreadComboBox = New System.Windows.Forms.ComboBox()
        Me.Building_StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.Structure_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Building_Width_FeetNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Building_Lenght_FeetNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Story_of_Fire_OriginNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Stories_Below_GradeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Stories_Above_GradeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.lblNumberOfFloorsWithDamage = New System.Windows.Forms.Label()
        Me.Number_of_Floors_with_Minor_DamageNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Number_of_Floors_with_Significant_DamageNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Number_of_Floors_with_Heavy_DamageNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Number_of_Floors_with_Extreme_DamageNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Pre_Incident_Content_ValueNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moble_Property_Vin_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.Moble_Property_YearNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Moble_Property_Licence_PlateTextBox = New System.Windows.Forms.TextBox()
        Me.Moble_Property_StateComboBox = New System.Windows.Forms.ComboBox()
        Me.Moble_Property_ModelTextBox = New System.Windows.Forms.TextBox()
        Me.Mobile_Property_MakeComboBox = New System.Windows.Forms.ComboBox()
        Me.Mobile_Property_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NoneRadioButton = New System.Windows.Forms.RadioButton()
        Me.InvolvedInIgnitionRadioButton = New System.Windows.Forms.RadioButton()
        Me.CausedIgnitionRadioButton = New System.Windows.Forms.RadioButton()
        Me.NotInvolvedRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.LabelDetectorType = New System.Windows.Forms.Label()
        Me.PanelDetectorType = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SprinklerFlowRadioButton = New System.Windows.Forms.RadioButton()
        Me.SmokeHeatRadioButton = New System.Windows.Forms.RadioButton()
        Me.HeatRadioButton = New System.Windows.Forms.RadioButton()
        Me.SmokeRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelPowerSupply = New System.Windows.Forms.Label()
        Me.PanelPowerSupply = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.HardwiredBatteryRadioButton = New System.Windows.Forms.RadioButton()
        Me.PluginRadioButton = New System.Windows.Forms.RadioButton()
        Me.HardwiredRadioButton = New System.Windows.Forms.RadioButton()
        Me.BatteryRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelDetectorPresent = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.UndeterminedRadioButton = New System.Windows.Forms.RadioButton()
        Me.NonePresentRadioButton = New System.Windows.Forms.RadioButton()
        Me.DetectorPresentRadioButton = New System.Windows.Forms.RadioButton()
        Me.OtherDetRadioButton = New System.Windows.Forms.RadioButton()
        Me.MoreDetRadioButton = New System.Windows.Forms.RadioButton()
        Me.UndetermindDetRadioButton = New System.Windows.Forms.RadioButton()
        Me.PlugBatteryRadioButton = New System.Windows.Forms.RadioButton()
        Me.UndeterminedPowerRadioButton = New System.Windows.Forms.RadioButton()
        Me.OtherPowerRadioButton = New System.Windows.Forms.RadioButton()
        Me.MultiplePowerRadioButton = New System.Windows.Forms.RadioButton()
        Me.MechanicalRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelDetectorOperation = New System.Windows.Forms.Label()
        Me.PanelDetOperaton = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.UndeterminedOperationRadioButton = New System.Windows.Forms.RadioButton()
        Me.FailedtoOperateRadioButton = New System.Windows.Forms.RadioButton()
        Me.OperatedProperlyRadioButton = New System.Windows.Forms.RadioButton()
        Me.FireTooSmallRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelDetEffectiveness = New System.Windows.Forms.Label()
        Me.FoamRadioButton = New System.Windows.Forms.RadioButton()
        Me.DryChemRadioButton = New System.Windows.Forms.RadioButton()
        Me.OtherSprinklerRadioButton = New System.Windows.Forms.RadioButton()
        Me.DryPipeRadioButton = New System.Windows.Forms.RadioButton()
        Me.WetPipeRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelSprinklerOperation = New System.Windows.Forms.Label()
        Me.PanelSprinklerOperation = New System.Windows.Forms.Panel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.OperationUnderminedRadioButton = New System.Windows.Forms.RadioButton()
        Me.SprinklerOtherRadioButton = New System.Windows.Forms.RadioButton()
        Me.SprinklerFailedToOperateRadioButton = New System.Windows.Forms.RadioButton()
        Me.SprinklerFireTooSmallRadioButton = New System.Windows.Forms.RadioButton()
        Me.SystemNotEffectiveRadioButton = New System.Windows.Forms.RadioButton()
        Me.EffectiveRadioButton = New System.Windows.Forms.RadioButton()
        Me.Number_of_Heads_ActivatedNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LabelSystemFailure = New System.Windows.Forms.Label()
        Me.PanelSystemFailure = New System.Windows.Forms.Panel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.UndetermindSprinklerFailureRadioButton = New System.Windows.Forms.RadioButton()
        Me.OtherSprinklerFailureRadioButton = New System.Windows.Forms.RadioButton()
        Me.ManualInterventionRadioButton = New System.Windows.Forms.RadioButton()
        Me.LackOfMaintenanceRadioButton = New System.Windows.Forms.RadioButton()
        Me.FireNotInAreaRadioButton = New System.Windows.Forms.RadioButton()
        Me.InapproporiateRadioButton = New System.Windows.Forms.RadioButton()
        Me.DidNotReachFireRadioButton = New System.Windows.Forms.RadioButton()
        Me.NotEnoughAgentRadioButton = New System.Windows.Forms.RadioButton()
        Me.SystemOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.SystemDamagedRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.HazMatDieselRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazMatLargeSpillRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazMatPaintRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazMatMotorOilRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazMatChemRadioButton = New System.Windows.Forms.RadioButton()
        Me.hazMatKeroRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazMatGasolineRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazmatLpGasRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazmatNatGasRadioButton = New System.Windows.Forms.RadioButton()
        Me.HazmatNoneRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelChemTransaction = New System.Windows.Forms.Label()
        Me.PanelChemTransaction = New System.Windows.Forms.Panel()
        Me.Dot_Hazard_ClassComboBox = New System.Windows.Forms.ComboBox()
        Me.CAS_RegistrantionTextBox = New System.Windows.Forms.TextBox()
        Me.Chemical_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Container_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Container_CapacityNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Capacity_UnitsComboBox = New System.Windows.Forms.ComboBox()
        Me.Amount_ReleasedNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Released_UnitsComboBox = New System.Windows.Forms.ComboBox()
        Me.Physical_StateComboBox = New System.Windows.Forms.ComboBox()
        Me.Released_InfoComboBox = New System.Windows.Forms.ComboBox()
        Me.UN_NumberTextBox = New System.Windows.Forms.NumericUpDown()
        Me.OwnerFirstNameTextBox = New System.Windows.Forms.TextBox()
        Me.OwnerLastNameTextBox = New System.Windows.Forms.TextBox()
        Me.BuisinessNameTextBox = New System.Windows.Forms.TextBox()
        Me.CrossStreetLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.StateComboBox = New System.Windows.Forms.ComboBox()
        Me.CityComboBox = New System.Windows.Forms.ComboBox()
        Me.LOSAP_Call_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.CallersNameTextBox = New System.Windows.Forms.TextBox()
        Me.Local_Incident_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.PicEditZipCodeList = New System.Windows.Forms.PictureBox()
        Me.PicEditTownList = New System.Windows.Forms.PictureBox()
        Me.AppartmentTextBox = New System.Windows.Forms.TextBox()
        Me.ZipCodeComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditCrossStreetList = New System.Windows.Forms.PictureBox()
        Me.LocSuffixComboBox = New System.Windows.Forms.ComboBox()
        Me.LocPrefixComboBox = New System.Windows.Forms.ComboBox()
        Me.Cross_StreetComboBox = New System.Windows.Forms.ComboBox()
        Me.LocStreetTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.LocNumberPostTextBox = New System.Windows.Forms.TextBox()
        Me.PicEditIncidentNumber = New System.Windows.Forms.PictureBox()
        Me.PicEditDispatchInformationList = New System.Windows.Forms.PictureBox()
        Me.PicEditStreetList = New System.Windows.Forms.PictureBox()
        Me.Street_NameComboBox = New System.Windows.Forms.ComboBox()
        Me.DispatchInformationComboBox = New System.Windows.Forms.ComboBox()
        Me.IncidentNFIRSTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CivDeathsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CivInjuriesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ffInjuriesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ffDeathsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.EditCivilianCasualtiesButton = New System.Windows.Forms.Button()
        Me.EditFirefighterCasualtiesButton = New System.Windows.Forms.Button()
        Me.IncidentsLabel = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblMapView = New System.Windows.Forms.Label()
        Me.lblCheckErrors = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.lblIncidentImporter1 = New System.Windows.Forms.Label()
        Me.lblDeleteAttendance = New System.Windows.Forms.Label()
        Me.lblAddAttendance = New System.Windows.Forms.Label()
        Me.Detector_PresentTextBox = New System.Windows.Forms.TextBox()
        Me.Detector_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Detector_PowerTextBox = New System.Windows.Forms.TextBox()
        Me.Detector_OperationTextBox = New System.Windows.Forms.TextBox()
        Me.Detector_EffectivenessTextBox = New System.Windows.Forms.TextBox()
        Me.Detector_FailureTextBox = New System.Windows.Forms.TextBox()
        Me.Sprinkler_FailureTextBox = New System.Windows.Forms.TextBox()
        Me.Mobile_Property_InvolvedTextBox = New System.Windows.Forms.TextBox()
        Me.DirectionTextBox = New System.Windows.Forms.TextBox()
        Me.Mutual_Aid_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Transaction_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.IncidentTypeNFIRSTextBox = New System.Windows.Forms.TextBox()
        Me.Sprinkler_PresentTextBox = New System.Windows.Forms.TextBox()
        Me.Sprinkler_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Sprinkler_OperationTextBox = New System.Windows.Forms.TextBox()
        Me.Hazardous_Materials_ReleaseTextBox = New System.Windows.Forms.TextBox()
        Me.TabRipAndRun = New System.Windows.Forms.TabPage()
        Me.TextBoxRipAndRun = New System.Windows.Forms.TextBox()
        Me.TabAttachments = New System.Windows.Forms.TabPage()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.AddAttachment = New System.Windows.Forms.PictureBox()
        Me.lblDeleteAttachment = New System.Windows.Forms.Label()
        Me.lblAddAttachment = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PicAddAttendance1 = New System.Windows.Forms.PictureBox()
        Me.lblAddAttendance1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PicPrintAttendance = New System.Windows.Forms.PictureBox()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PicPrintRipAndRun = New System.Windows.Forms.PictureBox()
        Me.lblPrintRipAndRun = New System.Windows.Forms.Label()
        Me.LOSAP_PointsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SearchIncidentType = New System.Windows.Forms.PictureBox()
        Me.SearchPriActionTaken = New System.Windows.Forms.PictureBox()
        Me.SearchSecondaryActionTaken = New System.Windows.Forms.PictureBox()
        Me.SearchSuppressionFactors = New System.Windows.Forms.PictureBox()
        Me.SearchContributingFactors = New System.Windows.Forms.PictureBox()
        Me.SearchMatFirstIgnited = New System.Windows.Forms.PictureBox()
        Me.SearchItemFirstIgnited = New System.Windows.Forms.PictureBox()
        Me.SearchHeatSource = New System.Windows.Forms.PictureBox()
        Me.SearchOrigin = New System.Windows.Forms.PictureBox()
        Me.SearchEquipmentInvolved = New System.Windows.Forms.PictureBox()
        Me.SearchPropertyUse = New System.Windows.Forms.PictureBox()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IncidentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.IncidentsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.LoadTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.IncidentAttendanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncidentAttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter()
        Me.FinalTypeTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentNFIRSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocNumberPostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocStreetNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocStreetTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocSuffix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrorChecked = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SentToNFIRS = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IncidentID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PicFind = New System.Windows.Forms.PictureBox()
        Me.lblFind = New System.Windows.Forms.Label()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.IncidentIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.IncidentAttendanceIDTextBox = New System.Windows.Forms.TextBox()
        Me.lblIncidentYear = New System.Windows.Forms.Label()
        Me.PreviousYearButton = New System.Windows.Forms.Button()
        Me.NextYearButton = New System.Windows.Forms.Button()
        Me.PicEditSupplementalLocationList = New System.Windows.Forms.PictureBox()
        Me.SupplementalLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.StationNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MyFDIDNumberTextBox = New System.Windows.Forms.TextBox()
        Me.MyStateTextBox = New System.Windows.Forms.TextBox()
        Me.IDNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suffix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apparatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Possition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeStamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OmitFromLosap = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.DirecctionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAddress = New System.Windows.Forms.RadioButton()
        Me.RadioButtonInFrontOf = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIntersection = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAdjacentTo = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRearOf = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDirections = New System.Windows.Forms.RadioButton()
        Me.RadioButtonGrid = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicCheckErrors = New System.Windows.Forms.PictureBox()
        Me.PicMapView = New System.Windows.Forms.PictureBox()
        Me.TabNarritive = New System.Windows.Forms.TabPage()
        Me.SupplementalEntryTextBox = New System.Windows.Forms.TextBox()
        Me.TabCasualties = New System.Windows.Forms.TabPage()
        Me.TabVehicelFires = New System.Windows.Forms.TabPage()
        Me.TabHazMat = New System.Windows.Forms.TabPage()
        Me.TabEquipmentInvolved = New System.Windows.Forms.TabPage()
        Me.TabSprinklers = New System.Windows.Forms.TabPage()
        Me.TabSmokeDetectors = New System.Windows.Forms.TabPage()
        Me.TabPropertyLoss = New System.Windows.Forms.TabPage()
        Me.TabStructureFires = New System.Windows.Forms.TabPage()
        Me.TabAllFires = New System.Windows.Forms.TabPage()
        Me.TabAllCalls = New System.Windows.Forms.TabPage()
        Me.PicMutualAidList = New System.Windows.Forms.PictureBox()
        Me.Mutual_Aid_StateComboBox = New System.Windows.Forms.ComboBox()
        Me.MemberMakingReportComboBox = New System.Windows.Forms.ComboBox()
        Me.OfficeInChargeComboBox = New System.Windows.Forms.ComboBox()
        Me.Thier_FDID_NumberComboBox = New System.Windows.Forms.ComboBox()
        Me.MutualAidLabel = New System.Windows.Forms.Label()
        Me.PanelMutualAid = New System.Windows.Forms.Panel()
        Me.IncidentTypeTreeViewButton = New System.Windows.Forms.Button()
        Me.IncidentTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Authorization_Date = New System.Windows.Forms.DateTimePicker()
        Me.TimesLabel = New System.Windows.Forms.Label()
        Me.PanelTimes = New System.Windows.Forms.Panel()
        Me.CloseTime = New System.Windows.Forms.MaskedTextBox()
        Me.OnSceneTime = New System.Windows.Forms.MaskedTextBox()
        Me.EnrouteTime = New System.Windows.Forms.MaskedTextBox()
        Me.DispatchTime = New System.Windows.Forms.MaskedTextBox()
        Me.PanelDetEffectiveness = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.UndeterminedEffectivnessRadioButton = New System.Windows.Forms.RadioButton()
        Me.FailedToAlertRadioButton = New System.Windows.Forms.RadioButton()
        Me.NoOccupantsRadioButton = New System.Windows.Forms.RadioButton()
        Me.FailedToResponedRadioButton = New System.Windows.Forms.RadioButton()
        Me.AlertedOccupantsRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelDetFailure = New System.Windows.Forms.Label()
        Me.PanelDetFailure = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.UndeterminedFailureRadioButton = New System.Windows.Forms.RadioButton()
        Me.OtherFailureRadioButton = New System.Windows.Forms.RadioButton()
        Me.BattDeadRadioButton = New System.Windows.Forms.RadioButton()
        Me.BattMissingRadioButton = New System.Windows.Forms.RadioButton()
        Me.LackMaintenanceRadioButton = New System.Windows.Forms.RadioButton()
        Me.DefectiveRadioButton = New System.Windows.Forms.RadioButton()
        Me.InstallationRadioButton = New System.Windows.Forms.RadioButton()
        Me.PowerFailureRadioButton = New System.Windows.Forms.RadioButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FireSuppressionFactorsTreeViewButton = New System.Windows.Forms.Button()
        Me.ContubutingFactorsTreeViewButton = New System.Windows.Forms.Button()
        Me.TypeOfMatFirstIgnitedTreeViewButton = New System.Windows.Forms.Button()
        Me.ItemFirstIgnitedTreeViewButton = New System.Windows.Forms.Button()
        Me.HeatSourceTreeViewButton = New System.Windows.Forms.Button()
        Me.FireOriginTreeViewButton = New System.Windows.Forms.Button()
        Me.WarningProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LabelResorceApperatus = New System.Windows.Forms.Label()
        Me.LabelResourcePersonnel = New System.Windows.Forms.Label()
        Me.EquipmentInvolvedTreeButton = New System.Windows.Forms.Button()
        Me.MobilePropertyTypeTreeButton = New System.Windows.Forms.Button()
        Me.PicIncidentImporter1 = New System.Windows.Forms.PictureBox()
        Me.LabelSprinklerPresent = New System.Windows.Forms.Label()
        Me.PanelSprinklerPresent = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.UndetermindSpriklerPresentRadioButton = New System.Windows.Forms.RadioButton()
        Me.PartialSystemPresentRadioButton = New System.Windows.Forms.RadioButton()
        Me.SprinklerPresentRadioButton = New System.Windows.Forms.RadioButton()
        Me.NoSprinklersPresentRadioButton = New System.Windows.Forms.RadioButton()
        Me.LabelTypeOfSystem = New System.Windows.Forms.Label()
        Me.PanelSprinklerType = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.SprinklerTypeUndeterminedRadioButton = New System.Windows.Forms.RadioButton()
        Me.SpecialHazardRadioButton = New System.Windows.Forms.RadioButton()
        Me.CarbonDioxideRadioButton = New System.Windows.Forms.RadioButton()
        Me.HallogenRadioButton = New System.Windows.Forms.RadioButton()
        Me.IncidentAttendanceID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonAutomaticReceived = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAutomaticGiven = New System.Windows.Forms.RadioButton()
        Me.IncidentsTabControl.SuspendLayout()
        Me.TabIncidentList.SuspendLayout()
        Me.TabAllCalls.SuspendLayout()
        Me.PanelIncident.SuspendLayout()
        Me.DirecctionsGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelTimes.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MutualAidGroupBox.SuspendLayout()
        Me.PanelMutualAid.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabAllFires.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabStructureFires.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TabPropertyLoss.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TabSmokeDetectors.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PanelDetectorPresent.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelDetectorType.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.PanelPowerSupply.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.PanelDetOperaton.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.PanelDetEffectiveness.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.PanelDetFailure.SuspendLayout()
        Me.TabSprinklers.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.PanelSprinklerPresent.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.PanelSprinklerType.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.PanelSprinklerOperation.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.PanelSystemFailure.SuspendLayout()
        Me.TabEquipmentInvolved.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TabVehicelFires.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TabHazMat.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.PanelChemTransaction.SuspendLayout()
        Me.TabCasualties.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TabAttendance.SuspendLayout()
        Me.TabNarritive.SuspendLayout()
        Me.TabAttachments.SuspendLayout()
        Me.TabRipAndRun.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        CType(Me.IncidentListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Personel_SupressionNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apparatus_SupressionNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apparatus_EMSNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apparatus_OtherNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Personel_EMSNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Personel_OtherNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblAlarmLinkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Content_LossNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Property_LossNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pre_Incident_Property_ValueNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Residential_Units_in_BuildingNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Buildings_InvolvedNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wildland_Acres_BurnedNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Equipment_YearNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Building_Width_FeetNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Building_Lenght_FeetNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Story_of_Fire_OriginNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stories_Below_GradeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stories_Above_GradeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Floors_with_Minor_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Floors_with_Significant_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Floors_with_Heavy_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Floors_with_Extreme_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pre_Incident_Content_ValueNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moble_Property_YearNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number_of_Heads_ActivatedNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Container_CapacityNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amount_ReleasedNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UN_NumberTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditZipCodeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditTownList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCrossStreetList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditIncidentNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditDispatchInformationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStreetList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CivDeathsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CivInjuriesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ffInjuriesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ffDeathsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttendance1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintRipAndRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchIncidentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPriActionTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchSecondaryActionTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchSuppressionFactors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchContributingFactors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMatFirstIgnited, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchItemFirstIgnited, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchHeatSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchOrigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchEquipmentInvolved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPropertyUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditSupplementalLocationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StationNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCheckErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMapView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMutualAidList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIncidentImporter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IncidentsBindingSource
        '
        Me.IncidentsBindingSource.DataMember = "Incidents"
        Me.IncidentsBindingSource.DataSource = Me.DataDemonDataSet
        Me.IncidentAttendanceBindingSource.DataMember = "IncidentAttendance"
        Me.IncidentAttendanceBindingSource.DataSource = Me.DataDemonDataSet
        Me.IncidentsTableAdapter.ClearBeforeFill = True
        Me.IncidentAttendanceTableAdapter.ClearBeforeFill = True
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IncidentsTableAdapter = Me.IncidentsTableAdapter
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider2.ContainerControl = Me
        Me.WarningProvider1.ContainerControl = Me
        Me.WarningProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.LoadTimer.Interval = 100
        Me.LoadTimer1.Interval = 2000
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        Me.OpenFileDialog.Multiselect = True
        '
        'AttachmentsContextMenuStrip
        '
        Me.AttachmentsContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.Paste_ToolStripMenuItem, Me.Open_ToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.AttachmentsContextMenuStrip.Name = "AttachmentsContextMenuStrip"
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Text = "Add"
        Me.Paste_ToolStripMenuItem.Name = "Paste_ToolStripMenuItem"
        Me.Paste_ToolStripMenuItem.Text = "Paste"
        Me.Open_ToolStripMenuItem.Name = "Open_ToolStripMenuItem"
        Me.Open_ToolStripMenuItem.Text = "Open"
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'IncidentListDataGridView
        '
        Me.IncidentListDataGridView.AllowUserToAddRows = False
        Me.IncidentListDataGridView.AllowUserToDeleteRows = False
        Me.IncidentListDataGridView.ReadOnly = True
        Me.IncidentListDataGridView.MultiSelect = False
        Me.IncidentListDataGridView.RowHeadersVisible = False
        Me.IncidentListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IncidentListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncidentListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DispatchDateNFIRSDataGridViewTextBoxColumn, Me.IncidentNFIRSDataGridViewTextBoxColumn, Me.IncidentDescription, Me.LocPrefix, Me.LocNumberPostDataGridViewTextBoxColumn, Me.LocStreetNameDataGridViewTextBoxColumn, Me.LocStreetTypeDataGridViewTextBoxColumn, Me.LocSuffix, Me.CityDataGridViewTextBoxColumn, Me.ErrorChecked, Me.SentToNFIRS, Me.IncidentID})
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn.Name = "DispatchDateNFIRSDataGridViewTextBoxColumn"
        Me.DispatchDateNFIRSDataGridViewTextBoxColumn.ReadOnly = True
        Me.IncidentNFIRSDataGridViewTextBoxColumn.HeaderText = "Incident #"
        Me.IncidentNFIRSDataGridViewTextBoxColumn.Name = "IncidentNFIRSDataGridViewTextBoxColumn"
        Me.IncidentNFIRSDataGridViewTextBoxColumn.ReadOnly = True
        Me.IncidentDescription.HeaderText = "Dispatch information"
        Me.IncidentDescription.Name = "IncidentDescription"
        Me.IncidentDescription.ReadOnly = True
        Me.LocPrefix.HeaderText = "Prefix"
        Me.LocPrefix.Name = "LocPrefix"
        Me.LocPrefix.ReadOnly = True
        Me.LocNumberPostDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.LocNumberPostDataGridViewTextBoxColumn.Name = "LocNumberPostDataGridViewTextBoxColumn"
        Me.LocNumberPostDataGridViewTextBoxColumn.ReadOnly = True
        Me.LocStreetNameDataGridViewTextBoxColumn.HeaderText = "Street"
        Me.LocStreetNameDataGridViewTextBoxColumn.Name = "LocStreetNameDataGridViewTextBoxColumn"
        Me.LocStreetNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LocStreetTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.LocStreetTypeDataGridViewTextBoxColumn.Name = "LocStreetTypeDataGridViewTextBoxColumn"
        Me.LocStreetTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.LocSuffix.HeaderText = "Suffix"
        Me.LocSuffix.Name = "LocSuffix"
        Me.LocSuffix.ReadOnly = True
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.ReadOnly = True
        Me.ErrorChecked.HeaderText = "Checked"
        Me.ErrorChecked.Name = "ErrorChecked"
        Me.ErrorChecked.ReadOnly = True
        Me.SentToNFIRS.HeaderText = "Sent"
        Me.SentToNFIRS.Name = "SentToNFIRS"
        Me.SentToNFIRS.ReadOnly = True
        Me.IncidentID.HeaderText = "IncidentID"
        Me.IncidentID.Name = "IncidentID"
        Me.IncidentID.ReadOnly = True
        Me.IncidentID.Visible = False
        Me.IncidentDescription.Width = 250
        Me.LocStreetNameDataGridViewTextBoxColumn.Width = 200
        '
        'tblAlarmLinkDataGridView
        '
        Me.tblAlarmLinkDataGridView.AllowUserToAddRows = False
        Me.tblAlarmLinkDataGridView.AllowUserToDeleteRows = False
        Me.tblAlarmLinkDataGridView.ReadOnly = True
        Me.tblAlarmLinkDataGridView.AutoGenerateColumns = False
        Me.tblAlarmLinkDataGridView.RowHeadersVisible = False
        Me.tblAlarmLinkDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.tblAlarmLinkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tblAlarmLinkDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNumber, Me.LastName, Me.FirstName, Me.MI, Me.Suffix, Me.Apparatus, Me.Possition, Me.TimeStamp, Me.UserName, Me.OmitFromLosap, Me.MemberInformationMemberIDDataGridViewTextBoxColumn, Me.IncidentNumberDataGridViewTextBoxColumn, Me.IncidentAttendanceID})
        Me.tblAlarmLinkDataGridView.DataSource = Me.IncidentAttendanceBindingSource
        Me.IDNumber.DataPropertyName = "IdNumber"
        Me.IDNumber.HeaderText = "ID"
        Me.IDNumber.Name = "IDNumber"
        Me.IDNumber.ReadOnly = True
        Me.LastName.DataPropertyName = "LastName"
        Me.LastName.HeaderText = "Last name"
        Me.LastName.Name = "LastName"
        Me.LastName.ReadOnly = True
        Me.FirstName.DataPropertyName = "FirstName"
        Me.FirstName.HeaderText = "First name"
        Me.FirstName.Name = "FirstName"
        Me.FirstName.ReadOnly = True
        Me.MI.DataPropertyName = "MI"
        Me.MI.HeaderText = "MI"
        Me.MI.Name = "MI"
        Me.MI.ReadOnly = True
        Me.Suffix.DataPropertyName = "Suffix"
        Me.Suffix.HeaderText = "Suffix"
        Me.Suffix.Name = "Suffix"
        Me.Suffix.ReadOnly = True
        Me.Apparatus.DataPropertyName = "ApparatusName"
        Me.Apparatus.HeaderText = "Apparatus"
        Me.Apparatus.Name = "Apparatus"
        Me.Apparatus.ReadOnly = True
        Me.Possition.DataPropertyName = "Position"
        Me.Possition.HeaderText = "Position"
        Me.Possition.Name = "Possition"
        Me.Possition.ReadOnly = True
        Me.TimeStamp.DataPropertyName = "TimeStamp"
        Me.TimeStamp.HeaderText = "Time stamp"
        Me.TimeStamp.Name = "TimeStamp"
        Me.TimeStamp.ReadOnly = True
        Me.UserName.DataPropertyName = "UserName"
        Me.UserName.HeaderText = "User"
        Me.UserName.Name = "UserName"
        Me.UserName.ReadOnly = True
        Me.OmitFromLosap.DataPropertyName = "OmitFromLosap"
        Me.OmitFromLosap.HeaderText = "Omit from LOSAP"
        Me.OmitFromLosap.Name = "OmitFromLosap"
        Me.OmitFromLosap.ReadOnly = True
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.HeaderText = "MemberID"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.Name = "MemberInformationMemberIDDataGridViewTextBoxColumn"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IncidentNumberDataGridViewTextBoxColumn.DataPropertyName = "IncidentNumber"
        Me.IncidentNumberDataGridViewTextBoxColumn.HeaderText = "Incident #"
        Me.IncidentNumberDataGridViewTextBoxColumn.Name = "IncidentNumberDataGridViewTextBoxColumn"
        Me.IncidentNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.IncidentAttendanceID.DataPropertyName = "IncidentAttendanceID"
        Me.IncidentAttendanceID.HeaderText = "IncidentAttendanceID"
        Me.IncidentAttendanceID.Name = "IncidentAttendanceID"
        Me.IncidentAttendanceID.ReadOnly = True
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.Visible = False
        Me.IncidentNumberDataGridViewTextBoxColumn.Visible = False
        Me.IncidentAttendanceID.Visible = False
        Me.FinalTypeTextDataGridViewTextBoxColumn.Name = "FinalTypeTextDataGridViewTextBoxColumn"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DispatchDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DispatchDate.CustomFormat = "MM/dd/yyyy"
        Me.DispatchDate.DataBindings.Add("Value", Me.IncidentsBindingSource, "DispatchDateNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today)
        Me.ToolTip1.SetToolTip(Me.DispatchDate, "Dispatch")
        Me.CopyDatesButton.Text = "Copy date"
        Me.CopyDatesButton.UseVisualStyleBackColor = True
        Me.CloseDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CloseDate.CustomFormat = "MM/dd/yyyy"
        Me.CloseDate.DataBindings.Add("Value", Me.IncidentsBindingSource, "CloseDateNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today)
        Me.ToolTip1.SetToolTip(Me.CloseDate, "Cleared")
        Me.EnrouteDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EnrouteDate.CustomFormat = "MM/dd/yyyy"
        Me.EnrouteDate.DataBindings.Add("Value", Me.IncidentsBindingSource, "EnrouteDateNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today)
        Me.ToolTip1.SetToolTip(Me.EnrouteDate, "En route")
        Me.OnSceneDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.OnSceneDate.CustomFormat = "MM/dd/yyyy"
        Me.OnSceneDate.DataBindings.Add("Value", Me.IncidentsBindingSource, "OnSceneDateNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today)
        Me.ToolTip1.SetToolTip(Me.OnSceneDate, "On scene")
        Me.MutualAidGroupBox.AutoSize = True
        Me.MutualAidGroupBox.TabStop = False
        Me.MutualAidGroupBox.Text = ""
        Me.RadioButtonReceived.AutoSize = True
        Me.RadioButtonReceived.Text = "Mutual aid received"
        Me.RadioButtonReceived.UseVisualStyleBackColor = True
        Me.RadioButtonGiven.AutoSize = True
        Me.RadioButtonGiven.Text = "Mutual aid given"
        Me.RadioButtonGiven.UseVisualStyleBackColor = True
        Me.RadioButtonNone.AutoSize = True
        Me.RadioButtonNone.Text = "None"
        Me.RadioButtonNone.UseVisualStyleBackColor = True
        Me.Thier_FDID_NumberLabel.AutoSize = True
        Me.Thier_FDID_NumberLabel.Text = "Their FDID"
        Me.Mutual_Aid_Thier_StateLabel.AutoSize = True
        Me.Mutual_Aid_Thier_StateLabel.Text = "Their state"
        Me.TransactionLabel.AutoSize = True
        Me.TransactionLabel.Text = "Transaction"
        Me.TransactionLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.TransactionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AuthorizationLabel.AutoSize = True
        Me.AuthorizationLabel.Text = "Authorization"
        Me.ResourcesLable.AutoSize = True
        Me.ResourcesLable.Text = "Resources"
        Me.ResourcesLable.ForeColor = System.Drawing.Color.DarkOrange
        Me.ResourcesLable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IncidentLabel.AutoSize = True
        Me.IncidentLabel.Text = "Incident"
        Me.IncidentLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.IncidentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelIncident.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelIncident.AutoSize = True
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.AutoSize = True
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.AutoSize = True
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.AutoSize = True
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        Me.NoCallsThisMonthRadioButton.AutoSize = True
        Me.NoCallsThisMonthRadioButton.Text = "No activity"
        Me.NoCallsThisMonthRadioButton.UseVisualStyleBackColor = True
        Me.DeleteIncidentRadioButton.AutoSize = True
        Me.DeleteIncidentRadioButton.Text = "Delete"
        Me.DeleteIncidentRadioButton.UseVisualStyleBackColor = True
        Me.ChangeIncidentRadioButton.AutoSize = True
        Me.ChangeIncidentRadioButton.Text = "Change"
        Me.ChangeIncidentRadioButton.UseVisualStyleBackColor = True
        Me.NewIncidentRadioButton.AutoSize = True
        Me.NewIncidentRadioButton.Text = "New"
        Me.NewIncidentRadioButton.UseVisualStyleBackColor = True
        Me.Personel_SupressionNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Personel_SupressionNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "PersonelSupression", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Apparatus_SupressionNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Apparatus_SupressionNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "ApparatusSupression", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Apparatus_EMSNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Apparatus_EMSNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "ApparatusEMS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Apparatus_OtherNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Apparatus_OtherNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "ApparatusOther", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Personel_EMSNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Personel_EMSNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "PersonelEMS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Personel_OtherNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Personel_OtherNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "PersonelOther", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Primary_Action_TakenComboBox.FormattingEnabled = True
        Me.Primary_Action_TakenComboBox.Items.AddRange(New Object() {"10 Fire control or extinguishment, other", "11 Extinguishment by fire service personnel", "12 Salvage & overhaul", "13 Establish fire lines (wildfire)", "14 Contain fire (wildland)", "15 Confine fire (wildland)", "16 Control fire (wildland)", "17 Manage prescribed fire (wildland)", "20 Search & rescue, other", "21 Search", "22 Rescue, remove from harm", "23 Extricate, disentangle", "24 Recover body", "30 Emergency medical services, other", "31 Provide first aid & check for injuries", "32 Provide basic life support (BLS)", "33 Provide advanced life support (ALS)", "40 Hazardous condition, other", "41 Identify, analyze hazardous materials", "42 HazMat detection, monitoring, sampling", "43 Hazardous materials spill  confinement", "44 Hazardous materials leak  containment", "45 Remove hazard", "46 Decontaminate persons or equipment", "47 Decontaminate occupancy or area", "48 Remove hazardous materials", "50 Fires, rescues & hazardous conditions, other", "51 Ventilate", "52 Forcible entry", "53 Evacuate area", "54 Determine if materials are non-hazardous", "55 Establish safe area", "56 Provide air supply", "57 Provide light or electrical power", "58 Operate apparatus or vehicle", "60 Systems and services, other", "61 Restore municipal services", "62 Restore sprinkler or fire protection system", "63 Restore fire alarm system", "64 Shut down system", "65 Secure property", "66 Remove water", "70 Assistance, other", "71 Assist physically disabled", "72 Assist animal", "73 Provide manpower", "74 Provide apparatus", "75 Provide equipment", "76 Provide water", "77 Control crowd", "78 Control traffic", "79 Weather or natural disaster damage", "80 Investigation & enforcement, other", "81 Incident command", "82 Notify other agencies.", "83 Provide information to public or media", "84 Refer to proper authority", "85 Enforce codes", "86 Investigate", "87 Investigate fire out on arrival", "90 Fill-in, standby, other", "91 Fill-in or moveup", "92 Standby", "93 Cancelled en route", "00 Action taken, other"})
        Me.Primary_Action_TakenComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "PrimaryActionTaken", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Primary_Action_TakenComboBox, "Primary action taken")
        Me.Additional_Action_Taken1ComboBox.FormattingEnabled = True
        Me.Additional_Action_Taken1ComboBox.Items.AddRange(New Object() {"10 Fire control or extinguishment, other", "11 Extinguishment by fire service personnel", "12 Salvage & overhaul", "13 Establish fire lines (wildfire)", "14 Contain fire (wildland)", "15 Confine fire (wildland)", "16 Control fire (wildland)", "17 Manage prescribed fire (wildland)", "20 Search & rescue, other", "21 Search", "22 Rescue, remove from harm", "23 Extricate, disentangle", "24 Recover body", "30 Emergency medical services, other", "31 Provide first aid & check for injuries", "32 Provide basic life support (BLS)", "33 Provide advanced life support (ALS)", "40 Hazardous condition, other", "41 Identify, analyze hazardous materials", "42 HazMat detection, monitoring, sampling", "43 Hazardous materials spill  confinement", "44 Hazardous materials leak  containment", "45 Remove hazard", "46 Decontaminate persons or equipment", "47 Decontaminate occupancy or area", "48 Remove hazardous materials", "50 Fires, rescues & hazardous conditions, other", "51 Ventilate", "52 Forcible entry", "53 Evacuate area", "54 Determine if materials are non-hazardous", "55 Establish safe area", "56 Provide air supply", "57 Provide light or electrical power", "58 Operate apparatus or vehicle", "60 Systems and services, other", "61 Restore municipal services", "62 Restore sprinkler or fire protection system", "63 Restore fire alarm system", "64 Shut down system", "65 Secure property", "66 Remove water", "70 Assistance, other", "71 Assist physically disabled", "72 Assist animal", "73 Provide manpower", "74 Provide apparatus", "75 Provide equipment", "76 Provide water", "77 Control crowd", "78 Control traffic", "79 Weather or natural disaster damage", "80 Investigation & enforcement, other", "81 Incident command", "82 Notify other agencies.", "83 Provide information to public or media", "84 Refer to proper authority", "85 Enforce codes", "86 Investigate", "87 Investigate fire out on arrival", "90 Fill-in, standby, other", "91 Fill-in or moveup", "92 Standby", "00 Action taken, other"})
        Me.Additional_Action_Taken1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "AdditionalActionTaken1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Additional_Action_Taken1ComboBox, "Additional action taken")
        Me.SecondaryActionTakenTreeViewButton.Text = "..."
        Me.SecondaryActionTakenTreeViewButton.UseVisualStyleBackColor = True
        Me.PrimaryActionTakenTreeViewButton.Text = "..."
        Me.PrimaryActionTakenTreeViewButton.UseVisualStyleBackColor = True
        Me.PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicAddAttendance.BackColor = System.Drawing.Color.Orange
        Me.PicAddAttendance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddAttendance.TabStop = False
        Me.PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicDeleteAttendance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicDeleteAttendance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteAttendance.TabStop = False
        Me.TotalAttendanceLabel.AutoSize = True
        Me.TotalAttendanceLabel.Text = "Total attendance:"
        Me.TotalAttendanceValueLabel.AutoSize = True
        Me.TotalAttendanceValueLabel.Text = "0"
        Me.TotalPersonnelValueLabel.AutoSize = True
        Me.TotalPersonnelValueLabel.Text = "0"
        Me.CopyOtherAttendanceCountButton.Text = "Other"
        Me.CopyOtherAttendanceCountButton.UseVisualStyleBackColor = True
        Me.CopyEmsAttendanceCountButton.Text = "EMS"
        Me.CopyEmsAttendanceCountButton.UseVisualStyleBackColor = True
        Me.CopyFireAttendanceCountButton.Text = "Fire"
        Me.CopyFireAttendanceCountButton.UseVisualStyleBackColor = True
        Me.PropertyUseLabel.AutoSize = True
        Me.PropertyUseLabel.Text = "Property use"
        Me.PropertyUseLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.PropertyUseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.AutoSize = True
        Me.DollarLossLabel.AutoSize = True
        Me.DollarLossLabel.Text = "Dollar losses and values"
        Me.DollarLossLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.DollarLossLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.AutoSize = True
        Me.Content_LossNumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Content_LossNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "ContentLoss", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Property_LossNumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Property_LossNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "PropertyLoss", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Pre_Incident_Property_ValueNumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Pre_Incident_Property_ValueNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "PreIncidentPropertyValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Number_of_Residential_Units_in_BuildingNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Residential_Units_in_BuildingNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfResidentialUnitsInBuilding", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Mixed_Property_UseComboBox.FormattingEnabled = True
        Me.Mixed_Property_UseComboBox.Items.AddRange(New Object() {"NN Not mixed", "10 Assembly use", "20 Education use", "33 Medical use", "40 Residential use", "51 Row of stores", "53 Enclosed mall", "58 Business and residential use", "59 Office use", "60 Industrial use", "63 Military use", "65 Farm use", "00 Mixed use, other"})
        Me.Mixed_Property_UseComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MixedPropertyUse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Property_UseComboBox.FormattingEnabled = True
        Me.Property_UseComboBox.Items.AddRange(New Object() {"100 Assembly, other", "110 Fixed-use recreation places, other", "111 Bowling establishment", "112 Billiard center, pool hall", "113 Electronic amusement center", "114 Ice rink: indoor, outdoor", "115 Roller rink: indoor or outdoor", "116 Swimming facility: indoor or outdoor", "120 Amusement, recreation places, other", "121 Ballroom, gymnasium", "122 Convention center, exhibition hall", "123 Stadium, arena", "124 Playground", "129 Amusement center: indoor/outdoor", "130 Places of worship, funeral parlors, other", "131 Church, mosque, synagogue, temple, chapel", "134 Funeral parlor", "140 Clubs, other", "141 Athletic/health club", "142 Clubhouse", "143 Yacht Club", "144 Casino, gambling clubs", "150 Public or government, other", "151 Library", "152 Museum", "154 Memorial structure, including monuments", "155 Courthouse", "160 Eating, drinking places, other", "161 Restaurant or cafeteria", "162 Bar or nightclub", "170 Passenger terminal, other", "171 Airport passenger terminal", "173 Bus station", "174 Rapid transit station", "180 Studio/theater, other", "181 Live performance theater", "182 Auditorium, concert hall", "183 Movie theater", "185 Radio, television studio", "186 Film/movie production studio", "200 Educational, other", "210 Schools, non-adult, other", "211 Preschool", "213 Elementary school, including kindergarten", "215 High school/junior high school/middle school", "241 Adult education center, college classroom", "254 Day care, in commercial property", "255 Day care, in residence, licensed", "256 Day care in residence, unlicensed.", "300 Health care, detention, & correction, other", "311 24-hour care Nursing homes, 4 or more persons", "321 Mental retardation disability facility", "322 Alcohol or substance abuse recovery center", "323 Asylum, mental institution", "331 Hospital - medical or psychiatric", "332 Hospices", "340 Clinics, doctors offices, other", "341 Clinic, clinic-type infirmary", "342 Doctor, dentist or oral surgeon office", "343 Hemodialysis unit", "361 Jail, prison (not juvenile)", "363 Reformatory, juvenile detention center", "365 Police station", "400 Residential, other", "419 1 or 2 family dwelling", "429 Multifamily dwelling", "439 Boarding/rooming house, residential hotels", "449 Hotel/motel, commercial", "459 Residential board and care", "460 Dormitory-type residence, other", "462 Sorority house, fraternity house", "464 Barracks, dormitory", "500 Mercantile, business, other", "511 Convenience store", "519 Food and beverage sales, grocery store", "529 Textile, wearing apparel sales", "539 Household goods, sales, repairs", "549 Specialty shop", "557 Personal service,  barber & beauty shop", "559 Recreational, hobby, home repair, pet store", "564 Laundry, dry cleaning", "569 Professional supplies, services", "571 Service station, gas station", "579 Motor vehicle or boat sales, services, repair", "580 General retail, other", "581 Department or discount store", "592 Bank", "593 Office:  veterinary or research", "596 Post office or mailing firms", "599 Business office", "600 Utility, defense, agriculture, mining, other", "610 Energy production plant, other", "614 Steam or heat-generating plant", "615 Electric-generating plant", "629 Laboratory or science laboratory", "631 Defense, military installation", "632 Flight control tower", "635 Computer center", "639 Communications center", "640 Utility or Distribution system, other", "642 Electrical distribution", "644 Gas distribution, gas pipeline", "645 Flammable liquid distribution, F.L. pipeline", "647 Water utility", "648 Sanitation utility", "655 Crops or orchard", "659 Livestock production", "669 Forest, timberland, woodland", "679 Mine, quarry", "700 Manufacturing, processing", "800 Storage, other", "807 Outside material storage area", "808 Outbuilding or shed", "816 Grain elevator, silo", "819 Livestock, poultry storage", "839 Refrigerated storage", "849 Outside storage tank", "880 Vehicle storage, other", "881 Parking garage, (detached residential garage)", "882 Parking garage, general vehicle", "888 Fire station", "891 Warehouse", "898 Dock, marina, pier, wharf", "899 Residential or self-storage units", "900 Outside or special property, other", "921 Bridge, trestle", "922 Tunnel", "926 Outbuilding, protective shelter", "931 Open land or field", "935 Campsite with utilities", "936 Vacant lot", "937 Beach", "938 Graded and cared-for plots of land", "940 Water area, other", "941 Open ocean, sea or tidal waters", "946 Lake, river, stream", "951 Railroad right-of-way", "952 Railroad yard", "960 Street, other", "961 Highway or divided highway", "962 Residential street, road, residential driveway", "963 Street or road in commercial area", "965 Vehicle parking area", "972 Aircraft runway", "973 Aircraft taxiway", "974 Aircraft loading area", "981 Construction site", "982 Oil or gas field", "983 Pipeline, power line or utility right-of-way", "984 Industrial plant yard - area", "000 Other, not listed in tree", "NNN None", "UUU Undetermined"})
        Me.Property_UseComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "PropertyUse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Number_of_Buildings_InvolvedNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Buildings_InvolvedNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfBuildingsInvolved", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.PropertyUseTreeButton.Text = "..."
        Me.PropertyUseTreeButton.UseVisualStyleBackColor = True
        Me.IgnitionLabel.AutoSize = True
        Me.IgnitionLabel.Text = "Ignition"
        Me.IgnitionLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.IgnitionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.AutoSize = True
        Me.FactorsLabel.AutoSize = True
        Me.FactorsLabel.Text = "Factors"
        Me.FactorsLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.FactorsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.AutoSize = True
        Me.Area_of_Fire_OriginComboBox.FormattingEnabled = True
        Me.Area_of_Fire_OriginComboBox.Items.AddRange(New Object() {"01 Hallway corridor, mall", "02 Exterior stairway, ramp, or fire escape", "03 Interior stairway or ramp", "04 Escalator: exterior, interior", "05 Entranceway, lobby", "09 Egress/exit, other", "10 Assembly or sales area, other", "11 Arena, assembly area w/ fixed seats - 100+ pers", "12 Assembly area without fixed seats - 100+ person", "13 Assembly area - less than 100 persons", "14 Common room, den, family room, living room", "15 Sales area, showroom (excludes display window)", "16 Art gallery, exhibit hall, library", "17 Swimming pool", "20 Function areas, other", "21 Bedroom < 5 persons included are jail or prison", "22 Bedroom - 5+ persons; including dormitory", "23 Dining room, cafeteria, bar area", "24 Cooking area, kitchen", "25 Bathroom, checkroom, lavatory, locker room", "26 Laundry area, wash house (laundry)", "27 Office", "28 Personal service area, barber/beauty salon area", "30 Technical processing areas, other", "31 Laboratory", "32 Dark room, photography area, or printing area", "33 Treatment - first aid area, surgery area", "34 Surgery area - major operations, operating room", "35 Computer room, control room or center", "36 Stage area - performance, basketball court, box", "37 Projection room, spotlight area", "38 Processing/manufacturing area, workroom", "40 Storage area, other", "41 Storage room, area, tank, or bin", "42 Closet", "43 Storage: supplies or tools; dead storage", "44 Records storage room, storage vault", "45 Shipping/receiving area; loading area, dock", "46 Chute/container - trash, rubbish, waste", "47 Vehicle storage area; garage, carport", "50 Service facilities, other", "51 Dumbwaiter or elevator shaft", "52 Conduit, pipe, utility, or ventilation shaft", "53 Light shaft", "54 Chute; laundry or mail, excluding trash chutes", "55 Duct: hvac, cable, exhaust, heating, or AC", "56 Display window", "58 Conveyor", "60 Equipment or service area, other", "61 Machinery room or area; elevator machinery room", "62 Heating room or area, water heater area", "63 Switchgear area, transformer vault", "64 Incinerator area", "65 Maintenance shop or area, paint shop or area", "66 Cell, test", "67 Enclosure, pressurized air", "68 Enclosure with enriched oxygen atmosphere", "70 Structural area, other", "71 Substructure area or space, crawl space", "72 Exterior balcony, unenclosed porch", "73 Ceiling and floor assembly, crawl space between", "74 Attic: vacant, crawl space above top story", "75 Wall assembly, concealed wall space", "76 Wall surface: exterior", "77 Roof surface: exterior", "78 Awning", "80 Vehicle area, other", "81 Passenger area of transportation equipment", "82 Cargo/trunk area—all vehicles", "83 Engine area, running gear, wheel area", "84 Fuel tank, fuel line", "85 Separate control area of transportation", "86 Exterior, exposed surface", "90 Outside area, other", "91 Railroad right-of-way: on or near", "92 Highway, parking lot, street: on or near", "93 Courtyard, patio, terrace", "94 Open area, outside; including farmland, field", "95 Wildland, woods", "96 Construction/renovation area", "97 Multiple areas", "98 Vacant structural area", "00 Other, not listed in tree", "UU Undetermined"})
        Me.Area_of_Fire_OriginComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "AreaOfFireOrigin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Heat_SourceComboBox.FormattingEnabled = True
        Me.Heat_SourceComboBox.Items.AddRange(New Object() {"10 Heat from powered equipment, other", "11 Spark,  flame from operating equipment", "12 Heat from operating equipment", "13 Electrical arcing", "40 Hot or smoldering object, other", "41 Heat, spark from friction", "42 Molten, hot material", "43 Hot ember or ash", "50 Explosives, fireworks, other", "51 Munitions", "53 Blasting agent, primer cord, black powder fuse", "54 Fireworks", "55 Model and amateur rockets", "56 Incendiary device", "60 Open flame or smoking materials, other", "61 Cigarette", "62 Pipe or cigar", "63 Heat from undetermined smoking material", "64 Match", "65 Lighter: cigarette, cigar", "66 Candle", "67 Warning or road flare; fuse", "68 Backfire from internal combustion engine", "69 Flame/torch used for lighting", "70 Chemical, natural heat source, other", "71 Sunlight", "72 Spontaneous combustion, chemical reaction", "73 Lightning discharge", "74 Other static discharge", "80 Heat spread from another fire, other", "81 Heat from direct flame, convection currents", "82 Radiated heat from another fire", "84 Conducted heat from another fire", "00 Other, not listed in tree", "97 Multiple Heat Sources", "UU Undetermined"})
        Me.Heat_SourceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "HeatSource", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Item_First_IgnitedComboBox.FormattingEnabled = True
        Me.Item_First_IgnitedComboBox.Items.AddRange(New Object() {"10 Structural component or finish, other", "11 Exterior roof covering, surface, finish", "12 Exterior sidewall covering, surface, finish", "13 Exterior trim, including doors", "14 Floor covering or rug/carpet/mat, surface", "15 Interior wall covering excluding drapes, etc.", "16 Interior ceiling covering or finish", "17 Structural member or framing", "18 Thermal, acoustical insulation", "20 Furniture, utensils, other", "21 Upholstered sofa, chair, vehicle seats", "22 Non-upholstered chair, bench", "23 Cabinetry (including built-in)", "24 Ironing board", "25 Appliance housing or casing", "26 Household utensils", "30 Soft goods, wearing apparel, other", "31 Mattress, pillow", "32 Bedding; blanket, sheet, comforter", "33 Linen; other than bedding", "34 Wearing apparel not on a person", "35 Wearing apparel on a person", "36 Curtain, blind, drapery, tapestry", "37 Goods not made up, including fabrics", "38 Luggage", "40 Adornment, recreational material, signs, other", "41 Christmas tree", "42 Decoration", "43 Sign, including outdoor signs such as billboard", "44 Chips, including wood chips", "45 Toy, game", "46 Awning, canopy", "47 Tarpaulin, tent", "50 Storage supplies, other", "51 Box, carton, bag, basket, barrel", "52 Material being used to make a product", "53 Pallet, skid (empty)", "54 Cord, rope, twine, yarn", "55 Packing, wrapping material", "56 Baled goods or material", "57 Bulk storage", "58 Palletized material, material stored on pallets", "59 Rolled, wound material (paper and fabrics)", "60 Liquids, piping, filters, other", "61 Atomized liquid, vaporized liquid, aerosol.", "62 Flammable liquid/gas - in/from engine or burner", "63 Flammable liquid/gas - in/from final container", "64 Flammable liquid/gas in container or pipe", "65 Flammable liquid/gas - uncontained", "66 Pipe, duct, conduit, hose", "67 Pipe, duct, conduit, hose covering", "68 Filter, including evaporative cooler pads", "70 Organic materials, other", "71 Agricultural crops", "72 Light vegetation - not crop, including grass", "73 Heavy vegetation - not crop, including trees", "74 Animal, living or dead", "75 Human, living or dead", "76 Cooking materials, including edible materials", "77 Feathers or fur, not on bird or animal", "81 Electrical wire, cable insulation", "82 Transformer, including transformer fluids", "83 Conveyor belt, drive belt, V-belt", "84 Tire", "85 Railroad ties", "86 Fence, pole", "87 Fertilizer", "88 Pyrotechnics, explosives", "91 Book", "92 Magazine, newspaper, writing paper", "93 Adhesive", "94 Dust, fiber, lint, including sawdust", "95 Film, residue, including paint and resin", "96 Rubbish, trash, waste", "97 Oily rags", "99 Multiple items first ignited", "00 Other, not listed in tree", "UU Undetermined"})
        Me.Item_First_IgnitedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ItemFirstIgnited", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Type_of_Material_First_IgnitedComboBox.FormattingEnabled = True
        Me.Type_of_Material_First_IgnitedComboBox.Items.AddRange(New Object() {"10 Flammable gas, other", "11 Natural gas", "12 LP gas", "13 Anesthetic gas", "14 Acetylene gas", "15 Hydrogen", "20 Flammable or combustible liquid, other", "21 Ether, pentane-type flammable liquid", "22 JP-4 jet fuel and methyl ethyl ketone", "23 Gasoline", "24 Turpentine, butyl-alcohol-type flammable liquid", "25 Kerosene, No.1 and 2 fuel oil, diesel fuel", "26 Cottonseed oil, creosote-oil-type combustible", "27 Cooking oil, transformer or lubricating oil", "28 Ethanol", "30 Volatile solid or chemical, other", "31 Fat, grease, butter, margarine, lard", "32 Petroleum jelly and non-food grease", "33 Polish, paraffin, wax", "34 Adhesive, resin, tar, glue, asphalt, pitch", "35 Paint, varnish—applied", "36 Combustible metal, included are magnesium", "37 Solid chemical, included are explosives", "38 Radioactive material", "41 Plastic", "50 Natural product, other", "51 Rubber, excluding synthetic rubbers", "52 Cork", "53 Leather", "54 Hay, straw", "55 Grain, natural fiber (preprocess)", "56 Coal, coke, briquettes, peat", "57 Food, starch, excluding fat and grease", "58 Tobacco", "60 Wood or paper, processed, other", "61 Wood chips, sawdust, shavings", "62 Round timber, including round posts, poles", "63 Sawn wood, including all finished lumber", "64 Plywood", "65 Fiberboard, particleboard, and hardboard", "66 Wood pulp, wood fiber", "67 Paper, including cellulose, waxed paper", "68 Cardboard", "70 Fabric, textile, fur, other", "71 Fabric, fiber, cotton, blends, rayon, wool", "74 Fur, silk, other fabric.", "75 Wig", "76 Human hair", "77 Plastic-coated fabric", "80 Material compounded with oil, other", "81 Linoleum", "82 Oilcloth", "86 Asphalt-treated material", "99 Multiple types of material", "00 Other, not listed in tree", "UU Undetermined"})
        Me.Type_of_Material_First_IgnitedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "TypeOfMateialFirstIgnited", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Contributing_FactorsComboBox.FormattingEnabled = True
        Me.Contributing_FactorsComboBox.Items.AddRange(New Object() {"10 Misuse of material or product, other", "11 Abandoned or discarded materials or products", "12 Heat source too close to combustibles.", "13 Cutting, welding too close to combustible", "14 Flammable liquid or gas spilled", "15 Improper fueling technique", "16 Flammable liquid used to kindle fire", "17 Washing part, painting with flammable liquid", "18 Improper container or storage procedure", "19 Playing with heat source", "20 Mechanical failure, malfunction, other", "21 Automatic control failure", "22 Manual control failure", "23 Leak or break", "25 Worn out", "26 Backfire", "27 Improper fuel used", "30 Electrical failure, malfunction, other", "31 Water-caused short-circuit arc", "32 Short-circuit arc from mechanical damage", "33 Short-circuit arc from worn insulation", "34 Unspecified short-circuit arc", "35 Arc from faulty contact, broken conductor", "36 Arc, spark from operating equipment", "37 Fluorescent light ballast", "40 Installation deficiency, other", "41 Design deficiency", "42 Construction deficiency", "43 Installation deficiency", "44 Manufacturing deficiency", "50 Operational deficiency, other", "51 Collision, knock down, run over, turn over", "52 Accidentally turned on, not turned off", "53 Equipment unattended", "54 Equipment overloaded", "55 Failure to clean", "56 Improper startup/shutdown procedure", "57 Equipment not used for purpose intended", "58 Equipment not operated properly", "60 Natural condition, other", "61 High wind", "62 Storm", "63 High water including floods", "64 Earthquake", "65 Volcanic action", "66 Animal", "70 Fire spread or control, other", "71 Exposure fire", "72 Rekindle", "73 Outside/open fire for debris or waste disposal", "74 Outside/open fire for warming or cooking", "75 Agriculture or land management burns", "00 Other Factors, not listed in tree", "NN None", "UU Undetermined"})
        Me.Contributing_FactorsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ContributingFactors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Fire_Suppression_FactorsComboBox.FormattingEnabled = True
        Me.Fire_Suppression_FactorsComboBox.Items.AddRange(New Object() {"100 Building construction or design, other", "112 Roof collapse", "113 Roof assembly combustible", "115 Solar panels", "121 Ceiling collapse", "125 Holes or openings in walls or ceilings", "131 Wall collapse", "132 Difficult to ventilate", "134 Combustible interior finish", "137 Balloon construction", "138 Internal arrangement of partitions", "139 Internal arrangement of stock or contents", "141 Floor collapse", "151 Lack of fire barrier walls or doors", "153 Transoms", "161 Attic undivided", "166 Insulation combustible", "173 Stairwell not enclosed", "174 Elevator shaft", "175 Dumbwaiter", "176 Ducts: vertical", "177 Chute: rubbish, garbage, laundry", "181 Supports unprotected", "182 Composite plywood I-beam construction", "183 Composite roof/floor sheathing construction", "185 Wood truss construction", "186 Metal truss construction", "187 Fixed bars, grills on windows or doors", "188 Quick release failure of bars", "192 Previously damaged by fire", "200 Act or omission, other", "213 Doors left open or outside door unsecured", "214 Fire doors blocked or did not close properly", "218 Violation of building or life safety code", "222 Illegal and clandestine drug operation", "232 Intoxication, drugs or alcohol", "253 Riot or civil disturbance", "254 Person(s) interfered with operations", "283 Accelerant used", "300 On-site materials, other", "311 Aisles blocked or improper width", "312 Significant  fuel load structure components", "313 Significant fuel load from contents", "314 Significant fuel load outside from natural", "315 Significant fuel load from man-made condition", "321 Radiological hazard onsite", "322 Biological hazard onsite", "323 Cryogenic hazard onsite", "324 Hazardous chemical, or oxidizer", "325 Flammable/combustible liquid hazard", "327 Explosives hazard present", "331 Decorations, included are crepe paper, garland", "341 Natural or other lighter-than-air gas present", "342 Liquefied Petroleum (LPG) gas present", "361 Combustible storage > 12 feet", "362 High rack storage", "400 Delays, other", "411 Delayed detection of fire", "412 Delayed reporting of fire", "413 Alarm system malfunction", "414 Alarm system shut off for valid reason", "415 Alarm system inappropriately shut off", "421 Unable to contact fire department", "424 Information incomplete or incorrect", "425 Communications problem", "431 Blocked  or obstructed roadway", "434 Poor access for fire department apparatus", "435 Traffic delay", "436 Trouble finding location", "437 Size, height, or other building characteristic", "438 Power lines down/arcing", "444 Secured area", "445 Guard dogs", "446 Aggressive animals, excluding guard dogs", "447 Delayed due to evaluation of HazMat", "448 Locked or jammed doors", "451 Apparatus failure before arrival at incident", "452 Hydrants inoperative", "461 Airspace restriction", "462 Military activity", "481 Closest apparatus unavailable", "500 Protective equipment, other", "510 Automatic fire suppression system problem", "520 Automatic sprinkler, standpipe problem", "531 Water supply inadequate: private", "532 Water supply inadequate: public", "543 Electrical power outage", "561 Failure of rated fire protection assembly", "562 Protective equipment negated", "600 Egress/exit problem, other", "611 Occupancy load above legal limit", "612 Evacuation activity impeded FD access", "613 Window type impeded egress", "614 Windowless wall", "621 Young occupants", "622 Elderly occupants", "623 Physically disabled occupants", "624 Mentally disabled occupants", "625 Physically restrained/confined occupants", "626 Medically disabled occupants", "641 Special Event", "642 Public Gathering", "700 Natural conditions, other", "711 Drought or low fuel moisture", "712 Humidity, low", "713 Humidity, high", "714 Temperature, low", "715 Temperature, high", "721 Fog", "722 Flooding", "723 Ice", "724 Rain", "725 Snow", "732 Wind, including hurricanes or tornadoes", "741 Earthquake", "760 Unusual vegetation fuel loading", "771 Threatened or endangered species", "772 Timber sale activity", "773 Fire restriction", "774 Historic disturbance", "775 Urban-wildland interface area", "000 Other Suppression Factor, not listed in tree", "NNN None"})
        Me.Fire_Suppression_FactorsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "FireSuppressionFactors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CauseLabel.AutoSize = True
        Me.CauseLabel.Text = "Cause of ignition"
        Me.CauseLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.CauseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WildlandFireLabel.AutoSize = True
        Me.WildlandFireLabel.Text = "Wildland acres burned"
        Me.WildlandFireLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.WildlandFireLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.AutoSize = True
        Me.Wildland_Acres_BurnedNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Wildland_Acres_BurnedNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "WildlandAcresBurned", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.AutoSize = True
        Me.AgeNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.AgeNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "Age", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Juvenile_ArsonCheckBox.AutoSize = True
        Me.Juvenile_ArsonCheckBox.Text = "Juvenile arson"
        Me.Juvenile_ArsonCheckBox.UseVisualStyleBackColor = True
        Me.Juvenile_ArsonCheckBox.DataBindings.Add("Checked", Me.IncidentsBindingSource, "JuvenileArson", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.GenderComboBox.FormattingEnabled = True
        Me.GenderComboBox.Items.AddRange(New Object() {"1 Male", "2 Female"})
        Me.GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "Gender", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Human_FactorsComboBox.FormattingEnabled = True
        Me.Human_FactorsComboBox.Items.AddRange(New Object() {"N None", "1 Asleep", "2 Possibly impaired by alcohol or drugs", "3 Unattended or unsupervised person", "4 Possibly mentally disabled", "5 Physically disabled", "6 Multiple persons involved", "7 Age was a factor"})
        Me.Human_FactorsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "HumanFactors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cause_of_IgnitionComboBox.FormattingEnabled = True
        Me.Cause_of_IgnitionComboBox.Items.AddRange(New Object() {"1 Intentional", "2 Unintentional", "3 Failure of equipment or heat source", "4 Act of nature", "5 Cause under investigation", "U Cause undetermined after investigation"})
        Me.Cause_of_IgnitionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "CauseOfIgnition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Equipment involved in ignition"
        Me.Label1.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.AutoSize = True
        Me.Equipment_YearNumericUpDown.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.Equipment_YearNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "EquipmentYear", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Equipment_Serial_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EquipmentSerialNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Equipment_ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EquipmentModel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Equipment_BrandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EquipmentBrand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Equipment_Power_SourceComboBox.FormattingEnabled = True
        Me.Equipment_Power_SourceComboBox.Items.AddRange(New Object() {"10 Electrical, other", "11 Electrical line voltage", "12 Electrical low voltage", "20 Gas fuels, other", "21 Natural gas", "22 LP gas", "30 Liquid fuels, other", "31 Gasoline", "32 Kerosene, diesel, fuel oil", "40 Solid fuels, other", "41 Wood, paper", "42 Coal, charcoal", "50 Chemicals", "60 Mechanical", "70 Other power source", "00 Other power source", "UU Undetermined"})
        Me.Equipment_Power_SourceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EquipmentPowerSource", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Equipment_InvolvedComboBox.FormattingEnabled = True
        Me.Equipment_InvolvedComboBox.Items.AddRange(New Object() {"100 Heating, air conditioning, other", "111 Air conditioner", "112 Heat pump", "113 Fan", "114 Humidifier, non-heat producing", "115 Ionizer", "116 Dehumidifier, portable", "117 Evaporative cooler, cooling tower", "120 Fireplace, chimney, other", "121 Fireplace, masonry", "122 Fireplace, factory-built", "123 Fireplace, insert/stove", "124 Stove, heating", "125 Chimney connector, vent connector", "126 Chimney: brick, stone, masonry", "127 Chimney: metal, including stovepipe, flue", "131 Furnace, local heating unit, built-in", "132 Furnace, central heating unit", "133 Boiler (power, process, heating)", "141 Heater", "142 Heater, catalytic", "143 Heater, oil filled", "144 Heat lamp", "145 Heat tape", "151 Water heater", "152 Steam line, heat pipe, hot air duct", "200 Electrical distribution, power transfer, other", "210 Electrical wiring, other", "211 Electrical power (utility) line", "212 Electrical service supply wires from utility", "213 Electric meter, meter box", "214 Wiring from meter box to circuit breaker box", "215 Panel board, switchboard, circuit breaker box", "216 Electrical branch circuit", "217 Outlet, receptacle", "218 Wall-type switch", "219 Ground-fault interrupter (GFI), portable, plug", "221 Transformer, distribution-type", "222 Overcurrent, disconnect equipment", "223 Transformer, low voltage", "224 Generator", "225 Inverter", "226 Uninterrupted power supply (UPS)", "227 Surge protector", "228 Battery charger, rectifier", "229 Battery", "230 Lamp, lighting, other", "231 Lamp: tabletop, floor, desk", "232 Lantern, flashlight", "233 Incandescent lighting fixture", "234 Fluorescent lighting fixture, ballast", "235 Halogen lighting fixture or lamp", "236 Sodium, mercury vapor lighting fixtures", "237 Portable or movable work light, trouble light", "238 Light bulb", "241 Night light", "242 Decorative lights, line voltage", "243 Decorative or landscape lighting, low voltage", "244 Sign", "251 Fence, electric", "252 Traffic control device", "253 Lightning rod, arrester/grounding device", "260 Cord, plug, other", "261 Power cord, plug; detachable from appliance", "262 Power cord, plug; permanently attached", "263 Extension cord", "300 Shop tools and industrial equipment, other", "310 Power tools, other", "311 Power saw", "312 Power lathe", "313 Power shaper, router, jointer, planer", "314 Power cutting tool", "315 Power drill, screwdriver", "316 Power sander, grinder, buffer, polisher", "317 Power hammer, including jackhammers", "318 Power nail gun, stud driver, stapler", "321 Paint dipper", "322 Paint flow coating machine", "323 Paint mixing machine", "324 Paint sprayer", "325 Coating machine, including asphalt-saturating", "331 Welding torch.", "332 Cutting torch", "333 Burners", "334 Soldering equipment", "340 Hydraulic equipment, other", "341 Air compressor", "342 Gas compressor", "343 Atomizing equipment", "344 Pump", "345 Wet/dry vacuum (shop vacuum)", "346 Hoist, lift, crane", "347 Powered jacking equipment", "348 Drilling machinery or equipment", "351 Heat-treating equipment", "352 Incinerator", "353 Industrial furnace, oven, kiln", "354 Tarpot, tar kettle", "355 Casting, molding, forging equipment", "356 Distilling equipment", "357 Digester, reactor", "358 Extractor, waste recovery machine", "361 Conveyor", "362 Power transfer belts", "363 Power takeoff", "364 Powered valves.", "365 Bearing or brake", "371 Picking, carding, weaving machine", "372 Testing equipment", "373 Gas regulator", "374 Motor, separate", "375 Internal combustion engine (nonvehicular)", "376 Printing press", "377 Car washing equipment", "400 Commercial and medical equipment, other", "410 Medical equipment, other", "411 Dental, medical, or other powered bed or chair", "412 Dental equipment, other", "413 Dialysis equipment", "414 Medical imaging equipment", "415 Medical monitoring equipment", "416 Oxygen administration equipment", "417 Radiological equipment, x-ray", "418 Sterilizer: medical", "419 Therapeutic equipment", "421 Transmitter", "422 Telephone switching gear, including PBX", "423 TV monitor array", "424 Studio-type TV camera", "425 Studio-type sound recording equipment", "426 Radar equipment", "431 Amusement ride equipment", "432 Ski lift", "433 Elevator or lift", "434 Escalator", "441 Microfilm, microfiche viewing equipment", "442 Photo processing equipment", "443 Vending machine", "444 Nonvideo arcade game", "445 Water fountain, water cooler", "446 Telescope", "450 Laboratory equipment, other", "451 Electron microscope", "500 Gardening and agricultural equipment, other", "511 Combine, threshing machine", "512 Hay processing equipment", "513 Farm elevator or conveyor", "514 Silo loader, unloader, screw/sweep auger", "515 Feed grinder, mixer, blender", "516 Milking machine", "517 Pasteurizer", "518 Cream separator", "521 Sprayer: farm or garden", "522 Chain saw", "523 Weed burner", "524 Lawn mower", "525 Lawn, landscape trimmer, edger", "531 Lawn vacuum", "532 Leaf blower", "533 Mulcher, grinder, chipper", "534 Snow blower, thrower", "535 Log splitter", "536 Post hole auger", "537 Post driver, pile driver", "538 Tiller, cultivator", "600 Kitchen and cooking equipment, other", "611 Blender, juicer, food processor, mixer", "612 Coffee grinder", "621 Can opener", "622 Knife", "623 Knife sharpener", "631 Coffee maker or teapot", "632 Food warmer, hot plate", "633 Kettle", "634 Popcorn popper", "635 Pressure cooker or canner", "636 Slow cooker", "637 Toaster, toaster oven, countertop broiler", "638 Waffle iron, griddle", "639 Wok, frying pan, skillet", "641 Bread-making machine", "642 Deep fryer", "643 Grill, hibachi, barbecue", "644 Microwave oven", "645 Oven, rotisserie", "646 Range, stove", "647 Steam table, warming drawer/table", "651 Dishwasher", "652 Freezer when separate from refrigerator", "653 Garbage disposer", "654 Grease hood/duct exhaust fan", "655 Ice maker (separate from refrigerator)", "656 Refrigerator, refrigerator/freezer", "700 Electronic equipment, other", "710 Computer device, other", "711 Computer", "712 Computer storage device: external", "713 Computer modem, external", "714 Computer monitor", "715 Computer printer", "716 Computer projection device, LCD panel, project", "720 Office equipment, other", "721 Adding machine, calculator", "722 Telephone or answering machine", "723 Cash register", "724 Copier", "725 Fax machine", "726 Paper shredder", "727 Postage, shipping meter equipment", "728 Typewriter", "730 Musical instrument, other", "731 Guitar", "732 Piano, organ", "733 Musical synthesizer or keyboard", "740 Sound recording or receiving equipment, other", "741 CD player (audio)", "742 Laser disk player", "743 Radio", "744 Radio, two way", "745 Record player, phonograph, turntable", "747 Speakers, audio; separate components", "748 Stereo equipment", "749 Tape recorder or player", "750 Video equipment, other", "751 Cable converter box", "752 Projector: film, slide, overhead", "753 Television", "754 VCR or VCR-TV combination", "755 Video game - electronic", "756 Camcorder, video camera", "757 Photographic camera and equipment", "800 Personal and household equipment, other", "811 Clothes dryer", "812 Trash compactor", "813 Washer/dryer combination", "814 Washing machine - clothes", "821 Hot tub, whirlpool, spa", "822 Swimming pool equipment", "830 Floor care equipment, other", "831 Broom, electric", "864 Gas detector", "865 Intercom", "866 Smoke or heat detector, fire alarm", "868 Thermostat", "871 Ashtray", "872 Charcoal lighter, utility lighter", "873 Cigarette lighter, pipe lighter", "874 Fire-extinguishing equipment", "875 Insect trap", "877 Novelty lighter", "876 Timer", "881 Model vehicles.", "882 Toy, powered", "883 Woodburning kit", "891 Clock", "892 Gun", "893 Jewelry-cleaning machine", "894 Scissors", "895 Sewing machine", "896 Shoe polisher", "897 Sterilizer, non-medical", "000 Other Equipment Involved, not listed in tree", "NNN None", "UUU Undetermined"})
        Me.Equipment_InvolvedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EquipmentInvolved", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Equipment_PortabilityComboBox.FormattingEnabled = True
        Me.Equipment_PortabilityComboBox.Items.AddRange(New Object() {"1 Portable", "2 Stationary"})
        Me.Equipment_PortabilityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EquipmentPortability", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BuildingDamageLabel.AutoSize = True
        Me.BuildingDamageLabel.Text = "Building damage"
        Me.BuildingDamageLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.BuildingDamageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.AutoSize = True
        Me.BuildingSizeLabel.AutoSize = True
        Me.BuildingSizeLabel.Text = "Building size (stories above, below, of origin, length, width)"
        Me.BuildingSizeLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.BuildingSizeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.AutoSize = True
        Me.StructureLabel.AutoSize = True
        Me.StructureLabel.Text = "Structure"
        Me.StructureLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.StructureLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.AutoSize = True
        Me.Fire_SpreadComboBox.FormattingEnabled = True
        Me.Fire_SpreadComboBox.Items.AddRange(New Object() {"1 Confined to object of origin", "2 Confined to room of origin", "3 Confined to floor of origin", "4 Confined to building of origin", "5 Beyond building of origin"})
        Me.Fire_SpreadComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "FireSpread", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Building_StatusComboBox.FormattingEnabled = True
        Me.Building_StatusComboBox.Items.AddRange(New Object() {"1 Under construction", "2 Occupied & operating", "3 Idle, not routinely used", "4 Under major renovation", "5 Vacant and secured", "6 Vacant and unsecured", "7 Being demolished", "0 Other", "U Undetermined"})
        Me.Building_StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "BuildingStatus", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Structure_TypeComboBox.FormattingEnabled = True
        Me.Structure_TypeComboBox.Items.AddRange(New Object() {"1 Enclosed building", "2 Fixed portable or mobile structure", "3 Open structure", "4 Air-supported structure", "5 Tent", "6 Open platform", "7 Underground structure", "8 Connective structure", "0 Other type of structure"})
        Me.Structure_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "StructureType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Building_Width_FeetNumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Building_Width_FeetNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "BuildingWidthFeet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Building_Lenght_FeetNumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Building_Lenght_FeetNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "BuildingLenghtFeet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Story_of_Fire_OriginNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Story_of_Fire_OriginNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "StoryOfFireOrigin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Stories_Below_GradeNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Stories_Below_GradeNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "StoriesBelowGrade", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Stories_Above_GradeNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Stories_Above_GradeNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "StoriesAboveGrade", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.lblNumberOfFloorsWithDamage.AutoSize = True
        Me.lblNumberOfFloorsWithDamage.Text = "Floors with minor, significant, heavy, extreme damage"
        Me.Number_of_Floors_with_Minor_DamageNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Floors_with_Minor_DamageNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfFloorsWithMinorDamage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Number_of_Floors_with_Significant_DamageNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Floors_with_Significant_DamageNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfFloorsWithSignificantDamage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Number_of_Floors_with_Heavy_DamageNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Floors_with_Heavy_DamageNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfFloorsWithHeavyDamage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Number_of_Floors_with_Extreme_DamageNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Floors_with_Extreme_DamageNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfFloorsWithExtremeDamage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Pre_Incident_Content_ValueNumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Pre_Incident_Content_ValueNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "PreIncidentContentValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Moble_Property_Vin_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MoblePropertyVinNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Moble_Property_YearNumericUpDown.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.Moble_Property_YearNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "MoblePropertyYear", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Moble_Property_Licence_PlateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MoblePropertyLicencePlate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Moble_Property_StateComboBox.FormattingEnabled = True
        Me.Moble_Property_StateComboBox.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY", "PR", "VI", "GU", "AS", "MP"})
        Me.Moble_Property_StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MoblePropertyState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Moble_Property_ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MoblePropertyModel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Mobile_Property_MakeComboBox.FormattingEnabled = True
        Me.Mobile_Property_MakeComboBox.Items.AddRange(New Object() {"AC Acura", "AM American Motors", "AU Audi", "BL Buell", "BM BMW", "BU Buick", "CA Cadillac", "CH Chevrolet", "CR Chrysler", "DA Daewoo", "DO Dodge", "DU Ducati", "FR Freightliner", "FO Ford", "GM GMC", "HA Harley-Davidson", "HO Honda", "HY Hyundai", "IN Infiniti", "IS Isuzu", "IT International", "JA Jaguar", "JE Jeep", "KI Kia", "KW Kenworth", "LA Land Rover", "LE Lexus", "LI Lincoln", "MA Mazda", "ME Mercedes-Benz", "MR Mercury", "MI Mitsubishi", "NI Nissan", "OL Oldsmobile", "PE Peterbilt", "PL Plymouth", "PO Pontiac", "PR Porsche", "SA Saab", "SN Saturn", "SU Subaru", "SZ Suzuki", "TO Toyota", "TR Triumph", "VO Volvo", "VW Volkswagen", "YA Yamaha", "00 Other make", "UU Undetermined"})
        Me.Mobile_Property_MakeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MobilePropertyMake", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Mobile_Property_TypeComboBox.FormattingEnabled = True
        Me.Mobile_Property_TypeComboBox.Items.AddRange(New Object() {"10 Passenger or road vehicles, other", "11 Automobile, ambulance, race car", "12 Bus, school bus, trackless trolley", "13 Off-road recreational vehicle", "14 Motor home, camper, bookmobile.", "15 Trailer - travel, designed to be towed", "16 Trailer - camping, collapsible", "17 Mobile home", "18 Motorcycle, trail bike", "20 Freight road transport vehicle, other", "21 General use truck, dump truck, fire apparatus", "22 Pickup truck, hauling rig (non-motorized)", "23 Trailer - semi, designed for freight", "24 Tank truck - nonflammable cargo", "25 Tank truck - flammable or combustible liquid", "26 Tank truck - compressed gas or LP-gas", "27 Garbage, waste, refuse truck", "30 Rail transport vehicle, other", "31 Diner car, passenger car", "32 Box, freight, or hopper car", "33 Tank car", "34 Container or piggyback car", "35 Engine/locomotive", "36 Rapid transit car, trolley - self-powered", "37 Maintenance equipment car", "40 Water transport vessel, other", "41 Boat less than 65 ft", "42 Boat or ship >= 65 ft", "43 Cruise liner or passenger ship", "44 Tank ship", "45 Personal water craft", "46 Cargo or military ship > 1,000 tons", "47 Non-self-propelled vessel", "48 Commercial fishing or processing vessel", "49 Sailboats", "50 Air transport vehicles, other", "51 Personal aircraft less than 12,500 lb", "52 Personal aircraft >= 12,500 lb", "53 Commercial aircraft: propeller", "54 Commercial aircraft: turbine powered", "55 Helicopters, nonmilitary", "56 Military fixed-wing aircraft", "57 Military non-fixed-wing aircraft", "58 Balloon vehicles", "60 Industrial, construction, agricultural, other", "61 Construction vehicle", "63 Loader - industrial, fork lift, tow motor, stac", "64 Crane", "65 Agricultural vehicle, baler, chopper", "67 Timber harvest vehicle", "71 Home, garden vehicle", "73 Shipping container, mechanically moved", "74 Armored vehicle", "75 Missile, rocket, space vehicle", "76 Aerial tramway vehicle", "00 Mobile Property Other, not listed in tree", "NN None"})
        Me.Mobile_Property_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MobilePropertyType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Mobile property"
        Me.Label6.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.AutoSize = True
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Mobile property involvement"
        Me.Label5.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.AutoSize = True
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        Me.NoneRadioButton.AutoSize = True
        Me.NoneRadioButton.Text = "None"
        Me.NoneRadioButton.UseVisualStyleBackColor = True
        Me.InvolvedInIgnitionRadioButton.AutoSize = True
        Me.InvolvedInIgnitionRadioButton.Text = "Involved in ignition, but did not burn"
        Me.InvolvedInIgnitionRadioButton.UseVisualStyleBackColor = True
        Me.CausedIgnitionRadioButton.AutoSize = True
        Me.CausedIgnitionRadioButton.Text = "Involved in ignition and burned"
        Me.CausedIgnitionRadioButton.UseVisualStyleBackColor = True
        Me.NotInvolvedRadioButton.AutoSize = True
        Me.NotInvolvedRadioButton.Text = "Not involved in ignition, but burned"
        Me.NotInvolvedRadioButton.UseVisualStyleBackColor = True
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Fire service casualties"
        Me.Label7.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.AutoSize = True
        Me.LabelDetectorType.AutoSize = True
        Me.LabelDetectorType.Text = "Detector type"
        Me.LabelDetectorType.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelDetectorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelDetectorType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDetectorType.AutoSize = True
        Me.GroupBox4.AutoSize = True
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        Me.SprinklerFlowRadioButton.AutoSize = True
        Me.SprinklerFlowRadioButton.Text = "Sprinkler, water flow detection"
        Me.SprinklerFlowRadioButton.UseVisualStyleBackColor = True
        Me.SmokeHeatRadioButton.AutoSize = True
        Me.SmokeHeatRadioButton.Text = "Combination smoke - heat"
        Me.SmokeHeatRadioButton.UseVisualStyleBackColor = True
        Me.HeatRadioButton.AutoSize = True
        Me.HeatRadioButton.Text = "Heat"
        Me.HeatRadioButton.UseVisualStyleBackColor = True
        Me.SmokeRadioButton.AutoSize = True
        Me.SmokeRadioButton.Text = "Smoke"
        Me.SmokeRadioButton.UseVisualStyleBackColor = True
        Me.LabelPowerSupply.AutoSize = True
        Me.LabelPowerSupply.Text = "Detector power supply"
        Me.LabelPowerSupply.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelPowerSupply.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelPowerSupply.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelPowerSupply.AutoSize = True
        Me.GroupBox5.AutoSize = True
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = ""
        Me.HardwiredBatteryRadioButton.AutoSize = True
        Me.HardwiredBatteryRadioButton.Text = "Hardwire with battery"
        Me.HardwiredBatteryRadioButton.UseVisualStyleBackColor = True
        Me.PluginRadioButton.AutoSize = True
        Me.PluginRadioButton.Text = "Plug-in"
        Me.PluginRadioButton.UseVisualStyleBackColor = True
        Me.HardwiredRadioButton.AutoSize = True
        Me.HardwiredRadioButton.Text = "Hardwire only"
        Me.HardwiredRadioButton.UseVisualStyleBackColor = True
        Me.BatteryRadioButton.AutoSize = True
        Me.BatteryRadioButton.Text = "Battery only"
        Me.BatteryRadioButton.UseVisualStyleBackColor = True
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Detector presence"
        Me.Label9.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelDetectorPresent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDetectorPresent.AutoSize = True
        Me.GroupBox3.AutoSize = True
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        Me.UndeterminedRadioButton.AutoSize = True
        Me.UndeterminedRadioButton.Text = "Undetermined"
        Me.UndeterminedRadioButton.UseVisualStyleBackColor = True
        Me.NonePresentRadioButton.AutoSize = True
        Me.NonePresentRadioButton.Text = "None present"
        Me.NonePresentRadioButton.UseVisualStyleBackColor = True
        Me.DetectorPresentRadioButton.AutoSize = True
        Me.DetectorPresentRadioButton.Text = "Present"
        Me.DetectorPresentRadioButton.UseVisualStyleBackColor = True
        Me.OtherDetRadioButton.AutoSize = True
        Me.OtherDetRadioButton.Text = "Other"
        Me.OtherDetRadioButton.UseVisualStyleBackColor = True
        Me.MoreDetRadioButton.AutoSize = True
        Me.MoreDetRadioButton.Text = "More than 1 type present"
        Me.MoreDetRadioButton.UseVisualStyleBackColor = True
        Me.UndetermindDetRadioButton.AutoSize = True
        Me.UndetermindDetRadioButton.Text = "Undetermined"
        Me.UndetermindDetRadioButton.UseVisualStyleBackColor = True
        Me.PlugBatteryRadioButton.AutoSize = True
        Me.PlugBatteryRadioButton.Text = "Plug-in with battery"
        Me.PlugBatteryRadioButton.UseVisualStyleBackColor = True
        Me.UndeterminedPowerRadioButton.AutoSize = True
        Me.UndeterminedPowerRadioButton.Text = "Undetermined"
        Me.UndeterminedPowerRadioButton.UseVisualStyleBackColor = True
        Me.OtherPowerRadioButton.AutoSize = True
        Me.OtherPowerRadioButton.Text = "Other"
        Me.OtherPowerRadioButton.UseVisualStyleBackColor = True
        Me.MultiplePowerRadioButton.AutoSize = True
        Me.MultiplePowerRadioButton.Text = "Multiple detectors & power supplies"
        Me.MultiplePowerRadioButton.UseVisualStyleBackColor = True
        Me.MechanicalRadioButton.AutoSize = True
        Me.MechanicalRadioButton.Text = "Mechanical"
        Me.MechanicalRadioButton.UseVisualStyleBackColor = True
        Me.LabelDetectorOperation.AutoSize = True
        Me.LabelDetectorOperation.Text = "Detector operation"
        Me.LabelDetectorOperation.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelDetectorOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelDetOperaton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDetOperaton.AutoSize = True
        Me.GroupBox6.AutoSize = True
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = ""
        Me.UndeterminedOperationRadioButton.AutoSize = True
        Me.UndeterminedOperationRadioButton.Text = "Undetermined"
        Me.UndeterminedOperationRadioButton.UseVisualStyleBackColor = True
        Me.FailedtoOperateRadioButton.AutoSize = True
        Me.FailedtoOperateRadioButton.Text = "Detector failed to operate"
        Me.FailedtoOperateRadioButton.UseVisualStyleBackColor = True
        Me.OperatedProperlyRadioButton.AutoSize = True
        Me.OperatedProperlyRadioButton.Text = "Detector operated"
        Me.OperatedProperlyRadioButton.UseVisualStyleBackColor = True
        Me.FireTooSmallRadioButton.AutoSize = True
        Me.FireTooSmallRadioButton.Text = "Fire too small to activate"
        Me.FireTooSmallRadioButton.UseVisualStyleBackColor = True
        Me.LabelDetEffectiveness.AutoSize = True
        Me.LabelDetEffectiveness.Text = "Detector effectiveness"
        Me.LabelDetEffectiveness.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelDetEffectiveness.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FoamRadioButton.AutoSize = True
        Me.FoamRadioButton.Text = "Foam system"
        Me.FoamRadioButton.UseVisualStyleBackColor = True
        Me.DryChemRadioButton.AutoSize = True
        Me.DryChemRadioButton.Text = "Dry chemical system"
        Me.DryChemRadioButton.UseVisualStyleBackColor = True
        Me.OtherSprinklerRadioButton.AutoSize = True
        Me.OtherSprinklerRadioButton.Text = "Other sprinkler system"
        Me.OtherSprinklerRadioButton.UseVisualStyleBackColor = True
        Me.DryPipeRadioButton.AutoSize = True
        Me.DryPipeRadioButton.Text = "Dry-pipe sprinkler"
        Me.DryPipeRadioButton.UseVisualStyleBackColor = True
        Me.WetPipeRadioButton.AutoSize = True
        Me.WetPipeRadioButton.Text = "Wet-pipe sprinkler"
        Me.WetPipeRadioButton.UseVisualStyleBackColor = True
        Me.LabelSprinklerOperation.AutoSize = True
        Me.LabelSprinklerOperation.Text = "System operation (heads activated)"
        Me.LabelSprinklerOperation.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelSprinklerOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelSprinklerOperation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSprinklerOperation.AutoSize = True
        Me.GroupBox11.AutoSize = True
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = ""
        Me.OperationUnderminedRadioButton.AutoSize = True
        Me.OperationUnderminedRadioButton.Text = "Undetermined"
        Me.OperationUnderminedRadioButton.UseVisualStyleBackColor = True
        Me.SprinklerOtherRadioButton.AutoSize = True
        Me.SprinklerOtherRadioButton.Text = "Other"
        Me.SprinklerOtherRadioButton.UseVisualStyleBackColor = True
        Me.SprinklerFailedToOperateRadioButton.AutoSize = True
        Me.SprinklerFailedToOperateRadioButton.Text = "Failed to operate"
        Me.SprinklerFailedToOperateRadioButton.UseVisualStyleBackColor = True
        Me.SprinklerFireTooSmallRadioButton.AutoSize = True
        Me.SprinklerFireTooSmallRadioButton.Text = "Fire too small to activate"
        Me.SprinklerFireTooSmallRadioButton.UseVisualStyleBackColor = True
        Me.SystemNotEffectiveRadioButton.AutoSize = True
        Me.SystemNotEffectiveRadioButton.Text = "Operated and not effective"
        Me.SystemNotEffectiveRadioButton.UseVisualStyleBackColor = True
        Me.EffectiveRadioButton.AutoSize = True
        Me.EffectiveRadioButton.Text = "Operated and effective"
        Me.EffectiveRadioButton.UseVisualStyleBackColor = True
        Me.Number_of_Heads_ActivatedNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number_of_Heads_ActivatedNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "NumberOfHeadsActivated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.LabelSystemFailure.AutoSize = True
        Me.LabelSystemFailure.Text = "Reason for failure"
        Me.LabelSystemFailure.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelSystemFailure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelSystemFailure.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSystemFailure.AutoSize = True
        Me.GroupBox12.AutoSize = True
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = ""
        Me.UndetermindSprinklerFailureRadioButton.AutoSize = True
        Me.UndetermindSprinklerFailureRadioButton.Text = "Undetermined"
        Me.UndetermindSprinklerFailureRadioButton.UseVisualStyleBackColor = True
        Me.OtherSprinklerFailureRadioButton.AutoSize = True
        Me.OtherSprinklerFailureRadioButton.Text = "Other"
        Me.OtherSprinklerFailureRadioButton.UseVisualStyleBackColor = True
        Me.ManualInterventionRadioButton.AutoSize = True
        Me.ManualInterventionRadioButton.Text = "Manual intervention"
        Me.ManualInterventionRadioButton.UseVisualStyleBackColor = True
        Me.LackOfMaintenanceRadioButton.AutoSize = True
        Me.LackOfMaintenanceRadioButton.Text = "Lack of maintenance"
        Me.LackOfMaintenanceRadioButton.UseVisualStyleBackColor = True
        Me.FireNotInAreaRadioButton.AutoSize = True
        Me.FireNotInAreaRadioButton.Text = "Fire not in area protected"
        Me.FireNotInAreaRadioButton.UseVisualStyleBackColor = True
        Me.InapproporiateRadioButton.AutoSize = True
        Me.InapproporiateRadioButton.Text = "Inappropriate system for type of fire"
        Me.InapproporiateRadioButton.UseVisualStyleBackColor = True
        Me.DidNotReachFireRadioButton.AutoSize = True
        Me.DidNotReachFireRadioButton.Text = "Agent discharged but did not reach fire"
        Me.DidNotReachFireRadioButton.UseVisualStyleBackColor = True
        Me.NotEnoughAgentRadioButton.AutoSize = True
        Me.NotEnoughAgentRadioButton.Text = "Not enough agent discharged"
        Me.NotEnoughAgentRadioButton.UseVisualStyleBackColor = True
        Me.SystemOffRadioButton.AutoSize = True
        Me.SystemOffRadioButton.Text = "System shut off"
        Me.SystemOffRadioButton.UseVisualStyleBackColor = True
        Me.SystemDamagedRadioButton.AutoSize = True
        Me.SystemDamagedRadioButton.Text = "System components damaged"
        Me.SystemDamagedRadioButton.UseVisualStyleBackColor = True
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Hazardous materials release"
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.AutoSize = True
        Me.GroupBox13.AutoSize = True
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = ""
        Me.HazMatDieselRadioButton.AutoSize = True
        Me.HazMatDieselRadioButton.Text = "Diesel fuel/fuel oil: vehicle fuel tank or portable storage"
        Me.HazMatDieselRadioButton.UseVisualStyleBackColor = True
        Me.HazMatLargeSpillRadioButton.AutoSize = True
        Me.HazMatLargeSpillRadioButton.Text = "Other: special HazMat actions required or spill >= 55 gal"
        Me.HazMatLargeSpillRadioButton.UseVisualStyleBackColor = True
        Me.HazMatPaintRadioButton.AutoSize = True
        Me.HazMatPaintRadioButton.Text = "Paint: from paint cans totaling < 55 gallons"
        Me.HazMatPaintRadioButton.UseVisualStyleBackColor = True
        Me.HazMatMotorOilRadioButton.AutoSize = True
        Me.HazMatMotorOilRadioButton.Text = "Motor oil: from engine or portable container"
        Me.HazMatMotorOilRadioButton.UseVisualStyleBackColor = True
        Me.HazMatChemRadioButton.AutoSize = True
        Me.HazMatChemRadioButton.Text = "Household solvents: home/office spill, cleanup only"
        Me.HazMatChemRadioButton.UseVisualStyleBackColor = True
        Me.hazMatKeroRadioButton.AutoSize = True
        Me.hazMatKeroRadioButton.Text = "Kerosene: fuel burning equipment or portable storage"
        Me.hazMatKeroRadioButton.UseVisualStyleBackColor = True
        Me.HazMatGasolineRadioButton.AutoSize = True
        Me.HazMatGasolineRadioButton.Text = "Gasoline: vehicle fuel tank or portable container"
        Me.HazMatGasolineRadioButton.UseVisualStyleBackColor = True
        Me.HazmatLpGasRadioButton.AutoSize = True
        Me.HazmatLpGasRadioButton.Text = "Propane gas: <21-lb tank"
        Me.HazmatLpGasRadioButton.UseVisualStyleBackColor = True
        Me.HazmatNatGasRadioButton.AutoSize = True
        Me.HazmatNatGasRadioButton.Text = "Natural gas: slow leak, no evacuation or HazMat actions"
        Me.HazmatNatGasRadioButton.UseVisualStyleBackColor = True
        Me.HazmatNoneRadioButton.AutoSize = True
        Me.HazmatNoneRadioButton.Text = "None"
        Me.HazmatNoneRadioButton.UseVisualStyleBackColor = True
        Me.LabelChemTransaction.AutoSize = True
        Me.LabelChemTransaction.Text = "Chemical released"
        Me.LabelChemTransaction.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelChemTransaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelChemTransaction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelChemTransaction.AutoSize = True
        Me.Dot_Hazard_ClassComboBox.FormattingEnabled = True
        Me.Dot_Hazard_ClassComboBox.Items.AddRange(New Object() {"11 Explosives, mass explosion hazard", "12 Explosives, projection hazard", "13 Explosives, fire hazard", "14 Explosives, no significant blast hazard", "15 Very insensitive explosives", "16 Extremely insensitive detonating articles", "21 Flammable gases", "22 Nonflammable compressed gases", "23 Poison gases", "31 Flammable liquids", "41 Flammable solids", "42 Spontaneously combustible materials", "43 Dangerous when wet materials", "51 Oxidizers", "52 Organic peroxides", "61 Poisonous materials", "62 Infectious substances", "70 Radioactive materials", "80 Corrosives", "90 Miscellaneous hazardous materials", "00 Other"})
        Me.Dot_Hazard_ClassComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DotHazardClass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CAS_RegistrantionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "CASRegistrantion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Chemical_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ChemicalName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Container_TypeComboBox.FormattingEnabled = True
        Me.Container_TypeComboBox.Items.AddRange(New Object() {"10 Cylinder, other", "11 Cylinder", "20 Rail car, other", "21 Tank car", "30 Cargo tank, other", "31 Cargo tank truck", "40 Portable tank", "50 Intermodal container", "60 Drum", "61 Pail", "62 Box", "70 Bag", "80 Pipeline", "90 Bulk storage", "00 Other container type"})
        Me.Container_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ContainerType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Container_CapacityNumericUpDown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Container_CapacityNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "ContainerCapacity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Capacity_UnitsComboBox.FormattingEnabled = True
        Me.Capacity_UnitsComboBox.Items.AddRange(New Object() {"01 Ounces", "02 Gallons", "03 Barrels", "04 Liters", "05 Cubic feet", "06 Cubic meters", "07 Pounds", "08 Tons", "09 Kilograms", "00 Other"})
        Me.Capacity_UnitsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "CapacityUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Amount_ReleasedNumericUpDown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Amount_ReleasedNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "AmountReleased", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.Released_UnitsComboBox.FormattingEnabled = True
        Me.Released_UnitsComboBox.Items.AddRange(New Object() {"01 Ounces", "02 Gallons", "03 Barrels", "04 Liters", "05 Cubic feet", "06 Cubic meters", "07 Pounds", "08 Tons", "09 Kilograms", "00 Other"})
        Me.Released_UnitsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ReleasedUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Physical_StateComboBox.FormattingEnabled = True
        Me.Physical_StateComboBox.Items.AddRange(New Object() {"1 Solid", "2 Liquid", "3 Gas", "U Undetermined"})
        Me.Physical_StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "PhysicalState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Released_InfoComboBox.FormattingEnabled = True
        Me.Released_InfoComboBox.Items.AddRange(New Object() {"1 Air", "2 Water", "3 Ground", "U Undetermined"})
        Me.Released_InfoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ReleasedInto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UN_NumberTextBox.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.UN_NumberTextBox.DataBindings.Add("Value", Me.IncidentsBindingSource, "UNNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.OwnerFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "OwnerFirstName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OwnerLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "OwnerLastName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BuisinessNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "BusinessName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CrossStreetLabel.AutoSize = True
        Me.CrossStreetLabel.Text = "Cross street"
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Text = "Address"
        Me.StateComboBox.FormattingEnabled = True
        Me.StateComboBox.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY", "PR", "VI", "GU", "AS", "MP"})
        Me.StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "State", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.StateComboBox, "State")
        Me.CityComboBox.FormattingEnabled = True
        Me.CityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "City", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.CityComboBox, "City")
        Me.LOSAP_Call_TypeComboBox.FormattingEnabled = True
        Me.LOSAP_Call_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LOSAPCallType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.LOSAP_Call_TypeComboBox, "LOSAP call type")
        Me.CallersNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.CallersNameTextBox, "Caller name")
        Me.Local_Incident_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocalIncidentNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Local_Incident_NumberTextBox, "Local incident number")
        Me.PicEditZipCodeList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditZipCodeList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditZipCodeList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditZipCodeList.TabStop = False
        Me.PicEditTownList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditTownList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditTownList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditTownList.TabStop = False
        Me.AppartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "Appartment", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.AppartmentTextBox, "Apt./suite/room")
        Me.ZipCodeComboBox.FormattingEnabled = True
        Me.ZipCodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ZipCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.ZipCodeComboBox, "Zip code")
        Me.PicEditCrossStreetList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditCrossStreetList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditCrossStreetList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditCrossStreetList.TabStop = False
        Me.LocSuffixComboBox.FormattingEnabled = True
        Me.LocSuffixComboBox.Items.AddRange(New Object() {"N", "S", "E", "W", "NE", "NW", "SE", "SW"})
        Me.LocSuffixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocSuffix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.LocSuffixComboBox, "Suffix")
        Me.LocPrefixComboBox.FormattingEnabled = True
        Me.LocPrefixComboBox.Items.AddRange(New Object() {"N", "S", "E", "W", "NE", "NW", "SE", "SW"})
        Me.LocPrefixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocPrefix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.LocPrefixComboBox, "Prefix")
        Me.Cross_StreetComboBox.FormattingEnabled = True
        Me.Cross_StreetComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocCrossStreet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Cross_StreetComboBox, "Cross street or directions")
        Me.LocStreetTypeComboBox.FormattingEnabled = True
        Me.LocStreetTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocStreetType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.LocStreetTypeComboBox, "Street type")
        Me.LocNumberPostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocNumberPost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.LocNumberPostTextBox, "Number/milepost")
        Me.PicEditIncidentNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditIncidentNumber.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditIncidentNumber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditIncidentNumber.TabStop = False
        Me.PicEditDispatchInformationList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditDispatchInformationList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditDispatchInformationList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditDispatchInformationList.TabStop = False
        Me.PicEditStreetList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditStreetList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditStreetList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditStreetList.TabStop = False
        Me.Street_NameComboBox.FormattingEnabled = True
        Me.Street_NameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "LocStreetName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Street_NameComboBox, "Street name")
        Me.DispatchInformationComboBox.FormattingEnabled = True
        Me.DispatchInformationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "IncidentDescription", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.DispatchInformationComboBox, "Dispatch information")
        Me.IncidentNFIRSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "IncidentNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.IncidentNFIRSTextBox, "Incident number")
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Property owner"
        Me.Label12.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.AutoSize = True
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Civilian casualties"
        Me.Label8.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.AutoSize = True
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Deaths"
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Injuries"
        Me.Label15.AutoSize = True
        Me.Label15.Text = "Injuries"
        Me.Label16.AutoSize = True
        Me.Label16.Text = "Deaths"
        Me.Label17.AutoSize = True
        Me.Label17.Text = ""
        Me.Label18.AutoSize = True
        Me.Label18.Text = ""
        Me.CivDeathsNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CivDeathsNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "CivilianDeaths", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.CivInjuriesNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CivInjuriesNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "CivilianInjuries", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.ffInjuriesNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ffInjuriesNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "FireServiceInjuries", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.ffDeathsNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ffDeathsNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "FireServiceDeaths", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.EditCivilianCasualtiesButton.Text = "Edit civilian casualties"
        Me.EditCivilianCasualtiesButton.UseVisualStyleBackColor = True
        Me.EditFirefighterCasualtiesButton.Text = "Edit fire service casualties"
        Me.EditFirefighterCasualtiesButton.UseVisualStyleBackColor = True
        Me.IncidentsLabel.AutoSize = True
        Me.IncidentsLabel.Text = "Incident Reports"
        Me.lblPrint.AutoSize = True
        Me.lblPrint.Text = "Print"
        Me.lblMapView.AutoSize = True
        Me.lblMapView.Text = "Map"
        Me.lblCheckErrors.AutoSize = True
        Me.lblCheckErrors.Text = "Check / Send"
        Me.lblDelete.AutoSize = True
        Me.lblDelete.Text = "Delete"
        Me.lblAdd.AutoSize = True
        Me.lblAdd.Text = "Add"
        Me.lblSave.AutoSize = True
        Me.lblSave.Text = "Save"
        Me.lblIncidentImporter1.AutoSize = True
        Me.lblIncidentImporter1.Text = "Import"
        Me.lblDeleteAttendance.AutoSize = True
        Me.lblDeleteAttendance.Text = "Delete"
        Me.lblAddAttendance.AutoSize = True
        Me.lblAddAttendance.Text = "Add"
        Me.Detector_PresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DetectorPresent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Detector_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DetectorType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Detector_PowerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DetectorPower", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Detector_OperationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DetectorOperation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Detector_EffectivenessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DetectorEffectiveness", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Detector_FailureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DetectorFailure", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Sprinkler_FailureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "SprinklerFailure", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Mobile_Property_InvolvedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MobilePropertyInvolved", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DirectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "Direction", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Mutual_Aid_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MutualAidType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Transaction_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "TransactionType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IncidentTypeNFIRSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "IncidentTypeNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Sprinkler_PresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "SprinklerPresent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Sprinkler_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "SprinklerType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Sprinkler_OperationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "SprinklerOperation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Hazardous_Materials_ReleaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "HazardousMaterialsRelease", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRipAndRun.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "RipAndRun", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddAttachment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddAttachment.BackColor = System.Drawing.Color.Orange
        Me.AddAttachment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddAttachment.TabStop = False
        Me.lblDeleteAttachment.AutoSize = True
        Me.lblDeleteAttachment.Text = "Delete"
        Me.lblAddAttachment.AutoSize = True
        Me.lblAddAttachment.Text = "Add"
        Me.Label23.AutoSize = True
        Me.Label23.Text = "Drag files here or right-click to paste"
        Me.PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicAddAttendance1.BackColor = System.Drawing.Color.Orange
        Me.PicAddAttendance1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddAttendance1.TabStop = False
        Me.lblAddAttendance1.AutoSize = True
        Me.lblAddAttendance1.Text = "Add (list)"
        Me.Label21.AutoSize = True
        Me.Label21.Text = "Print"
        Me.PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPrintAttendance.BackColor = System.Drawing.Color.Orange
        Me.PicPrintAttendance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintAttendance.TabStop = False
        Me.PicPrintRipAndRun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPrintRipAndRun.BackColor = System.Drawing.Color.Orange
        Me.PicPrintRipAndRun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintRipAndRun.TabStop = False
        Me.lblPrintRipAndRun.AutoSize = True
        Me.lblPrintRipAndRun.Text = "Print"
        Me.LOSAP_PointsNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.LOSAP_PointsNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LOSAP_PointsNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LOSAP_PointsNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "LosapPoints", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.ToolTip1.SetToolTip(Me.LOSAP_PointsNumericUpDown, "LOSAP points")
        Me.SearchIncidentType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchIncidentType.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchIncidentType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchIncidentType.TabStop = False
        Me.SearchPriActionTaken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchPriActionTaken.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchPriActionTaken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPriActionTaken.TabStop = False
        Me.SearchSecondaryActionTaken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchSecondaryActionTaken.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchSecondaryActionTaken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchSecondaryActionTaken.TabStop = False
        Me.SearchSuppressionFactors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchSuppressionFactors.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchSuppressionFactors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchSuppressionFactors.TabStop = False
        Me.SearchContributingFactors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchContributingFactors.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchContributingFactors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchContributingFactors.TabStop = False
        Me.SearchMatFirstIgnited.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchMatFirstIgnited.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchMatFirstIgnited.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchMatFirstIgnited.TabStop = False
        Me.SearchItemFirstIgnited.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchItemFirstIgnited.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchItemFirstIgnited.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchItemFirstIgnited.TabStop = False
        Me.SearchHeatSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchHeatSource.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchHeatSource.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchHeatSource.TabStop = False
        Me.SearchOrigin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchOrigin.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchOrigin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchOrigin.TabStop = False
        Me.SearchEquipmentInvolved.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchEquipmentInvolved.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchEquipmentInvolved.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchEquipmentInvolved.TabStop = False
        Me.SearchPropertyUse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchPropertyUse.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SearchPropertyUse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPropertyUse.TabStop = False
        Me.IncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "IncidentID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "Customers_CustomerID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PicFind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFind.BackColor = System.Drawing.Color.Orange
        Me.PicFind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFind.TabStop = False
        Me.lblFind.AutoSize = True
        Me.lblFind.Text = "Find"
        Me.PicDeleteAttachment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicDeleteAttachment.BackColor = System.Drawing.Color.Orange
        Me.PicDeleteAttachment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteAttachment.TabStop = False
        Me.IncidentIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "IncidentID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IncidentAttendanceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentAttendanceBindingSource, "IncidentAttendanceID", True))
        Me.lblIncidentYear.AutoSize = True
        Me.lblIncidentYear.Text = ""
        Me.PreviousYearButton.Text = "<"
        Me.PreviousYearButton.UseVisualStyleBackColor = True
        Me.NextYearButton.Text = ">"
        Me.NextYearButton.UseVisualStyleBackColor = True
        Me.PicEditSupplementalLocationList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditSupplementalLocationList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicEditSupplementalLocationList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditSupplementalLocationList.TabStop = False
        Me.SupplementalLocationComboBox.FormattingEnabled = True
        Me.SupplementalLocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "SupplementalLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.SupplementalLocationComboBox, "Supplemental location")
        Me.StationNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.StationNumericUpDown.DataBindings.Add("Value", Me.IncidentsBindingSource, "Station", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0)
        Me.ToolTip1.SetToolTip(Me.StationNumericUpDown, "Station")
        Me.MyFDIDNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MyFDIDNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.MyFDIDNumberTextBox, "FDID")
        Me.MyStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MyState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.MyStateTextBox, "State")
        Me.PicPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPrint.BackColor = System.Drawing.Color.Orange
        Me.PicPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrint.TabStop = False
        Me.PicAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicAdd.BackColor = System.Drawing.Color.Orange
        Me.PicAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAdd.TabStop = False
        Me.PicDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicDelete.BackColor = System.Drawing.Color.Orange
        Me.PicDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDelete.TabStop = False
        Me.PicSave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicSave.BackColor = System.Drawing.Color.Orange
        Me.PicSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSave.TabStop = False
        Me.DirecctionsGroupBox.AutoSize = True
        Me.DirecctionsGroupBox.TabStop = False
        Me.DirecctionsGroupBox.Text = ""
        Me.RadioButtonAddress.AutoSize = True
        Me.RadioButtonAddress.Text = "Address"
        Me.RadioButtonAddress.UseVisualStyleBackColor = True
        Me.RadioButtonInFrontOf.AutoSize = True
        Me.RadioButtonInFrontOf.Text = "In front of"
        Me.RadioButtonInFrontOf.UseVisualStyleBackColor = True
        Me.RadioButtonIntersection.AutoSize = True
        Me.RadioButtonIntersection.Text = "Intersection"
        Me.RadioButtonIntersection.UseVisualStyleBackColor = True
        Me.RadioButtonAdjacentTo.AutoSize = True
        Me.RadioButtonAdjacentTo.Text = "Adjacent to"
        Me.RadioButtonAdjacentTo.UseVisualStyleBackColor = True
        Me.RadioButtonRearOf.AutoSize = True
        Me.RadioButtonRearOf.Text = "Rear of"
        Me.RadioButtonRearOf.UseVisualStyleBackColor = True
        Me.RadioButtonDirections.AutoSize = True
        Me.RadioButtonDirections.Text = "Directions"
        Me.RadioButtonDirections.UseVisualStyleBackColor = True
        Me.RadioButtonGrid.AutoSize = True
        Me.RadioButtonGrid.Text = "U.S. National Grid"
        Me.RadioButtonGrid.UseVisualStyleBackColor = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.AutoSize = True
        Me.PicCheckErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicCheckErrors.BackColor = System.Drawing.Color.Orange
        Me.PicCheckErrors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCheckErrors.TabStop = False
        Me.PicMapView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicMapView.BackColor = System.Drawing.Color.Orange
        Me.PicMapView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMapView.TabStop = False
        Me.SupplementalEntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "Narrative", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PicMutualAidList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicMutualAidList.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PicMutualAidList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMutualAidList.TabStop = False
        Me.Mutual_Aid_StateComboBox.FormattingEnabled = True
        Me.Mutual_Aid_StateComboBox.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY", "PR", "VI", "GU", "AS", "MP"})
        Me.Mutual_Aid_StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "MutualAidThierState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Mutual_Aid_StateComboBox, "Their state")
        Me.MemberMakingReportComboBox.FormattingEnabled = True
        Me.MemberMakingReportComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "OfficerFilingReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.MemberMakingReportComboBox, "Member making report")
        Me.OfficeInChargeComboBox.FormattingEnabled = True
        Me.OfficeInChargeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "OfficerInCharge", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.OfficeInChargeComboBox, "Officer in charge")
        Me.Thier_FDID_NumberComboBox.FormattingEnabled = True
        Me.Thier_FDID_NumberComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "ThierFDIDNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.Thier_FDID_NumberComboBox, "Their FDID")
        Me.MutualAidLabel.AutoSize = True
        Me.MutualAidLabel.Text = "Mutual aid"
        Me.MutualAidLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.MutualAidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelMutualAid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMutualAid.AutoSize = True
        Me.IncidentTypeTreeViewButton.Text = "..."
        Me.IncidentTypeTreeViewButton.UseVisualStyleBackColor = True
        Me.IncidentTypeComboBox.FormattingEnabled = True
        Me.IncidentTypeComboBox.Items.AddRange(New Object() {"111 Structure fire", "112 Fires in structure other than in a building", "113 Cooking fire, confined to container", "114 Chimney or flue fire", "115 Incinerator overload or malfunction", "116 Fuel burner/boiler malfunction", "117 Commercial compactor fire", "118 Trash or rubbish fire, contained", "120 Fire in mobile property, other", "121 Fire in mobile home used as fixed residence", "123 Fire in portable building, fixed location", "130 Mobile property (vehicle) fire, other", "131 Passenger vehicle fire", "132 Road freight or transport vehicle fire", "133 Rail vehicle fire", "134 Water vehicle fire", "135 Aircraft fire", "136 Self-propelled motor home or (RV)", "137 Camper or recreational vehicle (RV) fire", "140 Natural vegetation fire, other", "141 Forest, woods or wildland fire", "142 Brush or brush-and-grass mixture fire", "143 Grass fire", "150 Outside rubbish fire, other", "151 Outside rubbish, trash or waste fire", "152 Garbage dump or sanitary landfill fire", "153 Construction or demolition landfill fire", "154 Dumpster fire", "155 Outside stationary compactor fire", "160 Special outside fire, other", "161 Outside storage fire", "162 Outside equipment fire", "163 Outside gas or vapor combustion explosion", "164 Outside mailbox fire", "170 Cultivated vegetation, crop fire, other", "171 Cultivated grain or crop fire", "172 Cultivated orchard or vineyard fire", "173 Cultivated trees or nursery stock fire", "200 Overpressure rupture, explosion, other", "210 Overpressure rupture from steam, other", "211 Overpressure rupture of steam pipe or pipeline", "212 Overpressure rupture of steam boiler", "213 Steam rupture of pressure or process vessel", "220 Overpressure rupture from air or gas, other", "221 Overpressure rupture of air or gas pipe", "222 Overpressure rupture of boiler from air or gas", "223 Air or gas rupture of pressure vessel", "231 Chemical reaction rupture of process vessel", "240 Explosion (no fire), other", "241 Munitions or bomb explosion (no fire)", "242 Blasting agent explosion (no fire)", "243 Fireworks explosion (no fire)", "244 Dust explosion (no fire)", "251 Excessive heat, scorch burns with no ignition", "300 Rescue, EMS incident, other", "311 Medical assist, assist EMS crew", "320 Emergency medical service incident, other", "321 EMS call, excluding MVA with injuries", "322 Motor vehicle accident with injuries", "323 Motor vehicle/pedestrian accident (MV Ped)", "324 Motor vehicle accident with no injuries", "331 Lock-in", "340 Search for lost person, other", "341 Search for person on land", "342 Search for person in water", "343 Search for person underground", "350 Extrication, rescue, other", "351 Extrication of victim from building/structure", "352 Extrication of victim from vehicle", "353 Removal of victim from stalled elevator", "354 Trench/below-grade rescue", "355 Confined space rescue", "356 High-angle rescue", "357 Extrication of victim from machinery", "360 Water & ice-related rescue, other", "361 Swimming/recreational water areas rescue", "362 Ice rescue", "363 Swift water rescue", "364 Surf rescue", "365 Watercraft rescue", "370 Electrical rescue, other", "371 Electrocution or potential electrocution", "372 Trapped by power lines", "381 Rescue or EMS standby", "400 Hazardous condition, other", "410 Combustible/flammable gas/liquid, other", "411 Gasoline or other flammable liquid spill", "412 Gas leak (natural gas or LPG)", "413 Oil or other combustible liquid spill", "420 Toxic condition, other", "421 Chemical hazard (no spill or leak)", "422 Chemical spill or leak", "423 Refrigeration leak", "424 Carbon monoxide incident", "430 Radioactive condition, other", "431 Radiation leak, radioactive material", "440 Electrical  wiring/equipment problem, other", "441 Heat from short circuit (wiring)", "442 Overheated motor", "443 Breakdown of light ballast", "444 Power line down", "445 Arcing, shorted electrical equipment", "451 Biological hazard, confirmed or suspected", "460 Accident, potential accident, other", "461 Building or structure weakened or collapsed", "462 Aircraft standby", "463 Vehicle accident, general cleanup", "471 Explosive, bomb removal", "480 Attempted burning, illegal action, other", "481 Attempt to burn", "482 Threat to burn", "500 Service Call, other", "510 Person in distress, other", "511 Lock-out", "512 Ring or jewelry removal", "520 Water problem, other", "521 Water evacuation", "522 Water or steam leak", "531 Smoke or odor removal", "540 Animal problem, other", "541 Animal problem", "542 Animal rescue", "550 Public service assistance, other", "551 Assist police or other governmental agency", "552 Police matter", "553 Public service", "554 Assist invalid", "555 Defective elevator, no occupants", "561 Unauthorized burning", "571 Cover assignment, standby, moveup", "600 Good intent call, other", "611 Dispatched & cancelled en route", "621 Wrong location", "622 No incident found on arrival", "631 Authorized controlled burning", "632 Prescribed fire", "650 Steam, other gas mistaken for smoke, other", "651 Smoke scare, odor of smoke", "652 Steam, vapor, fog or dust thought to be smoke", "653 Smoke from barbecue, tar kettle", "661 EMS call, party transported by non-fire agency", "671 HazMat release investigation w/no HazMat", "672 Biological hazard investigation, none found", "700 False alarm or false call, other", "710 Malicious, mischievous false call, other", "711 Municipal alarm system, malicious false alarm", "712 Direct tie to FD, malicious false alarm", "713 Telephone, malicious false alarm", "714 Central station, malicious false alarm", "715 Local alarm system, malicious false alarm", "721 Bomb scare - no bomb", "730 System malfunction, other", "731 Sprinkler activation due to malfunction", "732 Extinguishing system malfunction", "733 Smoke detector activation due to malfunction", "734 Heat detector activation due to malfunction", "735 Alarm system sounded due to malfunction", "736 CO detector activation due to malfunction", "740 Unintentional transmission of alarm, other", "741 Sprinkler activation, no fire - unintentional", "742 Extinguishing system activation", "743 Smoke detector activation, no fire", "744 Detector activation, no fire - unintentional", "745 Alarm system activation, no fire - unintention", "746 Carbon monoxide detector activation, (no CO)", "751 Biological hazard, malicious false report", "800 Severe weather or natural disaster, other", "811 Earthquake assessment", "812 Flood assessment", "813 Wind storm, tornado/hurricane assessment", "814 Lightning strike (no fire)", "815 Severe weather or natural disaster standby", "911 Citizen complaint"})
        Me.IncidentTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "IncidentTypeNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolTip1.SetToolTip(Me.IncidentTypeComboBox, "Incident type")
        Me.Authorization_Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Authorization_Date.CustomFormat = "MM/dd/yyyy"
        Me.Authorization_Date.DataBindings.Add("Value", Me.IncidentsBindingSource, "AthorizationDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today)
        Me.ToolTip1.SetToolTip(Me.Authorization_Date, "Authorization date")
        Me.TimesLabel.AutoSize = True
        Me.TimesLabel.Text = "Dates and times"
        Me.TimesLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.TimesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelTimes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTimes.AutoSize = True
        Me.CloseTime.Mask = "00:00"
        Me.CloseTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "CloseTimeNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OnSceneTime.Mask = "00:00"
        Me.OnSceneTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "OnSceneTimeNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EnrouteTime.Mask = "00:00"
        Me.EnrouteTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "EnrouteTimeNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DispatchTime.Mask = "00:00"
        Me.DispatchTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncidentsBindingSource, "DispatchTimeNFIRS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PanelDetEffectiveness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDetEffectiveness.AutoSize = True
        Me.GroupBox7.AutoSize = True
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = ""
        Me.UndeterminedEffectivnessRadioButton.AutoSize = True
        Me.UndeterminedEffectivnessRadioButton.Text = "Undetermined"
        Me.UndeterminedEffectivnessRadioButton.UseVisualStyleBackColor = True
        Me.FailedToAlertRadioButton.AutoSize = True
        Me.FailedToAlertRadioButton.Text = "Failed to alert occupants"
        Me.FailedToAlertRadioButton.UseVisualStyleBackColor = True
        Me.NoOccupantsRadioButton.AutoSize = True
        Me.NoOccupantsRadioButton.Text = "There were no occupants"
        Me.NoOccupantsRadioButton.UseVisualStyleBackColor = True
        Me.FailedToResponedRadioButton.AutoSize = True
        Me.FailedToResponedRadioButton.Text = "Occupants failed to respond"
        Me.FailedToResponedRadioButton.UseVisualStyleBackColor = True
        Me.AlertedOccupantsRadioButton.AutoSize = True
        Me.AlertedOccupantsRadioButton.Text = "Alerted occupants, occupants responded"
        Me.AlertedOccupantsRadioButton.UseVisualStyleBackColor = True
        Me.LabelDetFailure.AutoSize = True
        Me.LabelDetFailure.Text = "Detector failure reason"
        Me.LabelDetFailure.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelDetFailure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelDetFailure.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDetFailure.AutoSize = True
        Me.GroupBox8.AutoSize = True
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = ""
        Me.UndeterminedFailureRadioButton.AutoSize = True
        Me.UndeterminedFailureRadioButton.Text = "Undetermined"
        Me.UndeterminedFailureRadioButton.UseVisualStyleBackColor = True
        Me.OtherFailureRadioButton.AutoSize = True
        Me.OtherFailureRadioButton.Text = "Other"
        Me.OtherFailureRadioButton.UseVisualStyleBackColor = True
        Me.BattDeadRadioButton.AutoSize = True
        Me.BattDeadRadioButton.Text = "Battery discharged or dead"
        Me.BattDeadRadioButton.UseVisualStyleBackColor = True
        Me.BattMissingRadioButton.AutoSize = True
        Me.BattMissingRadioButton.Text = "Battery missing or disconnected"
        Me.BattMissingRadioButton.UseVisualStyleBackColor = True
        Me.LackMaintenanceRadioButton.AutoSize = True
        Me.LackMaintenanceRadioButton.Text = "Lack of cleaning"
        Me.LackMaintenanceRadioButton.UseVisualStyleBackColor = True
        Me.DefectiveRadioButton.AutoSize = True
        Me.DefectiveRadioButton.Text = "Defective"
        Me.DefectiveRadioButton.UseVisualStyleBackColor = True
        Me.InstallationRadioButton.AutoSize = True
        Me.InstallationRadioButton.Text = "Improper installation or placement"
        Me.InstallationRadioButton.UseVisualStyleBackColor = True
        Me.PowerFailureRadioButton.AutoSize = True
        Me.PowerFailureRadioButton.Text = "Power failure, shutoff or disconnect"
        Me.PowerFailureRadioButton.UseVisualStyleBackColor = True
        Me.FireSuppressionFactorsTreeViewButton.Text = "..."
        Me.FireSuppressionFactorsTreeViewButton.UseVisualStyleBackColor = True
        Me.ContubutingFactorsTreeViewButton.Text = "..."
        Me.ContubutingFactorsTreeViewButton.UseVisualStyleBackColor = True
        Me.TypeOfMatFirstIgnitedTreeViewButton.Text = "..."
        Me.TypeOfMatFirstIgnitedTreeViewButton.UseVisualStyleBackColor = True
        Me.ItemFirstIgnitedTreeViewButton.Text = "..."
        Me.ItemFirstIgnitedTreeViewButton.UseVisualStyleBackColor = True
        Me.HeatSourceTreeViewButton.Text = "..."
        Me.HeatSourceTreeViewButton.UseVisualStyleBackColor = True
        Me.FireOriginTreeViewButton.Text = "..."
        Me.FireOriginTreeViewButton.UseVisualStyleBackColor = True
        Me.LabelResorceApperatus.AutoSize = True
        Me.LabelResorceApperatus.Text = "Apparatus (suppression, EMS, other)"
        Me.LabelResourcePersonnel.AutoSize = True
        Me.LabelResourcePersonnel.Text = "Personnel (suppression, EMS, other)"
        Me.EquipmentInvolvedTreeButton.Text = "..."
        Me.EquipmentInvolvedTreeButton.UseVisualStyleBackColor = True
        Me.MobilePropertyTypeTreeButton.Text = "..."
        Me.MobilePropertyTypeTreeButton.UseVisualStyleBackColor = True
        Me.PicIncidentImporter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicIncidentImporter1.BackColor = System.Drawing.Color.Orange
        Me.PicIncidentImporter1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIncidentImporter1.TabStop = False
        Me.LabelSprinklerPresent.AutoSize = True
        Me.LabelSprinklerPresent.Text = "Extinguishing system presence"
        Me.LabelSprinklerPresent.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelSprinklerPresent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelSprinklerPresent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSprinklerPresent.AutoSize = True
        Me.GroupBox9.AutoSize = True
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = ""
        Me.UndetermindSpriklerPresentRadioButton.AutoSize = True
        Me.UndetermindSpriklerPresentRadioButton.Text = "Undetermined"
        Me.UndetermindSpriklerPresentRadioButton.UseVisualStyleBackColor = True
        Me.PartialSystemPresentRadioButton.AutoSize = True
        Me.PartialSystemPresentRadioButton.Text = "Partial system present"
        Me.PartialSystemPresentRadioButton.UseVisualStyleBackColor = True
        Me.SprinklerPresentRadioButton.AutoSize = True
        Me.SprinklerPresentRadioButton.Text = "Present"
        Me.SprinklerPresentRadioButton.UseVisualStyleBackColor = True
        Me.NoSprinklersPresentRadioButton.AutoSize = True
        Me.NoSprinklersPresentRadioButton.Text = "None present"
        Me.NoSprinklersPresentRadioButton.UseVisualStyleBackColor = True
        Me.LabelTypeOfSystem.AutoSize = True
        Me.LabelTypeOfSystem.Text = "Type of system"
        Me.LabelTypeOfSystem.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTypeOfSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PanelSprinklerType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSprinklerType.AutoSize = True
        Me.GroupBox10.AutoSize = True
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = ""
        Me.SprinklerTypeUndeterminedRadioButton.AutoSize = True
        Me.SprinklerTypeUndeterminedRadioButton.Text = "Undetermined"
        Me.SprinklerTypeUndeterminedRadioButton.UseVisualStyleBackColor = True
        Me.SpecialHazardRadioButton.AutoSize = True
        Me.SpecialHazardRadioButton.Text = "Other special hazard system"
        Me.SpecialHazardRadioButton.UseVisualStyleBackColor = True
        Me.CarbonDioxideRadioButton.AutoSize = True
        Me.CarbonDioxideRadioButton.Text = "Carbon dioxide system"
        Me.CarbonDioxideRadioButton.UseVisualStyleBackColor = True
        Me.HallogenRadioButton.AutoSize = True
        Me.HallogenRadioButton.Text = "Halogen type system"
        Me.HallogenRadioButton.UseVisualStyleBackColor = True
        Me.RadioButtonAutomaticReceived.AutoSize = True
        Me.RadioButtonAutomaticReceived.Text = "Automatic aid received"
        Me.RadioButtonAutomaticReceived.UseVisualStyleBackColor = True
        Me.RadioButtonAutomaticGiven.AutoSize = True
        Me.RadioButtonAutomaticGiven.Text = "Automatic aid given"
        Me.RadioButtonAutomaticGiven.UseVisualStyleBackColor = True
        Me.IncidentsLabel.Location = New System.Drawing.Point(10, 12)
        Me.IncidentsLabel.Size = New System.Drawing.Size(300, 26)
        Me.IncidentsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.IncidentsLabel.Name = "IncidentsLabel"
        Me.lblIncidentYear.Location = New System.Drawing.Point(360, 14)
        Me.lblIncidentYear.Size = New System.Drawing.Size(50, 20)
        Me.lblIncidentYear.Name = "lblIncidentYear"
        Me.PreviousYearButton.Location = New System.Drawing.Point(325, 12)
        Me.PreviousYearButton.Size = New System.Drawing.Size(30, 23)
        Me.PreviousYearButton.Name = "PreviousYearButton"
        Me.NextYearButton.Location = New System.Drawing.Point(415, 12)
        Me.NextYearButton.Size = New System.Drawing.Size(30, 23)
        Me.NextYearButton.Name = "NextYearButton"
        Me.PicAdd.Location = New System.Drawing.Point(470, 6)
        Me.PicAdd.Size = New System.Drawing.Size(36, 36)
        Me.PicAdd.Name = "PicAdd"
        Me.lblAdd.Location = New System.Drawing.Point(460, 44)
        Me.lblAdd.Size = New System.Drawing.Size(60, 16)
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAdd.Name = "lblAdd"
        Me.PicSave.Location = New System.Drawing.Point(534, 6)
        Me.PicSave.Size = New System.Drawing.Size(36, 36)
        Me.PicSave.Name = "PicSave"
        Me.lblSave.Location = New System.Drawing.Point(524, 44)
        Me.lblSave.Size = New System.Drawing.Size(60, 16)
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblSave.Name = "lblSave"
        Me.PicDelete.Location = New System.Drawing.Point(598, 6)
        Me.PicDelete.Size = New System.Drawing.Size(36, 36)
        Me.PicDelete.Name = "PicDelete"
        Me.lblDelete.Location = New System.Drawing.Point(588, 44)
        Me.lblDelete.Size = New System.Drawing.Size(60, 16)
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDelete.Name = "lblDelete"
        Me.PicPrint.Location = New System.Drawing.Point(662, 6)
        Me.PicPrint.Size = New System.Drawing.Size(36, 36)
        Me.PicPrint.Name = "PicPrint"
        Me.lblPrint.Location = New System.Drawing.Point(652, 44)
        Me.lblPrint.Size = New System.Drawing.Size(60, 16)
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPrint.Name = "lblPrint"
        Me.PicCheckErrors.Location = New System.Drawing.Point(726, 6)
        Me.PicCheckErrors.Size = New System.Drawing.Size(36, 36)
        Me.PicCheckErrors.Name = "PicCheckErrors"
        Me.lblCheckErrors.Location = New System.Drawing.Point(716, 44)
        Me.lblCheckErrors.Size = New System.Drawing.Size(60, 16)
        Me.lblCheckErrors.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblCheckErrors.Name = "lblCheckErrors"
        Me.PicMapView.Location = New System.Drawing.Point(790, 6)
        Me.PicMapView.Size = New System.Drawing.Size(36, 36)
        Me.PicMapView.Name = "PicMapView"
        Me.lblMapView.Location = New System.Drawing.Point(780, 44)
        Me.lblMapView.Size = New System.Drawing.Size(60, 16)
        Me.lblMapView.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMapView.Name = "lblMapView"
        Me.PicFind.Location = New System.Drawing.Point(854, 6)
        Me.PicFind.Size = New System.Drawing.Size(36, 36)
        Me.PicFind.Name = "PicFind"
        Me.lblFind.Location = New System.Drawing.Point(844, 44)
        Me.lblFind.Size = New System.Drawing.Size(60, 16)
        Me.lblFind.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblFind.Name = "lblFind"
        Me.PicIncidentImporter1.Location = New System.Drawing.Point(918, 6)
        Me.PicIncidentImporter1.Size = New System.Drawing.Size(36, 36)
        Me.PicIncidentImporter1.Name = "PicIncidentImporter1"
        Me.lblIncidentImporter1.Location = New System.Drawing.Point(908, 44)
        Me.lblIncidentImporter1.Size = New System.Drawing.Size(60, 16)
        Me.lblIncidentImporter1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblIncidentImporter1.Name = "lblIncidentImporter1"
        Me.IncidentListDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IncidentListDataGridView.Name = "IncidentListDataGridView"
        Me.TabIncidentList.Name = "TabIncidentList"
        Me.TabIncidentList.Text = "Incident List"
        Me.TabIncidentList.AutoScroll = True
        Me.TabIncidentList.UseVisualStyleBackColor = True
        Me.IncidentLabel.Location = New System.Drawing.Point(6, 6)
        Me.IncidentLabel.Name = "IncidentLabel"
        Me.IncidentLabel.Size = New System.Drawing.Size(64, 20)
        Me.IncidentNFIRSTextBox.Location = New System.Drawing.Point(6, 6)
        Me.IncidentNFIRSTextBox.Name = "IncidentNFIRSTextBox"
        Me.IncidentNFIRSTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PicEditIncidentNumber.Location = New System.Drawing.Point(162, 6)
        Me.PicEditIncidentNumber.Name = "PicEditIncidentNumber"
        Me.PicEditIncidentNumber.Size = New System.Drawing.Size(24, 24)
        Me.Local_Incident_NumberTextBox.Location = New System.Drawing.Point(192, 6)
        Me.Local_Incident_NumberTextBox.Name = "Local_Incident_NumberTextBox"
        Me.Local_Incident_NumberTextBox.Size = New System.Drawing.Size(150, 20)
        Me.StationNumericUpDown.Location = New System.Drawing.Point(348, 6)
        Me.StationNumericUpDown.Name = "StationNumericUpDown"
        Me.StationNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.DispatchInformationComboBox.Location = New System.Drawing.Point(444, 6)
        Me.DispatchInformationComboBox.Name = "DispatchInformationComboBox"
        Me.DispatchInformationComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicEditDispatchInformationList.Location = New System.Drawing.Point(650, 6)
        Me.PicEditDispatchInformationList.Name = "PicEditDispatchInformationList"
        Me.PicEditDispatchInformationList.Size = New System.Drawing.Size(24, 24)
        Me.IncidentTypeComboBox.Location = New System.Drawing.Point(680, 6)
        Me.IncidentTypeComboBox.Name = "IncidentTypeComboBox"
        Me.IncidentTypeComboBox.Size = New System.Drawing.Size(300, 21)
        Me.IncidentTypeTreeViewButton.Location = New System.Drawing.Point(986, 6)
        Me.IncidentTypeTreeViewButton.Name = "IncidentTypeTreeViewButton"
        Me.IncidentTypeTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchIncidentType.Location = New System.Drawing.Point(1029, 6)
        Me.SearchIncidentType.Name = "SearchIncidentType"
        Me.SearchIncidentType.Size = New System.Drawing.Size(24, 24)
        Me.LOSAP_Call_TypeComboBox.Location = New System.Drawing.Point(6, 36)
        Me.LOSAP_Call_TypeComboBox.Name = "LOSAP_Call_TypeComboBox"
        Me.LOSAP_Call_TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.LOSAP_PointsNumericUpDown.Location = New System.Drawing.Point(212, 36)
        Me.LOSAP_PointsNumericUpDown.Name = "LOSAP_PointsNumericUpDown"
        Me.LOSAP_PointsNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.CallersNameTextBox.Location = New System.Drawing.Point(308, 36)
        Me.CallersNameTextBox.Name = "CallersNameTextBox"
        Me.CallersNameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MyFDIDNumberTextBox.Location = New System.Drawing.Point(464, 36)
        Me.MyFDIDNumberTextBox.Name = "MyFDIDNumberTextBox"
        Me.MyFDIDNumberTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MyStateTextBox.Location = New System.Drawing.Point(620, 36)
        Me.MyStateTextBox.Name = "MyStateTextBox"
        Me.MyStateTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PanelIncident.Location = New System.Drawing.Point(6, 32)
        Me.PanelIncident.Name = "PanelIncident"
        Me.PanelIncident.Size = New System.Drawing.Size(1059, 63)
        Me.RadioButtonAddress.Location = New System.Drawing.Point(6, 18)
        Me.RadioButtonAddress.Name = "RadioButtonAddress"
        Me.RadioButtonAddress.Size = New System.Drawing.Size(79, 22)
        Me.RadioButtonIntersection.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonIntersection.Name = "RadioButtonIntersection"
        Me.RadioButtonIntersection.Size = New System.Drawing.Size(114, 22)
        Me.RadioButtonInFrontOf.Location = New System.Drawing.Point(6, 66)
        Me.RadioButtonInFrontOf.Name = "RadioButtonInFrontOf"
        Me.RadioButtonInFrontOf.Size = New System.Drawing.Size(107, 22)
        Me.RadioButtonRearOf.Location = New System.Drawing.Point(6, 90)
        Me.RadioButtonRearOf.Name = "RadioButtonRearOf"
        Me.RadioButtonRearOf.Size = New System.Drawing.Size(79, 22)
        Me.RadioButtonAdjacentTo.Location = New System.Drawing.Point(6, 114)
        Me.RadioButtonAdjacentTo.Name = "RadioButtonAdjacentTo"
        Me.RadioButtonAdjacentTo.Size = New System.Drawing.Size(107, 22)
        Me.RadioButtonDirections.Location = New System.Drawing.Point(6, 138)
        Me.RadioButtonDirections.Name = "RadioButtonDirections"
        Me.RadioButtonDirections.Size = New System.Drawing.Size(100, 22)
        Me.RadioButtonGrid.Location = New System.Drawing.Point(6, 162)
        Me.RadioButtonGrid.Name = "RadioButtonGrid"
        Me.RadioButtonGrid.Size = New System.Drawing.Size(156, 22)
        Me.DirecctionsGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.DirecctionsGroupBox.Name = "DirecctionsGroupBox"
        Me.DirecctionsGroupBox.Size = New System.Drawing.Size(168, 190)
        Me.AddressLabel.Location = New System.Drawing.Point(180, 6)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(57, 20)
        Me.LocNumberPostTextBox.Location = New System.Drawing.Point(243, 6)
        Me.LocNumberPostTextBox.Name = "LocNumberPostTextBox"
        Me.LocNumberPostTextBox.Size = New System.Drawing.Size(150, 20)
        Me.LocPrefixComboBox.Location = New System.Drawing.Point(399, 6)
        Me.LocPrefixComboBox.Name = "LocPrefixComboBox"
        Me.LocPrefixComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Street_NameComboBox.Location = New System.Drawing.Point(605, 6)
        Me.Street_NameComboBox.Name = "Street_NameComboBox"
        Me.Street_NameComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicEditStreetList.Location = New System.Drawing.Point(811, 6)
        Me.PicEditStreetList.Name = "PicEditStreetList"
        Me.PicEditStreetList.Size = New System.Drawing.Size(24, 24)
        Me.LocStreetTypeComboBox.Location = New System.Drawing.Point(841, 6)
        Me.LocStreetTypeComboBox.Name = "LocStreetTypeComboBox"
        Me.LocStreetTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.LocSuffixComboBox.Location = New System.Drawing.Point(6, 202)
        Me.LocSuffixComboBox.Name = "LocSuffixComboBox"
        Me.LocSuffixComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AppartmentTextBox.Location = New System.Drawing.Point(212, 202)
        Me.AppartmentTextBox.Name = "AppartmentTextBox"
        Me.AppartmentTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CrossStreetLabel.Location = New System.Drawing.Point(368, 202)
        Me.CrossStreetLabel.Name = "CrossStreetLabel"
        Me.CrossStreetLabel.Size = New System.Drawing.Size(92, 20)
        Me.Cross_StreetComboBox.Location = New System.Drawing.Point(466, 202)
        Me.Cross_StreetComboBox.Name = "Cross_StreetComboBox"
        Me.Cross_StreetComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicEditCrossStreetList.Location = New System.Drawing.Point(672, 202)
        Me.PicEditCrossStreetList.Name = "PicEditCrossStreetList"
        Me.PicEditCrossStreetList.Size = New System.Drawing.Size(24, 24)
        Me.CityComboBox.Location = New System.Drawing.Point(702, 202)
        Me.CityComboBox.Name = "CityComboBox"
        Me.CityComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicEditTownList.Location = New System.Drawing.Point(908, 202)
        Me.PicEditTownList.Name = "PicEditTownList"
        Me.PicEditTownList.Size = New System.Drawing.Size(24, 24)
        Me.StateComboBox.Location = New System.Drawing.Point(6, 232)
        Me.StateComboBox.Name = "StateComboBox"
        Me.StateComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ZipCodeComboBox.Location = New System.Drawing.Point(312, 232)
        Me.ZipCodeComboBox.Name = "ZipCodeComboBox"
        Me.ZipCodeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicEditZipCodeList.Location = New System.Drawing.Point(518, 232)
        Me.PicEditZipCodeList.Name = "PicEditZipCodeList"
        Me.PicEditZipCodeList.Size = New System.Drawing.Size(24, 24)
        Me.SupplementalLocationComboBox.Location = New System.Drawing.Point(548, 232)
        Me.SupplementalLocationComboBox.Name = "SupplementalLocationComboBox"
        Me.SupplementalLocationComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicEditSupplementalLocationList.Location = New System.Drawing.Point(754, 232)
        Me.PicEditSupplementalLocationList.Name = "PicEditSupplementalLocationList"
        Me.PicEditSupplementalLocationList.Size = New System.Drawing.Size(24, 24)
        Me.Panel1.Location = New System.Drawing.Point(6, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1047, 262)
        Me.TimesLabel.Location = New System.Drawing.Point(6, 369)
        Me.TimesLabel.Name = "TimesLabel"
        Me.TimesLabel.Size = New System.Drawing.Size(113, 20)
        Me.DispatchDate.Location = New System.Drawing.Point(6, 6)
        Me.DispatchDate.Name = "DispatchDate"
        Me.DispatchDate.Size = New System.Drawing.Size(100, 20)
        Me.DispatchTime.Location = New System.Drawing.Point(112, 6)
        Me.DispatchTime.Name = "DispatchTime"
        Me.DispatchTime.Size = New System.Drawing.Size(45, 20)
        Me.EnrouteDate.Location = New System.Drawing.Point(163, 6)
        Me.EnrouteDate.Name = "EnrouteDate"
        Me.EnrouteDate.Size = New System.Drawing.Size(100, 20)
        Me.EnrouteTime.Location = New System.Drawing.Point(269, 6)
        Me.EnrouteTime.Name = "EnrouteTime"
        Me.EnrouteTime.Size = New System.Drawing.Size(45, 20)
        Me.OnSceneDate.Location = New System.Drawing.Point(320, 6)
        Me.OnSceneDate.Name = "OnSceneDate"
        Me.OnSceneDate.Size = New System.Drawing.Size(100, 20)
        Me.OnSceneTime.Location = New System.Drawing.Point(426, 6)
        Me.OnSceneTime.Name = "OnSceneTime"
        Me.OnSceneTime.Size = New System.Drawing.Size(45, 20)
        Me.CloseDate.Location = New System.Drawing.Point(477, 6)
        Me.CloseDate.Name = "CloseDate"
        Me.CloseDate.Size = New System.Drawing.Size(100, 20)
        Me.CloseTime.Location = New System.Drawing.Point(583, 6)
        Me.CloseTime.Name = "CloseTime"
        Me.CloseTime.Size = New System.Drawing.Size(45, 20)
        Me.CopyDatesButton.Location = New System.Drawing.Point(634, 6)
        Me.CopyDatesButton.Name = "CopyDatesButton"
        Me.CopyDatesButton.Size = New System.Drawing.Size(79, 23)
        Me.PanelTimes.Location = New System.Drawing.Point(6, 395)
        Me.PanelTimes.Name = "PanelTimes"
        Me.PanelTimes.Size = New System.Drawing.Size(719, 35)
        Me.Primary_Action_TakenComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Primary_Action_TakenComboBox.Name = "Primary_Action_TakenComboBox"
        Me.Primary_Action_TakenComboBox.Size = New System.Drawing.Size(300, 21)
        Me.PrimaryActionTakenTreeViewButton.Location = New System.Drawing.Point(312, 6)
        Me.PrimaryActionTakenTreeViewButton.Name = "PrimaryActionTakenTreeViewButton"
        Me.PrimaryActionTakenTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchPriActionTaken.Location = New System.Drawing.Point(355, 6)
        Me.SearchPriActionTaken.Name = "SearchPriActionTaken"
        Me.SearchPriActionTaken.Size = New System.Drawing.Size(24, 24)
        Me.Additional_Action_Taken1ComboBox.Location = New System.Drawing.Point(385, 6)
        Me.Additional_Action_Taken1ComboBox.Name = "Additional_Action_Taken1ComboBox"
        Me.Additional_Action_Taken1ComboBox.Size = New System.Drawing.Size(300, 21)
        Me.SecondaryActionTakenTreeViewButton.Location = New System.Drawing.Point(691, 6)
        Me.SecondaryActionTakenTreeViewButton.Name = "SecondaryActionTakenTreeViewButton"
        Me.SecondaryActionTakenTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchSecondaryActionTaken.Location = New System.Drawing.Point(734, 6)
        Me.SearchSecondaryActionTaken.Name = "SearchSecondaryActionTaken"
        Me.SearchSecondaryActionTaken.Size = New System.Drawing.Size(24, 24)
        Me.Panel2.Location = New System.Drawing.Point(6, 436)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(764, 36)
        Me.MutualAidLabel.Location = New System.Drawing.Point(6, 478)
        Me.MutualAidLabel.Name = "MutualAidLabel"
        Me.MutualAidLabel.Size = New System.Drawing.Size(78, 20)
        Me.RadioButtonNone.Location = New System.Drawing.Point(6, 18)
        Me.RadioButtonNone.Name = "RadioButtonNone"
        Me.RadioButtonNone.Size = New System.Drawing.Size(58, 22)
        Me.RadioButtonReceived.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonReceived.Name = "RadioButtonReceived"
        Me.RadioButtonReceived.Size = New System.Drawing.Size(163, 22)
        Me.RadioButtonAutomaticReceived.Location = New System.Drawing.Point(6, 66)
        Me.RadioButtonAutomaticReceived.Name = "RadioButtonAutomaticReceived"
        Me.RadioButtonAutomaticReceived.Size = New System.Drawing.Size(184, 22)
        Me.RadioButtonGiven.Location = New System.Drawing.Point(6, 90)
        Me.RadioButtonGiven.Name = "RadioButtonGiven"
        Me.RadioButtonGiven.Size = New System.Drawing.Size(142, 22)
        Me.RadioButtonAutomaticGiven.Location = New System.Drawing.Point(6, 114)
        Me.RadioButtonAutomaticGiven.Name = "RadioButtonAutomaticGiven"
        Me.RadioButtonAutomaticGiven.Size = New System.Drawing.Size(163, 22)
        Me.MutualAidGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.MutualAidGroupBox.Name = "MutualAidGroupBox"
        Me.MutualAidGroupBox.Size = New System.Drawing.Size(196, 142)
        Me.Thier_FDID_NumberLabel.Location = New System.Drawing.Point(208, 6)
        Me.Thier_FDID_NumberLabel.Name = "Thier_FDID_NumberLabel"
        Me.Thier_FDID_NumberLabel.Size = New System.Drawing.Size(78, 20)
        Me.Thier_FDID_NumberComboBox.Location = New System.Drawing.Point(292, 6)
        Me.Thier_FDID_NumberComboBox.Name = "Thier_FDID_NumberComboBox"
        Me.Thier_FDID_NumberComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PicMutualAidList.Location = New System.Drawing.Point(498, 6)
        Me.PicMutualAidList.Name = "PicMutualAidList"
        Me.PicMutualAidList.Size = New System.Drawing.Size(24, 24)
        Me.Mutual_Aid_Thier_StateLabel.Location = New System.Drawing.Point(528, 6)
        Me.Mutual_Aid_Thier_StateLabel.Name = "Mutual_Aid_Thier_StateLabel"
        Me.Mutual_Aid_Thier_StateLabel.Size = New System.Drawing.Size(85, 20)
        Me.Mutual_Aid_StateComboBox.Location = New System.Drawing.Point(619, 6)
        Me.Mutual_Aid_StateComboBox.Name = "Mutual_Aid_StateComboBox"
        Me.Mutual_Aid_StateComboBox.Size = New System.Drawing.Size(300, 21)
        Me.PanelMutualAid.Location = New System.Drawing.Point(6, 504)
        Me.PanelMutualAid.Name = "PanelMutualAid"
        Me.PanelMutualAid.Size = New System.Drawing.Size(925, 154)
        Me.ResourcesLable.Location = New System.Drawing.Point(6, 664)
        Me.ResourcesLable.Name = "ResourcesLable"
        Me.ResourcesLable.Size = New System.Drawing.Size(71, 20)
        Me.LabelResorceApperatus.Location = New System.Drawing.Point(6, 6)
        Me.LabelResorceApperatus.Name = "LabelResorceApperatus"
        Me.LabelResorceApperatus.Size = New System.Drawing.Size(253, 20)
        Me.Apparatus_SupressionNumericUpDown.Location = New System.Drawing.Point(265, 6)
        Me.Apparatus_SupressionNumericUpDown.Name = "Apparatus_SupressionNumericUpDown"
        Me.Apparatus_SupressionNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Apparatus_EMSNumericUpDown.Location = New System.Drawing.Point(361, 6)
        Me.Apparatus_EMSNumericUpDown.Name = "Apparatus_EMSNumericUpDown"
        Me.Apparatus_EMSNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Apparatus_OtherNumericUpDown.Location = New System.Drawing.Point(457, 6)
        Me.Apparatus_OtherNumericUpDown.Name = "Apparatus_OtherNumericUpDown"
        Me.Apparatus_OtherNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.LabelResourcePersonnel.Location = New System.Drawing.Point(553, 6)
        Me.LabelResourcePersonnel.Name = "LabelResourcePersonnel"
        Me.LabelResourcePersonnel.Size = New System.Drawing.Size(253, 20)
        Me.Personel_SupressionNumericUpDown.Location = New System.Drawing.Point(812, 6)
        Me.Personel_SupressionNumericUpDown.Name = "Personel_SupressionNumericUpDown"
        Me.Personel_SupressionNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Personel_EMSNumericUpDown.Location = New System.Drawing.Point(908, 6)
        Me.Personel_EMSNumericUpDown.Name = "Personel_EMSNumericUpDown"
        Me.Personel_EMSNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Personel_OtherNumericUpDown.Location = New System.Drawing.Point(1004, 6)
        Me.Personel_OtherNumericUpDown.Name = "Personel_OtherNumericUpDown"
        Me.Personel_OtherNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.CopyFireAttendanceCountButton.Location = New System.Drawing.Point(1100, 6)
        Me.CopyFireAttendanceCountButton.Name = "CopyFireAttendanceCountButton"
        Me.CopyFireAttendanceCountButton.Size = New System.Drawing.Size(44, 23)
        Me.CopyEmsAttendanceCountButton.Location = New System.Drawing.Point(1150, 6)
        Me.CopyEmsAttendanceCountButton.Name = "CopyEmsAttendanceCountButton"
        Me.CopyEmsAttendanceCountButton.Size = New System.Drawing.Size(37, 23)
        Me.CopyOtherAttendanceCountButton.Location = New System.Drawing.Point(6, 35)
        Me.CopyOtherAttendanceCountButton.Name = "CopyOtherAttendanceCountButton"
        Me.CopyOtherAttendanceCountButton.Size = New System.Drawing.Size(51, 23)
        Me.TotalPersonnelValueLabel.Location = New System.Drawing.Point(63, 35)
        Me.TotalPersonnelValueLabel.Name = "TotalPersonnelValueLabel"
        Me.TotalPersonnelValueLabel.Size = New System.Drawing.Size(20, 20)
        Me.Panel3.Location = New System.Drawing.Point(6, 690)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1193, 64)
        Me.TransactionLabel.Location = New System.Drawing.Point(6, 760)
        Me.TransactionLabel.Name = "TransactionLabel"
        Me.TransactionLabel.Size = New System.Drawing.Size(85, 20)
        Me.NewIncidentRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.NewIncidentRadioButton.Name = "NewIncidentRadioButton"
        Me.NewIncidentRadioButton.Size = New System.Drawing.Size(51, 22)
        Me.ChangeIncidentRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.ChangeIncidentRadioButton.Name = "ChangeIncidentRadioButton"
        Me.ChangeIncidentRadioButton.Size = New System.Drawing.Size(72, 22)
        Me.DeleteIncidentRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.DeleteIncidentRadioButton.Name = "DeleteIncidentRadioButton"
        Me.DeleteIncidentRadioButton.Size = New System.Drawing.Size(72, 22)
        Me.NoCallsThisMonthRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.NoCallsThisMonthRadioButton.Name = "NoCallsThisMonthRadioButton"
        Me.NoCallsThisMonthRadioButton.Size = New System.Drawing.Size(107, 22)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(119, 118)
        Me.AuthorizationLabel.Location = New System.Drawing.Point(131, 6)
        Me.AuthorizationLabel.Name = "AuthorizationLabel"
        Me.AuthorizationLabel.Size = New System.Drawing.Size(99, 20)
        Me.OfficeInChargeComboBox.Location = New System.Drawing.Point(236, 6)
        Me.OfficeInChargeComboBox.Name = "OfficeInChargeComboBox"
        Me.OfficeInChargeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.MemberMakingReportComboBox.Location = New System.Drawing.Point(442, 6)
        Me.MemberMakingReportComboBox.Name = "MemberMakingReportComboBox"
        Me.MemberMakingReportComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Authorization_Date.Location = New System.Drawing.Point(648, 6)
        Me.Authorization_Date.Name = "Authorization_Date"
        Me.Authorization_Date.Size = New System.Drawing.Size(100, 20)
        Me.Panel4.Location = New System.Drawing.Point(6, 786)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(754, 130)
        'The coded fields that the option buttons fill: shown (a bound control without a window moves nothing into
        'its row) but placed out of sight.
        Me.Detector_PresentTextBox.TabStop = False
        Me.Detector_PresentTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Detector_PresentTextBox.Name = "Detector_PresentTextBox"
        Me.Detector_PresentTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Detector_TypeTextBox.TabStop = False
        Me.Detector_TypeTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Detector_TypeTextBox.Name = "Detector_TypeTextBox"
        Me.Detector_TypeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Detector_PowerTextBox.TabStop = False
        Me.Detector_PowerTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Detector_PowerTextBox.Name = "Detector_PowerTextBox"
        Me.Detector_PowerTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Detector_OperationTextBox.TabStop = False
        Me.Detector_OperationTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Detector_OperationTextBox.Name = "Detector_OperationTextBox"
        Me.Detector_OperationTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Detector_EffectivenessTextBox.TabStop = False
        Me.Detector_EffectivenessTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Detector_EffectivenessTextBox.Name = "Detector_EffectivenessTextBox"
        Me.Detector_EffectivenessTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Detector_FailureTextBox.TabStop = False
        Me.Detector_FailureTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Detector_FailureTextBox.Name = "Detector_FailureTextBox"
        Me.Detector_FailureTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Sprinkler_PresentTextBox.TabStop = False
        Me.Sprinkler_PresentTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Sprinkler_PresentTextBox.Name = "Sprinkler_PresentTextBox"
        Me.Sprinkler_PresentTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Sprinkler_TypeTextBox.TabStop = False
        Me.Sprinkler_TypeTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Sprinkler_TypeTextBox.Name = "Sprinkler_TypeTextBox"
        Me.Sprinkler_TypeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Sprinkler_OperationTextBox.TabStop = False
        Me.Sprinkler_OperationTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Sprinkler_OperationTextBox.Name = "Sprinkler_OperationTextBox"
        Me.Sprinkler_OperationTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Sprinkler_FailureTextBox.TabStop = False
        Me.Sprinkler_FailureTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Sprinkler_FailureTextBox.Name = "Sprinkler_FailureTextBox"
        Me.Sprinkler_FailureTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Mobile_Property_InvolvedTextBox.TabStop = False
        Me.Mobile_Property_InvolvedTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Mobile_Property_InvolvedTextBox.Name = "Mobile_Property_InvolvedTextBox"
        Me.Mobile_Property_InvolvedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DirectionTextBox.TabStop = False
        Me.DirectionTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.DirectionTextBox.Name = "DirectionTextBox"
        Me.DirectionTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Mutual_Aid_TypeTextBox.TabStop = False
        Me.Mutual_Aid_TypeTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Mutual_Aid_TypeTextBox.Name = "Mutual_Aid_TypeTextBox"
        Me.Mutual_Aid_TypeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Transaction_TypeTextBox.TabStop = False
        Me.Transaction_TypeTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Transaction_TypeTextBox.Name = "Transaction_TypeTextBox"
        Me.Transaction_TypeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IncidentTypeNFIRSTextBox.Visible = False
        Me.IncidentTypeNFIRSTextBox.Location = New System.Drawing.Point(6, 974)
        Me.IncidentTypeNFIRSTextBox.Name = "IncidentTypeNFIRSTextBox"
        Me.IncidentTypeNFIRSTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Hazardous_Materials_ReleaseTextBox.TabStop = False
        Me.Hazardous_Materials_ReleaseTextBox.Location = New System.Drawing.Point(-200, -200)
        Me.Hazardous_Materials_ReleaseTextBox.Name = "Hazardous_Materials_ReleaseTextBox"
        Me.Hazardous_Materials_ReleaseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IncidentIDTextBox.Visible = False
        Me.IncidentIDTextBox.Location = New System.Drawing.Point(318, 974)
        Me.IncidentIDTextBox.Name = "IncidentIDTextBox"
        Me.IncidentIDTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Customers_CustomerIDTextBox.Visible = False
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(474, 974)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IncidentIDTextBox1.Visible = False
        Me.IncidentIDTextBox1.Location = New System.Drawing.Point(630, 974)
        Me.IncidentIDTextBox1.Name = "IncidentIDTextBox1"
        Me.IncidentIDTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.IncidentAttendanceIDTextBox.Visible = False
        Me.IncidentAttendanceIDTextBox.Location = New System.Drawing.Point(786, 974)
        Me.IncidentAttendanceIDTextBox.Name = "IncidentAttendanceIDTextBox"
        Me.IncidentAttendanceIDTextBox.Size = New System.Drawing.Size(150, 20)
        Me.TabAllCalls.Name = "TabAllCalls"
        Me.TabAllCalls.Text = "All Calls"
        Me.TabAllCalls.AutoScroll = True
        Me.TabAllCalls.UseVisualStyleBackColor = True
        Me.PropertyUseLabel.Location = New System.Drawing.Point(6, 6)
        Me.PropertyUseLabel.Name = "PropertyUseLabel"
        Me.PropertyUseLabel.Size = New System.Drawing.Size(92, 20)
        Me.Property_UseComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Property_UseComboBox.Name = "Property_UseComboBox"
        Me.Property_UseComboBox.Size = New System.Drawing.Size(300, 21)
        Me.PropertyUseTreeButton.Location = New System.Drawing.Point(312, 6)
        Me.PropertyUseTreeButton.Name = "PropertyUseTreeButton"
        Me.PropertyUseTreeButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchPropertyUse.Location = New System.Drawing.Point(355, 6)
        Me.SearchPropertyUse.Name = "SearchPropertyUse"
        Me.SearchPropertyUse.Size = New System.Drawing.Size(24, 24)
        Me.Mixed_Property_UseComboBox.Location = New System.Drawing.Point(385, 6)
        Me.Mixed_Property_UseComboBox.Name = "Mixed_Property_UseComboBox"
        Me.Mixed_Property_UseComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Number_of_Residential_Units_in_BuildingNumericUpDown.Location = New System.Drawing.Point(591, 6)
        Me.Number_of_Residential_Units_in_BuildingNumericUpDown.Name = "Number_of_Residential_Units_in_BuildingNumericUpDown"
        Me.Number_of_Residential_Units_in_BuildingNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Number_of_Buildings_InvolvedNumericUpDown.Location = New System.Drawing.Point(687, 6)
        Me.Number_of_Buildings_InvolvedNumericUpDown.Name = "Number_of_Buildings_InvolvedNumericUpDown"
        Me.Number_of_Buildings_InvolvedNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Panel5.Location = New System.Drawing.Point(6, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(783, 36)
        Me.IgnitionLabel.Location = New System.Drawing.Point(6, 74)
        Me.IgnitionLabel.Name = "IgnitionLabel"
        Me.IgnitionLabel.Size = New System.Drawing.Size(64, 20)
        Me.Area_of_Fire_OriginComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Area_of_Fire_OriginComboBox.Name = "Area_of_Fire_OriginComboBox"
        Me.Area_of_Fire_OriginComboBox.Size = New System.Drawing.Size(300, 21)
        Me.FireOriginTreeViewButton.Location = New System.Drawing.Point(312, 6)
        Me.FireOriginTreeViewButton.Name = "FireOriginTreeViewButton"
        Me.FireOriginTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchOrigin.Location = New System.Drawing.Point(355, 6)
        Me.SearchOrigin.Name = "SearchOrigin"
        Me.SearchOrigin.Size = New System.Drawing.Size(24, 24)
        Me.Heat_SourceComboBox.Location = New System.Drawing.Point(385, 6)
        Me.Heat_SourceComboBox.Name = "Heat_SourceComboBox"
        Me.Heat_SourceComboBox.Size = New System.Drawing.Size(300, 21)
        Me.HeatSourceTreeViewButton.Location = New System.Drawing.Point(691, 6)
        Me.HeatSourceTreeViewButton.Name = "HeatSourceTreeViewButton"
        Me.HeatSourceTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchHeatSource.Location = New System.Drawing.Point(734, 6)
        Me.SearchHeatSource.Name = "SearchHeatSource"
        Me.SearchHeatSource.Size = New System.Drawing.Size(24, 24)
        Me.Item_First_IgnitedComboBox.Location = New System.Drawing.Point(764, 6)
        Me.Item_First_IgnitedComboBox.Name = "Item_First_IgnitedComboBox"
        Me.Item_First_IgnitedComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ItemFirstIgnitedTreeViewButton.Location = New System.Drawing.Point(1070, 6)
        Me.ItemFirstIgnitedTreeViewButton.Name = "ItemFirstIgnitedTreeViewButton"
        Me.ItemFirstIgnitedTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchItemFirstIgnited.Location = New System.Drawing.Point(1113, 6)
        Me.SearchItemFirstIgnited.Name = "SearchItemFirstIgnited"
        Me.SearchItemFirstIgnited.Size = New System.Drawing.Size(24, 24)
        Me.Type_of_Material_First_IgnitedComboBox.Location = New System.Drawing.Point(6, 36)
        Me.Type_of_Material_First_IgnitedComboBox.Name = "Type_of_Material_First_IgnitedComboBox"
        Me.Type_of_Material_First_IgnitedComboBox.Size = New System.Drawing.Size(300, 21)
        Me.TypeOfMatFirstIgnitedTreeViewButton.Location = New System.Drawing.Point(312, 36)
        Me.TypeOfMatFirstIgnitedTreeViewButton.Name = "TypeOfMatFirstIgnitedTreeViewButton"
        Me.TypeOfMatFirstIgnitedTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchMatFirstIgnited.Location = New System.Drawing.Point(355, 36)
        Me.SearchMatFirstIgnited.Name = "SearchMatFirstIgnited"
        Me.SearchMatFirstIgnited.Size = New System.Drawing.Size(24, 24)
        Me.Panel7.Location = New System.Drawing.Point(6, 100)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1143, 66)
        Me.CauseLabel.Location = New System.Drawing.Point(6, 172)
        Me.CauseLabel.Name = "CauseLabel"
        Me.CauseLabel.Size = New System.Drawing.Size(127, 20)
        Me.Cause_of_IgnitionComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Cause_of_IgnitionComboBox.Name = "Cause_of_IgnitionComboBox"
        Me.Cause_of_IgnitionComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Human_FactorsComboBox.Location = New System.Drawing.Point(212, 6)
        Me.Human_FactorsComboBox.Name = "Human_FactorsComboBox"
        Me.Human_FactorsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AgeNumericUpDown.Location = New System.Drawing.Point(418, 6)
        Me.AgeNumericUpDown.Name = "AgeNumericUpDown"
        Me.AgeNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.GenderComboBox.Location = New System.Drawing.Point(514, 6)
        Me.GenderComboBox.Name = "GenderComboBox"
        Me.GenderComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Juvenile_ArsonCheckBox.Location = New System.Drawing.Point(720, 6)
        Me.Juvenile_ArsonCheckBox.Name = "Juvenile_ArsonCheckBox"
        Me.Juvenile_ArsonCheckBox.Size = New System.Drawing.Size(130, 22)
        Me.Panel9.Location = New System.Drawing.Point(6, 198)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(856, 34)
        Me.FactorsLabel.Location = New System.Drawing.Point(6, 238)
        Me.FactorsLabel.Name = "FactorsLabel"
        Me.FactorsLabel.Size = New System.Drawing.Size(57, 20)
        Me.Contributing_FactorsComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Contributing_FactorsComboBox.Name = "Contributing_FactorsComboBox"
        Me.Contributing_FactorsComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ContubutingFactorsTreeViewButton.Location = New System.Drawing.Point(312, 6)
        Me.ContubutingFactorsTreeViewButton.Name = "ContubutingFactorsTreeViewButton"
        Me.ContubutingFactorsTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchContributingFactors.Location = New System.Drawing.Point(355, 6)
        Me.SearchContributingFactors.Name = "SearchContributingFactors"
        Me.SearchContributingFactors.Size = New System.Drawing.Size(24, 24)
        Me.Fire_Suppression_FactorsComboBox.Location = New System.Drawing.Point(385, 6)
        Me.Fire_Suppression_FactorsComboBox.Name = "Fire_Suppression_FactorsComboBox"
        Me.Fire_Suppression_FactorsComboBox.Size = New System.Drawing.Size(300, 21)
        Me.FireSuppressionFactorsTreeViewButton.Location = New System.Drawing.Point(691, 6)
        Me.FireSuppressionFactorsTreeViewButton.Name = "FireSuppressionFactorsTreeViewButton"
        Me.FireSuppressionFactorsTreeViewButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchSuppressionFactors.Location = New System.Drawing.Point(734, 6)
        Me.SearchSuppressionFactors.Name = "SearchSuppressionFactors"
        Me.SearchSuppressionFactors.Size = New System.Drawing.Size(24, 24)
        Me.Panel8.Location = New System.Drawing.Point(6, 264)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(764, 36)
        Me.WildlandFireLabel.Location = New System.Drawing.Point(6, 306)
        Me.WildlandFireLabel.Name = "WildlandFireLabel"
        Me.WildlandFireLabel.Size = New System.Drawing.Size(155, 20)
        Me.Wildland_Acres_BurnedNumericUpDown.Location = New System.Drawing.Point(6, 6)
        Me.Wildland_Acres_BurnedNumericUpDown.Name = "Wildland_Acres_BurnedNumericUpDown"
        Me.Wildland_Acres_BurnedNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Panel10.Location = New System.Drawing.Point(6, 332)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(102, 32)
        Me.TabAllFires.Name = "TabAllFires"
        Me.TabAllFires.Text = "All Fires"
        Me.TabAllFires.AutoScroll = True
        Me.TabAllFires.UseVisualStyleBackColor = True
        Me.StructureLabel.Location = New System.Drawing.Point(6, 6)
        Me.StructureLabel.Name = "StructureLabel"
        Me.StructureLabel.Size = New System.Drawing.Size(71, 20)
        Me.Structure_TypeComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Structure_TypeComboBox.Name = "Structure_TypeComboBox"
        Me.Structure_TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Building_StatusComboBox.Location = New System.Drawing.Point(212, 6)
        Me.Building_StatusComboBox.Name = "Building_StatusComboBox"
        Me.Building_StatusComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Fire_SpreadComboBox.Location = New System.Drawing.Point(418, 6)
        Me.Fire_SpreadComboBox.Name = "Fire_SpreadComboBox"
        Me.Fire_SpreadComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Panel13.Location = New System.Drawing.Point(6, 32)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(624, 33)
        Me.BuildingSizeLabel.Location = New System.Drawing.Point(6, 71)
        Me.BuildingSizeLabel.Name = "BuildingSizeLabel"
        Me.BuildingSizeLabel.Size = New System.Drawing.Size(442, 20)
        Me.Stories_Above_GradeNumericUpDown.Location = New System.Drawing.Point(6, 6)
        Me.Stories_Above_GradeNumericUpDown.Name = "Stories_Above_GradeNumericUpDown"
        Me.Stories_Above_GradeNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Stories_Below_GradeNumericUpDown.Location = New System.Drawing.Point(102, 6)
        Me.Stories_Below_GradeNumericUpDown.Name = "Stories_Below_GradeNumericUpDown"
        Me.Stories_Below_GradeNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Story_of_Fire_OriginNumericUpDown.Location = New System.Drawing.Point(198, 6)
        Me.Story_of_Fire_OriginNumericUpDown.Name = "Story_of_Fire_OriginNumericUpDown"
        Me.Story_of_Fire_OriginNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Building_Lenght_FeetNumericUpDown.Location = New System.Drawing.Point(294, 6)
        Me.Building_Lenght_FeetNumericUpDown.Name = "Building_Lenght_FeetNumericUpDown"
        Me.Building_Lenght_FeetNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Building_Width_FeetNumericUpDown.Location = New System.Drawing.Point(390, 6)
        Me.Building_Width_FeetNumericUpDown.Name = "Building_Width_FeetNumericUpDown"
        Me.Building_Width_FeetNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Panel12.Location = New System.Drawing.Point(6, 97)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(486, 32)
        Me.BuildingDamageLabel.Location = New System.Drawing.Point(6, 135)
        Me.BuildingDamageLabel.Name = "BuildingDamageLabel"
        Me.BuildingDamageLabel.Size = New System.Drawing.Size(113, 20)
        Me.lblNumberOfFloorsWithDamage.Location = New System.Drawing.Point(6, 6)
        Me.lblNumberOfFloorsWithDamage.Name = "lblNumberOfFloorsWithDamage"
        Me.lblNumberOfFloorsWithDamage.Size = New System.Drawing.Size(379, 20)
        Me.Number_of_Floors_with_Minor_DamageNumericUpDown.Location = New System.Drawing.Point(391, 6)
        Me.Number_of_Floors_with_Minor_DamageNumericUpDown.Name = "Number_of_Floors_with_Minor_DamageNumericUpDown"
        Me.Number_of_Floors_with_Minor_DamageNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Number_of_Floors_with_Significant_DamageNumericUpDown.Location = New System.Drawing.Point(487, 6)
        Me.Number_of_Floors_with_Significant_DamageNumericUpDown.Name = "Number_of_Floors_with_Significant_DamageNumericUpDown"
        Me.Number_of_Floors_with_Significant_DamageNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Number_of_Floors_with_Heavy_DamageNumericUpDown.Location = New System.Drawing.Point(583, 6)
        Me.Number_of_Floors_with_Heavy_DamageNumericUpDown.Name = "Number_of_Floors_with_Heavy_DamageNumericUpDown"
        Me.Number_of_Floors_with_Heavy_DamageNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Number_of_Floors_with_Extreme_DamageNumericUpDown.Location = New System.Drawing.Point(679, 6)
        Me.Number_of_Floors_with_Extreme_DamageNumericUpDown.Name = "Number_of_Floors_with_Extreme_DamageNumericUpDown"
        Me.Number_of_Floors_with_Extreme_DamageNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Panel14.Location = New System.Drawing.Point(6, 161)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(775, 32)
        Me.TabStructureFires.Name = "TabStructureFires"
        Me.TabStructureFires.Text = "Structure Fires"
        Me.TabStructureFires.AutoScroll = True
        Me.TabStructureFires.UseVisualStyleBackColor = True
        Me.DollarLossLabel.Location = New System.Drawing.Point(6, 6)
        Me.DollarLossLabel.Name = "DollarLossLabel"
        Me.DollarLossLabel.Size = New System.Drawing.Size(176, 20)
        Me.Property_LossNumericUpDown.Location = New System.Drawing.Point(6, 6)
        Me.Property_LossNumericUpDown.Name = "Property_LossNumericUpDown"
        Me.Property_LossNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Content_LossNumericUpDown.Location = New System.Drawing.Point(102, 6)
        Me.Content_LossNumericUpDown.Name = "Content_LossNumericUpDown"
        Me.Content_LossNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Pre_Incident_Property_ValueNumericUpDown.Location = New System.Drawing.Point(198, 6)
        Me.Pre_Incident_Property_ValueNumericUpDown.Name = "Pre_Incident_Property_ValueNumericUpDown"
        Me.Pre_Incident_Property_ValueNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Pre_Incident_Content_ValueNumericUpDown.Location = New System.Drawing.Point(294, 6)
        Me.Pre_Incident_Content_ValueNumericUpDown.Name = "Pre_Incident_Content_ValueNumericUpDown"
        Me.Pre_Incident_Content_ValueNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Panel6.Location = New System.Drawing.Point(6, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(390, 32)
        Me.Label12.Location = New System.Drawing.Point(6, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 20)
        Me.BuisinessNameTextBox.Location = New System.Drawing.Point(6, 6)
        Me.BuisinessNameTextBox.Name = "BuisinessNameTextBox"
        Me.BuisinessNameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.OwnerFirstNameTextBox.Location = New System.Drawing.Point(162, 6)
        Me.OwnerFirstNameTextBox.Name = "OwnerFirstNameTextBox"
        Me.OwnerFirstNameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.OwnerLastNameTextBox.Location = New System.Drawing.Point(318, 6)
        Me.OwnerLastNameTextBox.Name = "OwnerLastNameTextBox"
        Me.OwnerLastNameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Panel18.Location = New System.Drawing.Point(6, 96)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(474, 32)
        Me.TabPropertyLoss.Name = "TabPropertyLoss"
        Me.TabPropertyLoss.Text = "Property Loss"
        Me.TabPropertyLoss.AutoScroll = True
        Me.TabPropertyLoss.UseVisualStyleBackColor = True
        Me.Label9.Location = New System.Drawing.Point(6, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 20)
        Me.DetectorPresentRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.DetectorPresentRadioButton.Name = "DetectorPresentRadioButton"
        Me.DetectorPresentRadioButton.Size = New System.Drawing.Size(79, 22)
        Me.NonePresentRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.NonePresentRadioButton.Name = "NonePresentRadioButton"
        Me.NonePresentRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.UndeterminedRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.UndeterminedRadioButton.Name = "UndeterminedRadioButton"
        Me.UndeterminedRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 94)
        Me.PanelDetectorPresent.Location = New System.Drawing.Point(6, 32)
        Me.PanelDetectorPresent.Name = "PanelDetectorPresent"
        Me.PanelDetectorPresent.Size = New System.Drawing.Size(138, 106)
        Me.LabelDetectorType.Location = New System.Drawing.Point(6, 144)
        Me.LabelDetectorType.Name = "LabelDetectorType"
        Me.LabelDetectorType.Size = New System.Drawing.Size(99, 20)
        Me.SmokeRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.SmokeRadioButton.Name = "SmokeRadioButton"
        Me.SmokeRadioButton.Size = New System.Drawing.Size(65, 22)
        Me.HeatRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.HeatRadioButton.Name = "HeatRadioButton"
        Me.HeatRadioButton.Size = New System.Drawing.Size(58, 22)
        Me.SmokeHeatRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.SmokeHeatRadioButton.Name = "SmokeHeatRadioButton"
        Me.SmokeHeatRadioButton.Size = New System.Drawing.Size(198, 22)
        Me.SprinklerFlowRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.SprinklerFlowRadioButton.Name = "SprinklerFlowRadioButton"
        Me.SprinklerFlowRadioButton.Size = New System.Drawing.Size(247, 22)
        Me.MoreDetRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.MoreDetRadioButton.Name = "MoreDetRadioButton"
        Me.MoreDetRadioButton.Size = New System.Drawing.Size(198, 22)
        Me.OtherDetRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.OtherDetRadioButton.Name = "OtherDetRadioButton"
        Me.OtherDetRadioButton.Size = New System.Drawing.Size(65, 22)
        Me.UndetermindDetRadioButton.Location = New System.Drawing.Point(6, 162)
        Me.UndetermindDetRadioButton.Name = "UndetermindDetRadioButton"
        Me.UndetermindDetRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(259, 190)
        Me.PanelDetectorType.Location = New System.Drawing.Point(6, 170)
        Me.PanelDetectorType.Name = "PanelDetectorType"
        Me.PanelDetectorType.Size = New System.Drawing.Size(271, 202)
        Me.LabelPowerSupply.Location = New System.Drawing.Point(6, 378)
        Me.LabelPowerSupply.Name = "LabelPowerSupply"
        Me.LabelPowerSupply.Size = New System.Drawing.Size(155, 20)
        Me.BatteryRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.BatteryRadioButton.Name = "BatteryRadioButton"
        Me.BatteryRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.HardwiredRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.HardwiredRadioButton.Name = "HardwiredRadioButton"
        Me.HardwiredRadioButton.Size = New System.Drawing.Size(121, 22)
        Me.PluginRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.PluginRadioButton.Name = "PluginRadioButton"
        Me.PluginRadioButton.Size = New System.Drawing.Size(79, 22)
        Me.HardwiredBatteryRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.HardwiredBatteryRadioButton.Name = "HardwiredBatteryRadioButton"
        Me.HardwiredBatteryRadioButton.Size = New System.Drawing.Size(177, 22)
        Me.PlugBatteryRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.PlugBatteryRadioButton.Name = "PlugBatteryRadioButton"
        Me.PlugBatteryRadioButton.Size = New System.Drawing.Size(170, 22)
        Me.MechanicalRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.MechanicalRadioButton.Name = "MechanicalRadioButton"
        Me.MechanicalRadioButton.Size = New System.Drawing.Size(100, 22)
        Me.MultiplePowerRadioButton.Location = New System.Drawing.Point(6, 162)
        Me.MultiplePowerRadioButton.Name = "MultiplePowerRadioButton"
        Me.MultiplePowerRadioButton.Size = New System.Drawing.Size(275, 22)
        Me.OtherPowerRadioButton.Location = New System.Drawing.Point(6, 186)
        Me.OtherPowerRadioButton.Name = "OtherPowerRadioButton"
        Me.OtherPowerRadioButton.Size = New System.Drawing.Size(65, 22)
        Me.UndeterminedPowerRadioButton.Location = New System.Drawing.Point(6, 210)
        Me.UndeterminedPowerRadioButton.Name = "UndeterminedPowerRadioButton"
        Me.UndeterminedPowerRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(287, 238)
        Me.PanelPowerSupply.Location = New System.Drawing.Point(6, 404)
        Me.PanelPowerSupply.Name = "PanelPowerSupply"
        Me.PanelPowerSupply.Size = New System.Drawing.Size(299, 250)
        Me.LabelDetectorOperation.Location = New System.Drawing.Point(6, 660)
        Me.LabelDetectorOperation.Name = "LabelDetectorOperation"
        Me.LabelDetectorOperation.Size = New System.Drawing.Size(134, 20)
        Me.FireTooSmallRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.FireTooSmallRadioButton.Name = "FireTooSmallRadioButton"
        Me.FireTooSmallRadioButton.Size = New System.Drawing.Size(212, 22)
        Me.OperatedProperlyRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.OperatedProperlyRadioButton.Name = "OperatedProperlyRadioButton"
        Me.OperatedProperlyRadioButton.Size = New System.Drawing.Size(149, 22)
        Me.FailedtoOperateRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.FailedtoOperateRadioButton.Name = "FailedtoOperateRadioButton"
        Me.FailedtoOperateRadioButton.Size = New System.Drawing.Size(212, 22)
        Me.UndeterminedOperationRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.UndeterminedOperationRadioButton.Name = "UndeterminedOperationRadioButton"
        Me.UndeterminedOperationRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(224, 118)
        Me.PanelDetOperaton.Location = New System.Drawing.Point(6, 686)
        Me.PanelDetOperaton.Name = "PanelDetOperaton"
        Me.PanelDetOperaton.Size = New System.Drawing.Size(236, 130)
        Me.LabelDetEffectiveness.Location = New System.Drawing.Point(6, 822)
        Me.LabelDetEffectiveness.Name = "LabelDetEffectiveness"
        Me.LabelDetEffectiveness.Size = New System.Drawing.Size(162, 20)
        Me.AlertedOccupantsRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.AlertedOccupantsRadioButton.Name = "AlertedOccupantsRadioButton"
        Me.AlertedOccupantsRadioButton.Size = New System.Drawing.Size(296, 22)
        Me.FailedToResponedRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.FailedToResponedRadioButton.Name = "FailedToResponedRadioButton"
        Me.FailedToResponedRadioButton.Size = New System.Drawing.Size(219, 22)
        Me.NoOccupantsRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.NoOccupantsRadioButton.Name = "NoOccupantsRadioButton"
        Me.NoOccupantsRadioButton.Size = New System.Drawing.Size(191, 22)
        Me.FailedToAlertRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.FailedToAlertRadioButton.Name = "FailedToAlertRadioButton"
        Me.FailedToAlertRadioButton.Size = New System.Drawing.Size(205, 22)
        Me.UndeterminedEffectivnessRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.UndeterminedEffectivnessRadioButton.Name = "UndeterminedEffectivnessRadioButton"
        Me.UndeterminedEffectivnessRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(308, 142)
        Me.PanelDetEffectiveness.Location = New System.Drawing.Point(6, 848)
        Me.PanelDetEffectiveness.Name = "PanelDetEffectiveness"
        Me.PanelDetEffectiveness.Size = New System.Drawing.Size(320, 154)
        Me.LabelDetFailure.Location = New System.Drawing.Point(6, 1008)
        Me.LabelDetFailure.Name = "LabelDetFailure"
        Me.LabelDetFailure.Size = New System.Drawing.Size(169, 20)
        Me.PowerFailureRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.PowerFailureRadioButton.Name = "PowerFailureRadioButton"
        Me.PowerFailureRadioButton.Size = New System.Drawing.Size(282, 22)
        Me.InstallationRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.InstallationRadioButton.Name = "InstallationRadioButton"
        Me.InstallationRadioButton.Size = New System.Drawing.Size(268, 22)
        Me.DefectiveRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.DefectiveRadioButton.Name = "DefectiveRadioButton"
        Me.DefectiveRadioButton.Size = New System.Drawing.Size(93, 22)
        Me.LackMaintenanceRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.LackMaintenanceRadioButton.Name = "LackMaintenanceRadioButton"
        Me.LackMaintenanceRadioButton.Size = New System.Drawing.Size(142, 22)
        Me.BattMissingRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.BattMissingRadioButton.Name = "BattMissingRadioButton"
        Me.BattMissingRadioButton.Size = New System.Drawing.Size(247, 22)
        Me.BattDeadRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.BattDeadRadioButton.Name = "BattDeadRadioButton"
        Me.BattDeadRadioButton.Size = New System.Drawing.Size(212, 22)
        Me.OtherFailureRadioButton.Location = New System.Drawing.Point(6, 162)
        Me.OtherFailureRadioButton.Name = "OtherFailureRadioButton"
        Me.OtherFailureRadioButton.Size = New System.Drawing.Size(65, 22)
        Me.UndeterminedFailureRadioButton.Location = New System.Drawing.Point(6, 186)
        Me.UndeterminedFailureRadioButton.Name = "UndeterminedFailureRadioButton"
        Me.UndeterminedFailureRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(294, 214)
        Me.PanelDetFailure.Location = New System.Drawing.Point(6, 1034)
        Me.PanelDetFailure.Name = "PanelDetFailure"
        Me.PanelDetFailure.Size = New System.Drawing.Size(306, 226)
        Me.TabSmokeDetectors.Name = "TabSmokeDetectors"
        Me.TabSmokeDetectors.Text = "Detectors"
        Me.TabSmokeDetectors.AutoScroll = True
        Me.TabSmokeDetectors.UseVisualStyleBackColor = True
        Me.LabelSprinklerPresent.Location = New System.Drawing.Point(6, 6)
        Me.LabelSprinklerPresent.Name = "LabelSprinklerPresent"
        Me.LabelSprinklerPresent.Size = New System.Drawing.Size(211, 20)
        Me.SprinklerPresentRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.SprinklerPresentRadioButton.Name = "SprinklerPresentRadioButton"
        Me.SprinklerPresentRadioButton.Size = New System.Drawing.Size(79, 22)
        Me.PartialSystemPresentRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.PartialSystemPresentRadioButton.Name = "PartialSystemPresentRadioButton"
        Me.PartialSystemPresentRadioButton.Size = New System.Drawing.Size(184, 22)
        Me.NoSprinklersPresentRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.NoSprinklersPresentRadioButton.Name = "NoSprinklersPresentRadioButton"
        Me.NoSprinklersPresentRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.UndetermindSpriklerPresentRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.UndetermindSpriklerPresentRadioButton.Name = "UndetermindSpriklerPresentRadioButton"
        Me.UndetermindSpriklerPresentRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(196, 118)
        Me.PanelSprinklerPresent.Location = New System.Drawing.Point(6, 32)
        Me.PanelSprinklerPresent.Name = "PanelSprinklerPresent"
        Me.PanelSprinklerPresent.Size = New System.Drawing.Size(208, 130)
        Me.LabelTypeOfSystem.Location = New System.Drawing.Point(6, 168)
        Me.LabelTypeOfSystem.Name = "LabelTypeOfSystem"
        Me.LabelTypeOfSystem.Size = New System.Drawing.Size(106, 20)
        Me.WetPipeRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.WetPipeRadioButton.Name = "WetPipeRadioButton"
        Me.WetPipeRadioButton.Size = New System.Drawing.Size(156, 22)
        Me.DryPipeRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.DryPipeRadioButton.Name = "DryPipeRadioButton"
        Me.DryPipeRadioButton.Size = New System.Drawing.Size(156, 22)
        Me.OtherSprinklerRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.OtherSprinklerRadioButton.Name = "OtherSprinklerRadioButton"
        Me.OtherSprinklerRadioButton.Size = New System.Drawing.Size(184, 22)
        Me.DryChemRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.DryChemRadioButton.Name = "DryChemRadioButton"
        Me.DryChemRadioButton.Size = New System.Drawing.Size(163, 22)
        Me.FoamRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.FoamRadioButton.Name = "FoamRadioButton"
        Me.FoamRadioButton.Size = New System.Drawing.Size(107, 22)
        Me.HallogenRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.HallogenRadioButton.Name = "HallogenRadioButton"
        Me.HallogenRadioButton.Size = New System.Drawing.Size(163, 22)
        Me.CarbonDioxideRadioButton.Location = New System.Drawing.Point(6, 162)
        Me.CarbonDioxideRadioButton.Name = "CarbonDioxideRadioButton"
        Me.CarbonDioxideRadioButton.Size = New System.Drawing.Size(177, 22)
        Me.SpecialHazardRadioButton.Location = New System.Drawing.Point(6, 186)
        Me.SpecialHazardRadioButton.Name = "SpecialHazardRadioButton"
        Me.SpecialHazardRadioButton.Size = New System.Drawing.Size(219, 22)
        Me.SprinklerTypeUndeterminedRadioButton.Location = New System.Drawing.Point(6, 210)
        Me.SprinklerTypeUndeterminedRadioButton.Name = "SprinklerTypeUndeterminedRadioButton"
        Me.SprinklerTypeUndeterminedRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(231, 238)
        Me.PanelSprinklerType.Location = New System.Drawing.Point(6, 194)
        Me.PanelSprinklerType.Name = "PanelSprinklerType"
        Me.PanelSprinklerType.Size = New System.Drawing.Size(243, 250)
        Me.LabelSprinklerOperation.Location = New System.Drawing.Point(6, 450)
        Me.LabelSprinklerOperation.Name = "LabelSprinklerOperation"
        Me.LabelSprinklerOperation.Size = New System.Drawing.Size(246, 20)
        Me.EffectiveRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.EffectiveRadioButton.Name = "EffectiveRadioButton"
        Me.EffectiveRadioButton.Size = New System.Drawing.Size(184, 22)
        Me.SystemNotEffectiveRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.SystemNotEffectiveRadioButton.Name = "SystemNotEffectiveRadioButton"
        Me.SystemNotEffectiveRadioButton.Size = New System.Drawing.Size(212, 22)
        Me.SprinklerFireTooSmallRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.SprinklerFireTooSmallRadioButton.Name = "SprinklerFireTooSmallRadioButton"
        Me.SprinklerFireTooSmallRadioButton.Size = New System.Drawing.Size(212, 22)
        Me.SprinklerFailedToOperateRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.SprinklerFailedToOperateRadioButton.Name = "SprinklerFailedToOperateRadioButton"
        Me.SprinklerFailedToOperateRadioButton.Size = New System.Drawing.Size(149, 22)
        Me.SprinklerOtherRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.SprinklerOtherRadioButton.Name = "SprinklerOtherRadioButton"
        Me.SprinklerOtherRadioButton.Size = New System.Drawing.Size(65, 22)
        Me.OperationUnderminedRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.OperationUnderminedRadioButton.Name = "OperationUnderminedRadioButton"
        Me.OperationUnderminedRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(224, 166)
        Me.Number_of_Heads_ActivatedNumericUpDown.Location = New System.Drawing.Point(236, 6)
        Me.Number_of_Heads_ActivatedNumericUpDown.Name = "Number_of_Heads_ActivatedNumericUpDown"
        Me.Number_of_Heads_ActivatedNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.PanelSprinklerOperation.Location = New System.Drawing.Point(6, 476)
        Me.PanelSprinklerOperation.Name = "PanelSprinklerOperation"
        Me.PanelSprinklerOperation.Size = New System.Drawing.Size(332, 178)
        Me.LabelSystemFailure.Location = New System.Drawing.Point(6, 660)
        Me.LabelSystemFailure.Name = "LabelSystemFailure"
        Me.LabelSystemFailure.Size = New System.Drawing.Size(134, 20)
        Me.SystemOffRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.SystemOffRadioButton.Name = "SystemOffRadioButton"
        Me.SystemOffRadioButton.Size = New System.Drawing.Size(135, 22)
        Me.NotEnoughAgentRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.NotEnoughAgentRadioButton.Name = "NotEnoughAgentRadioButton"
        Me.NotEnoughAgentRadioButton.Size = New System.Drawing.Size(219, 22)
        Me.DidNotReachFireRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.DidNotReachFireRadioButton.Name = "DidNotReachFireRadioButton"
        Me.DidNotReachFireRadioButton.Size = New System.Drawing.Size(303, 22)
        Me.InapproporiateRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.InapproporiateRadioButton.Name = "InapproporiateRadioButton"
        Me.InapproporiateRadioButton.Size = New System.Drawing.Size(289, 22)
        Me.FireNotInAreaRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.FireNotInAreaRadioButton.Name = "FireNotInAreaRadioButton"
        Me.FireNotInAreaRadioButton.Size = New System.Drawing.Size(212, 22)
        Me.SystemDamagedRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.SystemDamagedRadioButton.Name = "SystemDamagedRadioButton"
        Me.SystemDamagedRadioButton.Size = New System.Drawing.Size(205, 22)
        Me.LackOfMaintenanceRadioButton.Location = New System.Drawing.Point(6, 162)
        Me.LackOfMaintenanceRadioButton.Name = "LackOfMaintenanceRadioButton"
        Me.LackOfMaintenanceRadioButton.Size = New System.Drawing.Size(163, 22)
        Me.ManualInterventionRadioButton.Location = New System.Drawing.Point(6, 186)
        Me.ManualInterventionRadioButton.Name = "ManualInterventionRadioButton"
        Me.ManualInterventionRadioButton.Size = New System.Drawing.Size(163, 22)
        Me.OtherSprinklerFailureRadioButton.Location = New System.Drawing.Point(6, 210)
        Me.OtherSprinklerFailureRadioButton.Name = "OtherSprinklerFailureRadioButton"
        Me.OtherSprinklerFailureRadioButton.Size = New System.Drawing.Size(65, 22)
        Me.UndetermindSprinklerFailureRadioButton.Location = New System.Drawing.Point(6, 234)
        Me.UndetermindSprinklerFailureRadioButton.Name = "UndetermindSprinklerFailureRadioButton"
        Me.UndetermindSprinklerFailureRadioButton.Size = New System.Drawing.Size(114, 22)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(315, 262)
        Me.PanelSystemFailure.Location = New System.Drawing.Point(6, 686)
        Me.PanelSystemFailure.Name = "PanelSystemFailure"
        Me.PanelSystemFailure.Size = New System.Drawing.Size(327, 274)
        Me.TabSprinklers.Name = "TabSprinklers"
        Me.TabSprinklers.Text = "Sprinklers"
        Me.TabSprinklers.AutoScroll = True
        Me.TabSprinklers.UseVisualStyleBackColor = True
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 20)
        Me.Equipment_InvolvedComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Equipment_InvolvedComboBox.Name = "Equipment_InvolvedComboBox"
        Me.Equipment_InvolvedComboBox.Size = New System.Drawing.Size(300, 21)
        Me.EquipmentInvolvedTreeButton.Location = New System.Drawing.Point(312, 6)
        Me.EquipmentInvolvedTreeButton.Name = "EquipmentInvolvedTreeButton"
        Me.EquipmentInvolvedTreeButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchEquipmentInvolved.Location = New System.Drawing.Point(355, 6)
        Me.SearchEquipmentInvolved.Name = "SearchEquipmentInvolved"
        Me.SearchEquipmentInvolved.Size = New System.Drawing.Size(24, 24)
        Me.Equipment_Power_SourceComboBox.Location = New System.Drawing.Point(385, 6)
        Me.Equipment_Power_SourceComboBox.Name = "Equipment_Power_SourceComboBox"
        Me.Equipment_Power_SourceComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Equipment_PortabilityComboBox.Location = New System.Drawing.Point(591, 6)
        Me.Equipment_PortabilityComboBox.Name = "Equipment_PortabilityComboBox"
        Me.Equipment_PortabilityComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Equipment_BrandTextBox.Location = New System.Drawing.Point(797, 6)
        Me.Equipment_BrandTextBox.Name = "Equipment_BrandTextBox"
        Me.Equipment_BrandTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Equipment_ModelTextBox.Location = New System.Drawing.Point(953, 6)
        Me.Equipment_ModelTextBox.Name = "Equipment_ModelTextBox"
        Me.Equipment_ModelTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Equipment_Serial_NumberTextBox.Location = New System.Drawing.Point(6, 36)
        Me.Equipment_Serial_NumberTextBox.Name = "Equipment_Serial_NumberTextBox"
        Me.Equipment_Serial_NumberTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Equipment_YearNumericUpDown.Location = New System.Drawing.Point(162, 36)
        Me.Equipment_YearNumericUpDown.Name = "Equipment_YearNumericUpDown"
        Me.Equipment_YearNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Panel11.Location = New System.Drawing.Point(6, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1109, 62)
        Me.TabEquipmentInvolved.Name = "TabEquipmentInvolved"
        Me.TabEquipmentInvolved.Text = "Equipment Involved"
        Me.TabEquipmentInvolved.AutoScroll = True
        Me.TabEquipmentInvolved.UseVisualStyleBackColor = True
        Me.Label5.Location = New System.Drawing.Point(6, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(197, 20)
        Me.NotInvolvedRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.NotInvolvedRadioButton.Name = "NotInvolvedRadioButton"
        Me.NotInvolvedRadioButton.Size = New System.Drawing.Size(282, 22)
        Me.InvolvedInIgnitionRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.InvolvedInIgnitionRadioButton.Name = "InvolvedInIgnitionRadioButton"
        Me.InvolvedInIgnitionRadioButton.Size = New System.Drawing.Size(296, 22)
        Me.CausedIgnitionRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.CausedIgnitionRadioButton.Name = "CausedIgnitionRadioButton"
        Me.CausedIgnitionRadioButton.Size = New System.Drawing.Size(247, 22)
        Me.NoneRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.NoneRadioButton.Name = "NoneRadioButton"
        Me.NoneRadioButton.Size = New System.Drawing.Size(58, 22)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(308, 118)
        Me.Panel15.Location = New System.Drawing.Point(6, 32)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(320, 130)
        Me.Label6.Location = New System.Drawing.Point(6, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 20)
        Me.Mobile_Property_TypeComboBox.Location = New System.Drawing.Point(6, 6)
        Me.Mobile_Property_TypeComboBox.Name = "Mobile_Property_TypeComboBox"
        Me.Mobile_Property_TypeComboBox.Size = New System.Drawing.Size(300, 21)
        Me.MobilePropertyTypeTreeButton.Location = New System.Drawing.Point(312, 6)
        Me.MobilePropertyTypeTreeButton.Name = "MobilePropertyTypeTreeButton"
        Me.MobilePropertyTypeTreeButton.Size = New System.Drawing.Size(37, 23)
        Me.Mobile_Property_MakeComboBox.Location = New System.Drawing.Point(355, 6)
        Me.Mobile_Property_MakeComboBox.Name = "Mobile_Property_MakeComboBox"
        Me.Mobile_Property_MakeComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Moble_Property_ModelTextBox.Location = New System.Drawing.Point(661, 6)
        Me.Moble_Property_ModelTextBox.Name = "Moble_Property_ModelTextBox"
        Me.Moble_Property_ModelTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Moble_Property_YearNumericUpDown.Location = New System.Drawing.Point(817, 6)
        Me.Moble_Property_YearNumericUpDown.Name = "Moble_Property_YearNumericUpDown"
        Me.Moble_Property_YearNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Moble_Property_Licence_PlateTextBox.Location = New System.Drawing.Point(913, 6)
        Me.Moble_Property_Licence_PlateTextBox.Name = "Moble_Property_Licence_PlateTextBox"
        Me.Moble_Property_Licence_PlateTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Moble_Property_StateComboBox.Location = New System.Drawing.Point(6, 35)
        Me.Moble_Property_StateComboBox.Name = "Moble_Property_StateComboBox"
        Me.Moble_Property_StateComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Moble_Property_Vin_NumberTextBox.Location = New System.Drawing.Point(312, 35)
        Me.Moble_Property_Vin_NumberTextBox.Name = "Moble_Property_Vin_NumberTextBox"
        Me.Moble_Property_Vin_NumberTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Panel16.Location = New System.Drawing.Point(6, 194)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1069, 62)
        Me.TabVehicelFires.Name = "TabVehicelFires"
        Me.TabVehicelFires.Text = "Mobile Property"
        Me.TabVehicelFires.AutoScroll = True
        Me.TabVehicelFires.UseVisualStyleBackColor = True
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 20)
        Me.HazmatNoneRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.HazmatNoneRadioButton.Name = "HazmatNoneRadioButton"
        Me.HazmatNoneRadioButton.Size = New System.Drawing.Size(58, 22)
        Me.HazmatNatGasRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.HazmatNatGasRadioButton.Name = "HazmatNatGasRadioButton"
        Me.HazmatNatGasRadioButton.Size = New System.Drawing.Size(415, 22)
        Me.HazmatLpGasRadioButton.Location = New System.Drawing.Point(6, 66)
        Me.HazmatLpGasRadioButton.Name = "HazmatLpGasRadioButton"
        Me.HazmatLpGasRadioButton.Size = New System.Drawing.Size(198, 22)
        Me.HazMatGasolineRadioButton.Location = New System.Drawing.Point(6, 90)
        Me.HazMatGasolineRadioButton.Name = "HazMatGasolineRadioButton"
        Me.HazMatGasolineRadioButton.Size = New System.Drawing.Size(373, 22)
        Me.hazMatKeroRadioButton.Location = New System.Drawing.Point(6, 114)
        Me.hazMatKeroRadioButton.Name = "hazMatKeroRadioButton"
        Me.hazMatKeroRadioButton.Size = New System.Drawing.Size(394, 22)
        Me.HazMatDieselRadioButton.Location = New System.Drawing.Point(6, 138)
        Me.HazMatDieselRadioButton.Name = "HazMatDieselRadioButton"
        Me.HazMatDieselRadioButton.Size = New System.Drawing.Size(443, 22)
        Me.HazMatChemRadioButton.Location = New System.Drawing.Point(6, 162)
        Me.HazMatChemRadioButton.Name = "HazMatChemRadioButton"
        Me.HazMatChemRadioButton.Size = New System.Drawing.Size(387, 22)
        Me.HazMatMotorOilRadioButton.Location = New System.Drawing.Point(6, 186)
        Me.HazMatMotorOilRadioButton.Name = "HazMatMotorOilRadioButton"
        Me.HazMatMotorOilRadioButton.Size = New System.Drawing.Size(338, 22)
        Me.HazMatPaintRadioButton.Location = New System.Drawing.Point(6, 210)
        Me.HazMatPaintRadioButton.Name = "HazMatPaintRadioButton"
        Me.HazMatPaintRadioButton.Size = New System.Drawing.Size(338, 22)
        Me.HazMatLargeSpillRadioButton.Location = New System.Drawing.Point(6, 234)
        Me.HazMatLargeSpillRadioButton.Name = "HazMatLargeSpillRadioButton"
        Me.HazMatLargeSpillRadioButton.Size = New System.Drawing.Size(429, 22)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(455, 262)
        Me.Panel19.Location = New System.Drawing.Point(6, 32)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(467, 274)
        Me.LabelChemTransaction.Location = New System.Drawing.Point(6, 312)
        Me.LabelChemTransaction.Name = "LabelChemTransaction"
        Me.LabelChemTransaction.Size = New System.Drawing.Size(127, 20)
        Me.UN_NumberTextBox.Location = New System.Drawing.Point(6, 6)
        Me.UN_NumberTextBox.Name = "UN_NumberTextBox"
        Me.UN_NumberTextBox.Size = New System.Drawing.Size(90, 20)
        Me.Dot_Hazard_ClassComboBox.Location = New System.Drawing.Point(102, 6)
        Me.Dot_Hazard_ClassComboBox.Name = "Dot_Hazard_ClassComboBox"
        Me.Dot_Hazard_ClassComboBox.Size = New System.Drawing.Size(300, 21)
        Me.CAS_RegistrantionTextBox.Location = New System.Drawing.Point(408, 6)
        Me.CAS_RegistrantionTextBox.Name = "CAS_RegistrantionTextBox"
        Me.CAS_RegistrantionTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Chemical_NameTextBox.Location = New System.Drawing.Point(564, 6)
        Me.Chemical_NameTextBox.Name = "Chemical_NameTextBox"
        Me.Chemical_NameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Container_TypeComboBox.Location = New System.Drawing.Point(720, 6)
        Me.Container_TypeComboBox.Name = "Container_TypeComboBox"
        Me.Container_TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Container_CapacityNumericUpDown.Location = New System.Drawing.Point(926, 6)
        Me.Container_CapacityNumericUpDown.Name = "Container_CapacityNumericUpDown"
        Me.Container_CapacityNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Capacity_UnitsComboBox.Location = New System.Drawing.Point(6, 33)
        Me.Capacity_UnitsComboBox.Name = "Capacity_UnitsComboBox"
        Me.Capacity_UnitsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Amount_ReleasedNumericUpDown.Location = New System.Drawing.Point(212, 33)
        Me.Amount_ReleasedNumericUpDown.Name = "Amount_ReleasedNumericUpDown"
        Me.Amount_ReleasedNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Released_UnitsComboBox.Location = New System.Drawing.Point(308, 33)
        Me.Released_UnitsComboBox.Name = "Released_UnitsComboBox"
        Me.Released_UnitsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Physical_StateComboBox.Location = New System.Drawing.Point(514, 33)
        Me.Physical_StateComboBox.Name = "Physical_StateComboBox"
        Me.Physical_StateComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Released_InfoComboBox.Location = New System.Drawing.Point(720, 33)
        Me.Released_InfoComboBox.Name = "Released_InfoComboBox"
        Me.Released_InfoComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PanelChemTransaction.Location = New System.Drawing.Point(6, 338)
        Me.PanelChemTransaction.Name = "PanelChemTransaction"
        Me.PanelChemTransaction.Size = New System.Drawing.Size(1022, 60)
        Me.TabHazMat.Name = "TabHazMat"
        Me.TabHazMat.Text = "HazMat"
        Me.TabHazMat.AutoScroll = True
        Me.TabHazMat.UseVisualStyleBackColor = True
        Me.Label7.Location = New System.Drawing.Point(6, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 20)
        Me.Label13.Location = New System.Drawing.Point(6, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 20)
        Me.ffInjuriesNumericUpDown.Location = New System.Drawing.Point(76, 6)
        Me.ffInjuriesNumericUpDown.Name = "ffInjuriesNumericUpDown"
        Me.ffInjuriesNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Label14.Location = New System.Drawing.Point(172, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 20)
        Me.ffDeathsNumericUpDown.Location = New System.Drawing.Point(228, 6)
        Me.ffDeathsNumericUpDown.Name = "ffDeathsNumericUpDown"
        Me.ffDeathsNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.EditFirefighterCasualtiesButton.Location = New System.Drawing.Point(324, 6)
        Me.EditFirefighterCasualtiesButton.Name = "EditFirefighterCasualtiesButton"
        Me.EditFirefighterCasualtiesButton.Size = New System.Drawing.Size(212, 23)
        Me.Panel17.Location = New System.Drawing.Point(6, 32)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(542, 35)
        Me.Label8.Location = New System.Drawing.Point(6, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 20)
        Me.Label15.Location = New System.Drawing.Point(6, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 20)
        Me.CivInjuriesNumericUpDown.Location = New System.Drawing.Point(76, 6)
        Me.CivInjuriesNumericUpDown.Name = "CivInjuriesNumericUpDown"
        Me.CivInjuriesNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.Label16.Location = New System.Drawing.Point(172, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 20)
        Me.CivDeathsNumericUpDown.Location = New System.Drawing.Point(228, 6)
        Me.CivDeathsNumericUpDown.Name = "CivDeathsNumericUpDown"
        Me.CivDeathsNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.EditCivilianCasualtiesButton.Location = New System.Drawing.Point(324, 6)
        Me.EditCivilianCasualtiesButton.Name = "EditCivilianCasualtiesButton"
        Me.EditCivilianCasualtiesButton.Size = New System.Drawing.Size(184, 23)
        Me.Panel20.Location = New System.Drawing.Point(6, 99)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(514, 35)
        Me.Label17.Location = New System.Drawing.Point(6, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 20)
        Me.Label18.Location = New System.Drawing.Point(32, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 20)
        Me.TabCasualties.Name = "TabCasualties"
        Me.TabCasualties.Text = "Casualties"
        Me.TabCasualties.AutoScroll = True
        Me.TabCasualties.UseVisualStyleBackColor = True
        Me.PicAddAttendance.Location = New System.Drawing.Point(6, 6)
        Me.PicAddAttendance.Name = "PicAddAttendance"
        Me.PicAddAttendance.Size = New System.Drawing.Size(24, 24)
        Me.lblAddAttendance.Location = New System.Drawing.Point(36, 6)
        Me.lblAddAttendance.Name = "lblAddAttendance"
        Me.lblAddAttendance.Size = New System.Drawing.Size(29, 20)
        Me.PicAddAttendance1.Location = New System.Drawing.Point(71, 6)
        Me.PicAddAttendance1.Name = "PicAddAttendance1"
        Me.PicAddAttendance1.Size = New System.Drawing.Size(24, 24)
        Me.lblAddAttendance1.Location = New System.Drawing.Point(101, 6)
        Me.lblAddAttendance1.Name = "lblAddAttendance1"
        Me.lblAddAttendance1.Size = New System.Drawing.Size(78, 20)
        Me.PicDeleteAttendance.Location = New System.Drawing.Point(185, 6)
        Me.PicDeleteAttendance.Name = "PicDeleteAttendance"
        Me.PicDeleteAttendance.Size = New System.Drawing.Size(24, 24)
        Me.lblDeleteAttendance.Location = New System.Drawing.Point(215, 6)
        Me.lblDeleteAttendance.Name = "lblDeleteAttendance"
        Me.lblDeleteAttendance.Size = New System.Drawing.Size(50, 20)
        Me.PicPrintAttendance.Location = New System.Drawing.Point(271, 6)
        Me.PicPrintAttendance.Name = "PicPrintAttendance"
        Me.PicPrintAttendance.Size = New System.Drawing.Size(24, 24)
        Me.Label21.Location = New System.Drawing.Point(301, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 20)
        Me.TotalAttendanceLabel.Location = New System.Drawing.Point(350, 6)
        Me.TotalAttendanceLabel.Name = "TotalAttendanceLabel"
        Me.TotalAttendanceLabel.Size = New System.Drawing.Size(127, 20)
        Me.TotalAttendanceValueLabel.Location = New System.Drawing.Point(483, 6)
        Me.TotalAttendanceValueLabel.Name = "TotalAttendanceValueLabel"
        Me.TotalAttendanceValueLabel.Size = New System.Drawing.Size(20, 20)
        Me.tblAlarmLinkDataGridView.Location = New System.Drawing.Point(509, 6)
        Me.tblAlarmLinkDataGridView.Name = "tblAlarmLinkDataGridView"
        Me.tblAlarmLinkDataGridView.Size = New System.Drawing.Size(600, 300)
        Me.TabAttendance.Name = "TabAttendance"
        Me.TabAttendance.Text = "Attendance"
        Me.TabAttendance.AutoScroll = True
        Me.TabAttendance.UseVisualStyleBackColor = True
        Me.SupplementalEntryTextBox.Location = New System.Drawing.Point(6, 6)
        Me.SupplementalEntryTextBox.Name = "SupplementalEntryTextBox"
        Me.SupplementalEntryTextBox.Size = New System.Drawing.Size(150, 20)
        Me.TabNarritive.Name = "TabNarritive"
        Me.TabNarritive.Text = "Narrative"
        Me.TabNarritive.AutoScroll = True
        Me.TabNarritive.UseVisualStyleBackColor = True
        Me.AddAttachment.Location = New System.Drawing.Point(6, 6)
        Me.AddAttachment.Name = "AddAttachment"
        Me.AddAttachment.Size = New System.Drawing.Size(24, 24)
        Me.lblAddAttachment.Location = New System.Drawing.Point(36, 6)
        Me.lblAddAttachment.Name = "lblAddAttachment"
        Me.lblAddAttachment.Size = New System.Drawing.Size(29, 20)
        Me.PicDeleteAttachment.Location = New System.Drawing.Point(71, 6)
        Me.PicDeleteAttachment.Name = "PicDeleteAttachment"
        Me.PicDeleteAttachment.Size = New System.Drawing.Size(24, 24)
        Me.lblDeleteAttachment.Location = New System.Drawing.Point(101, 6)
        Me.lblDeleteAttachment.Name = "lblDeleteAttachment"
        Me.lblDeleteAttachment.Size = New System.Drawing.Size(50, 20)
        Me.Label23.Location = New System.Drawing.Point(157, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(281, 20)
        Me.AttachmentsListBox.Location = New System.Drawing.Point(444, 6)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(600, 300)
        Me.TabAttachments.Name = "TabAttachments"
        Me.TabAttachments.Text = "Attachments"
        Me.TabAttachments.AutoScroll = True
        Me.TabAttachments.UseVisualStyleBackColor = True
        Me.PicPrintRipAndRun.Location = New System.Drawing.Point(6, 6)
        Me.PicPrintRipAndRun.Name = "PicPrintRipAndRun"
        Me.PicPrintRipAndRun.Size = New System.Drawing.Size(24, 24)
        Me.lblPrintRipAndRun.Location = New System.Drawing.Point(36, 6)
        Me.lblPrintRipAndRun.Name = "lblPrintRipAndRun"
        Me.lblPrintRipAndRun.Size = New System.Drawing.Size(43, 20)
        Me.TextBoxRipAndRun.Location = New System.Drawing.Point(85, 6)
        Me.TextBoxRipAndRun.Name = "TextBoxRipAndRun"
        Me.TextBoxRipAndRun.Size = New System.Drawing.Size(150, 20)
        Me.TabRipAndRun.Name = "TabRipAndRun"
        Me.TabRipAndRun.Text = "Rip and Run"
        Me.TabRipAndRun.AutoScroll = True
        Me.TabRipAndRun.UseVisualStyleBackColor = True
        Me.tblAlarmLinkDataGridView.Location = New System.Drawing.Point(6, 40)
        Me.tblAlarmLinkDataGridView.Size = New System.Drawing.Size(1220, 620)
        Me.tblAlarmLinkDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplementalEntryTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SupplementalEntryTextBox.Multiline = True
        Me.SupplementalEntryTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AttachmentsListBox.Location = New System.Drawing.Point(6, 40)
        Me.AttachmentsListBox.Size = New System.Drawing.Size(600, 400)
        Me.AttachmentsListBox.AllowDrop = True
        Me.AttachmentsListBox.ContextMenuStrip = Me.AttachmentsContextMenuStrip
        Me.TextBoxRipAndRun.Location = New System.Drawing.Point(6, 40)
        Me.TextBoxRipAndRun.Size = New System.Drawing.Size(900, 600)
        Me.TextBoxRipAndRun.Multiline = True
        Me.TextBoxRipAndRun.ReadOnly = True
        Me.TextBoxRipAndRun.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.IncidentsTabControl.Location = New System.Drawing.Point(6, 66)
        Me.IncidentsTabControl.Size = New System.Drawing.Size(1258, 700)
        Me.IncidentsTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IncidentsTabControl.Name = "IncidentsTabControl"
        Me.IncidentsTabControl.SelectedIndex = 0
        Me.Controls.Add(Me.IncidentsLabel)
        Me.Controls.Add(Me.lblIncidentYear)
        Me.Controls.Add(Me.PreviousYearButton)
        Me.Controls.Add(Me.NextYearButton)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.PicCheckErrors)
        Me.Controls.Add(Me.lblCheckErrors)
        Me.Controls.Add(Me.PicMapView)
        Me.Controls.Add(Me.lblMapView)
        Me.Controls.Add(Me.PicFind)
        Me.Controls.Add(Me.lblFind)
        Me.Controls.Add(Me.PicIncidentImporter1)
        Me.Controls.Add(Me.lblIncidentImporter1)
        Me.Controls.Add(Me.IncidentsTabControl)
        Me.TabIncidentList.Controls.Add(Me.IncidentListDataGridView)
        Me.IncidentsTabControl.Controls.Add(Me.TabIncidentList)
        Me.IncidentsTabControl.Controls.Add(Me.TabAllCalls)
        Me.IncidentsTabControl.Controls.Add(Me.TabAllFires)
        Me.IncidentsTabControl.Controls.Add(Me.TabStructureFires)
        Me.IncidentsTabControl.Controls.Add(Me.TabPropertyLoss)
        Me.IncidentsTabControl.Controls.Add(Me.TabSmokeDetectors)
        Me.IncidentsTabControl.Controls.Add(Me.TabSprinklers)
        Me.IncidentsTabControl.Controls.Add(Me.TabEquipmentInvolved)
        Me.IncidentsTabControl.Controls.Add(Me.TabVehicelFires)
        Me.IncidentsTabControl.Controls.Add(Me.TabHazMat)
        Me.IncidentsTabControl.Controls.Add(Me.TabCasualties)
        Me.IncidentsTabControl.Controls.Add(Me.TabAttendance)
        Me.IncidentsTabControl.Controls.Add(Me.TabNarritive)
        Me.IncidentsTabControl.Controls.Add(Me.TabAttachments)
        Me.IncidentsTabControl.Controls.Add(Me.TabRipAndRun)
        Me.TabAllCalls.Controls.Add(Me.IncidentLabel)
        Me.TabAllCalls.Controls.Add(Me.PanelIncident)
        Me.TabAllCalls.Controls.Add(Me.Panel1)
        Me.TabAllCalls.Controls.Add(Me.TimesLabel)
        Me.TabAllCalls.Controls.Add(Me.PanelTimes)
        Me.TabAllCalls.Controls.Add(Me.Panel2)
        Me.TabAllCalls.Controls.Add(Me.MutualAidLabel)
        Me.TabAllCalls.Controls.Add(Me.PanelMutualAid)
        Me.TabAllCalls.Controls.Add(Me.ResourcesLable)
        Me.TabAllCalls.Controls.Add(Me.Panel3)
        Me.TabAllCalls.Controls.Add(Me.TransactionLabel)
        Me.TabAllCalls.Controls.Add(Me.Panel4)
        Me.TabAllCalls.Controls.Add(Me.Detector_PresentTextBox)
        Me.TabAllCalls.Controls.Add(Me.Detector_TypeTextBox)
        Me.TabAllCalls.Controls.Add(Me.Detector_PowerTextBox)
        Me.TabAllCalls.Controls.Add(Me.Detector_OperationTextBox)
        Me.TabAllCalls.Controls.Add(Me.Detector_EffectivenessTextBox)
        Me.TabAllCalls.Controls.Add(Me.Detector_FailureTextBox)
        Me.TabAllCalls.Controls.Add(Me.Sprinkler_PresentTextBox)
        Me.TabAllCalls.Controls.Add(Me.Sprinkler_TypeTextBox)
        Me.TabAllCalls.Controls.Add(Me.Sprinkler_OperationTextBox)
        Me.TabAllCalls.Controls.Add(Me.Sprinkler_FailureTextBox)
        Me.TabAllCalls.Controls.Add(Me.Mobile_Property_InvolvedTextBox)
        Me.TabAllCalls.Controls.Add(Me.DirectionTextBox)
        Me.TabAllCalls.Controls.Add(Me.Mutual_Aid_TypeTextBox)
        Me.TabAllCalls.Controls.Add(Me.Transaction_TypeTextBox)
        Me.TabAllCalls.Controls.Add(Me.IncidentTypeNFIRSTextBox)
        Me.TabAllCalls.Controls.Add(Me.Hazardous_Materials_ReleaseTextBox)
        Me.TabAllCalls.Controls.Add(Me.IncidentIDTextBox)
        Me.TabAllCalls.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.TabAllCalls.Controls.Add(Me.IncidentIDTextBox1)
        Me.TabAllCalls.Controls.Add(Me.IncidentAttendanceIDTextBox)
        Me.PanelIncident.Controls.Add(Me.IncidentNFIRSTextBox)
        Me.PanelIncident.Controls.Add(Me.PicEditIncidentNumber)
        Me.PanelIncident.Controls.Add(Me.Local_Incident_NumberTextBox)
        Me.PanelIncident.Controls.Add(Me.StationNumericUpDown)
        Me.PanelIncident.Controls.Add(Me.DispatchInformationComboBox)
        Me.PanelIncident.Controls.Add(Me.PicEditDispatchInformationList)
        Me.PanelIncident.Controls.Add(Me.IncidentTypeComboBox)
        Me.PanelIncident.Controls.Add(Me.IncidentTypeTreeViewButton)
        Me.PanelIncident.Controls.Add(Me.SearchIncidentType)
        Me.PanelIncident.Controls.Add(Me.LOSAP_Call_TypeComboBox)
        Me.PanelIncident.Controls.Add(Me.LOSAP_PointsNumericUpDown)
        Me.PanelIncident.Controls.Add(Me.CallersNameTextBox)
        Me.PanelIncident.Controls.Add(Me.MyFDIDNumberTextBox)
        Me.PanelIncident.Controls.Add(Me.MyStateTextBox)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonAddress)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonIntersection)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonInFrontOf)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonRearOf)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonAdjacentTo)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonDirections)
        Me.DirecctionsGroupBox.Controls.Add(Me.RadioButtonGrid)
        Me.Panel1.Controls.Add(Me.DirecctionsGroupBox)
        Me.Panel1.Controls.Add(Me.AddressLabel)
        Me.Panel1.Controls.Add(Me.LocNumberPostTextBox)
        Me.Panel1.Controls.Add(Me.LocPrefixComboBox)
        Me.Panel1.Controls.Add(Me.Street_NameComboBox)
        Me.Panel1.Controls.Add(Me.PicEditStreetList)
        Me.Panel1.Controls.Add(Me.LocStreetTypeComboBox)
        Me.Panel1.Controls.Add(Me.LocSuffixComboBox)
        Me.Panel1.Controls.Add(Me.AppartmentTextBox)
        Me.Panel1.Controls.Add(Me.CrossStreetLabel)
        Me.Panel1.Controls.Add(Me.Cross_StreetComboBox)
        Me.Panel1.Controls.Add(Me.PicEditCrossStreetList)
        Me.Panel1.Controls.Add(Me.CityComboBox)
        Me.Panel1.Controls.Add(Me.PicEditTownList)
        Me.Panel1.Controls.Add(Me.StateComboBox)
        Me.Panel1.Controls.Add(Me.ZipCodeComboBox)
        Me.Panel1.Controls.Add(Me.PicEditZipCodeList)
        Me.Panel1.Controls.Add(Me.SupplementalLocationComboBox)
        Me.Panel1.Controls.Add(Me.PicEditSupplementalLocationList)
        Me.PanelTimes.Controls.Add(Me.DispatchDate)
        Me.PanelTimes.Controls.Add(Me.DispatchTime)
        Me.PanelTimes.Controls.Add(Me.EnrouteDate)
        Me.PanelTimes.Controls.Add(Me.EnrouteTime)
        Me.PanelTimes.Controls.Add(Me.OnSceneDate)
        Me.PanelTimes.Controls.Add(Me.OnSceneTime)
        Me.PanelTimes.Controls.Add(Me.CloseDate)
        Me.PanelTimes.Controls.Add(Me.CloseTime)
        Me.PanelTimes.Controls.Add(Me.CopyDatesButton)
        Me.Panel2.Controls.Add(Me.Primary_Action_TakenComboBox)
        Me.Panel2.Controls.Add(Me.PrimaryActionTakenTreeViewButton)
        Me.Panel2.Controls.Add(Me.SearchPriActionTaken)
        Me.Panel2.Controls.Add(Me.Additional_Action_Taken1ComboBox)
        Me.Panel2.Controls.Add(Me.SecondaryActionTakenTreeViewButton)
        Me.Panel2.Controls.Add(Me.SearchSecondaryActionTaken)
        Me.MutualAidGroupBox.Controls.Add(Me.RadioButtonNone)
        Me.MutualAidGroupBox.Controls.Add(Me.RadioButtonReceived)
        Me.MutualAidGroupBox.Controls.Add(Me.RadioButtonAutomaticReceived)
        Me.MutualAidGroupBox.Controls.Add(Me.RadioButtonGiven)
        Me.MutualAidGroupBox.Controls.Add(Me.RadioButtonAutomaticGiven)
        Me.PanelMutualAid.Controls.Add(Me.MutualAidGroupBox)
        Me.PanelMutualAid.Controls.Add(Me.Thier_FDID_NumberLabel)
        Me.PanelMutualAid.Controls.Add(Me.Thier_FDID_NumberComboBox)
        Me.PanelMutualAid.Controls.Add(Me.PicMutualAidList)
        Me.PanelMutualAid.Controls.Add(Me.Mutual_Aid_Thier_StateLabel)
        Me.PanelMutualAid.Controls.Add(Me.Mutual_Aid_StateComboBox)
        Me.Panel3.Controls.Add(Me.LabelResorceApperatus)
        Me.Panel3.Controls.Add(Me.Apparatus_SupressionNumericUpDown)
        Me.Panel3.Controls.Add(Me.Apparatus_EMSNumericUpDown)
        Me.Panel3.Controls.Add(Me.Apparatus_OtherNumericUpDown)
        Me.Panel3.Controls.Add(Me.LabelResourcePersonnel)
        Me.Panel3.Controls.Add(Me.Personel_SupressionNumericUpDown)
        Me.Panel3.Controls.Add(Me.Personel_EMSNumericUpDown)
        Me.Panel3.Controls.Add(Me.Personel_OtherNumericUpDown)
        Me.Panel3.Controls.Add(Me.CopyFireAttendanceCountButton)
        Me.Panel3.Controls.Add(Me.CopyEmsAttendanceCountButton)
        Me.Panel3.Controls.Add(Me.CopyOtherAttendanceCountButton)
        Me.Panel3.Controls.Add(Me.TotalPersonnelValueLabel)
        Me.GroupBox1.Controls.Add(Me.NewIncidentRadioButton)
        Me.GroupBox1.Controls.Add(Me.ChangeIncidentRadioButton)
        Me.GroupBox1.Controls.Add(Me.DeleteIncidentRadioButton)
        Me.GroupBox1.Controls.Add(Me.NoCallsThisMonthRadioButton)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.AuthorizationLabel)
        Me.Panel4.Controls.Add(Me.OfficeInChargeComboBox)
        Me.Panel4.Controls.Add(Me.MemberMakingReportComboBox)
        Me.Panel4.Controls.Add(Me.Authorization_Date)
        Me.TabAllFires.Controls.Add(Me.PropertyUseLabel)
        Me.TabAllFires.Controls.Add(Me.Panel5)
        Me.TabAllFires.Controls.Add(Me.IgnitionLabel)
        Me.TabAllFires.Controls.Add(Me.Panel7)
        Me.TabAllFires.Controls.Add(Me.CauseLabel)
        Me.TabAllFires.Controls.Add(Me.Panel9)
        Me.TabAllFires.Controls.Add(Me.FactorsLabel)
        Me.TabAllFires.Controls.Add(Me.Panel8)
        Me.TabAllFires.Controls.Add(Me.WildlandFireLabel)
        Me.TabAllFires.Controls.Add(Me.Panel10)
        Me.Panel5.Controls.Add(Me.Property_UseComboBox)
        Me.Panel5.Controls.Add(Me.PropertyUseTreeButton)
        Me.Panel5.Controls.Add(Me.SearchPropertyUse)
        Me.Panel5.Controls.Add(Me.Mixed_Property_UseComboBox)
        Me.Panel5.Controls.Add(Me.Number_of_Residential_Units_in_BuildingNumericUpDown)
        Me.Panel5.Controls.Add(Me.Number_of_Buildings_InvolvedNumericUpDown)
        Me.Panel7.Controls.Add(Me.Area_of_Fire_OriginComboBox)
        Me.Panel7.Controls.Add(Me.FireOriginTreeViewButton)
        Me.Panel7.Controls.Add(Me.SearchOrigin)
        Me.Panel7.Controls.Add(Me.Heat_SourceComboBox)
        Me.Panel7.Controls.Add(Me.HeatSourceTreeViewButton)
        Me.Panel7.Controls.Add(Me.SearchHeatSource)
        Me.Panel7.Controls.Add(Me.Item_First_IgnitedComboBox)
        Me.Panel7.Controls.Add(Me.ItemFirstIgnitedTreeViewButton)
        Me.Panel7.Controls.Add(Me.SearchItemFirstIgnited)
        Me.Panel7.Controls.Add(Me.Type_of_Material_First_IgnitedComboBox)
        Me.Panel7.Controls.Add(Me.TypeOfMatFirstIgnitedTreeViewButton)
        Me.Panel7.Controls.Add(Me.SearchMatFirstIgnited)
        Me.Panel9.Controls.Add(Me.Cause_of_IgnitionComboBox)
        Me.Panel9.Controls.Add(Me.Human_FactorsComboBox)
        Me.Panel9.Controls.Add(Me.AgeNumericUpDown)
        Me.Panel9.Controls.Add(Me.GenderComboBox)
        Me.Panel9.Controls.Add(Me.Juvenile_ArsonCheckBox)
        Me.Panel8.Controls.Add(Me.Contributing_FactorsComboBox)
        Me.Panel8.Controls.Add(Me.ContubutingFactorsTreeViewButton)
        Me.Panel8.Controls.Add(Me.SearchContributingFactors)
        Me.Panel8.Controls.Add(Me.Fire_Suppression_FactorsComboBox)
        Me.Panel8.Controls.Add(Me.FireSuppressionFactorsTreeViewButton)
        Me.Panel8.Controls.Add(Me.SearchSuppressionFactors)
        Me.Panel10.Controls.Add(Me.Wildland_Acres_BurnedNumericUpDown)
        Me.TabStructureFires.Controls.Add(Me.StructureLabel)
        Me.TabStructureFires.Controls.Add(Me.Panel13)
        Me.TabStructureFires.Controls.Add(Me.BuildingSizeLabel)
        Me.TabStructureFires.Controls.Add(Me.Panel12)
        Me.TabStructureFires.Controls.Add(Me.BuildingDamageLabel)
        Me.TabStructureFires.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.Structure_TypeComboBox)
        Me.Panel13.Controls.Add(Me.Building_StatusComboBox)
        Me.Panel13.Controls.Add(Me.Fire_SpreadComboBox)
        Me.Panel12.Controls.Add(Me.Stories_Above_GradeNumericUpDown)
        Me.Panel12.Controls.Add(Me.Stories_Below_GradeNumericUpDown)
        Me.Panel12.Controls.Add(Me.Story_of_Fire_OriginNumericUpDown)
        Me.Panel12.Controls.Add(Me.Building_Lenght_FeetNumericUpDown)
        Me.Panel12.Controls.Add(Me.Building_Width_FeetNumericUpDown)
        Me.Panel14.Controls.Add(Me.lblNumberOfFloorsWithDamage)
        Me.Panel14.Controls.Add(Me.Number_of_Floors_with_Minor_DamageNumericUpDown)
        Me.Panel14.Controls.Add(Me.Number_of_Floors_with_Significant_DamageNumericUpDown)
        Me.Panel14.Controls.Add(Me.Number_of_Floors_with_Heavy_DamageNumericUpDown)
        Me.Panel14.Controls.Add(Me.Number_of_Floors_with_Extreme_DamageNumericUpDown)
        Me.TabPropertyLoss.Controls.Add(Me.DollarLossLabel)
        Me.TabPropertyLoss.Controls.Add(Me.Panel6)
        Me.TabPropertyLoss.Controls.Add(Me.Label12)
        Me.TabPropertyLoss.Controls.Add(Me.Panel18)
        Me.Panel6.Controls.Add(Me.Property_LossNumericUpDown)
        Me.Panel6.Controls.Add(Me.Content_LossNumericUpDown)
        Me.Panel6.Controls.Add(Me.Pre_Incident_Property_ValueNumericUpDown)
        Me.Panel6.Controls.Add(Me.Pre_Incident_Content_ValueNumericUpDown)
        Me.Panel18.Controls.Add(Me.BuisinessNameTextBox)
        Me.Panel18.Controls.Add(Me.OwnerFirstNameTextBox)
        Me.Panel18.Controls.Add(Me.OwnerLastNameTextBox)
        Me.TabSmokeDetectors.Controls.Add(Me.Label9)
        Me.TabSmokeDetectors.Controls.Add(Me.PanelDetectorPresent)
        Me.TabSmokeDetectors.Controls.Add(Me.LabelDetectorType)
        Me.TabSmokeDetectors.Controls.Add(Me.PanelDetectorType)
        Me.TabSmokeDetectors.Controls.Add(Me.LabelPowerSupply)
        Me.TabSmokeDetectors.Controls.Add(Me.PanelPowerSupply)
        Me.TabSmokeDetectors.Controls.Add(Me.LabelDetectorOperation)
        Me.TabSmokeDetectors.Controls.Add(Me.PanelDetOperaton)
        Me.TabSmokeDetectors.Controls.Add(Me.LabelDetEffectiveness)
        Me.TabSmokeDetectors.Controls.Add(Me.PanelDetEffectiveness)
        Me.TabSmokeDetectors.Controls.Add(Me.LabelDetFailure)
        Me.TabSmokeDetectors.Controls.Add(Me.PanelDetFailure)
        Me.GroupBox3.Controls.Add(Me.DetectorPresentRadioButton)
        Me.GroupBox3.Controls.Add(Me.NonePresentRadioButton)
        Me.GroupBox3.Controls.Add(Me.UndeterminedRadioButton)
        Me.PanelDetectorPresent.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.SmokeRadioButton)
        Me.GroupBox4.Controls.Add(Me.HeatRadioButton)
        Me.GroupBox4.Controls.Add(Me.SmokeHeatRadioButton)
        Me.GroupBox4.Controls.Add(Me.SprinklerFlowRadioButton)
        Me.GroupBox4.Controls.Add(Me.MoreDetRadioButton)
        Me.GroupBox4.Controls.Add(Me.OtherDetRadioButton)
        Me.GroupBox4.Controls.Add(Me.UndetermindDetRadioButton)
        Me.PanelDetectorType.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Controls.Add(Me.BatteryRadioButton)
        Me.GroupBox5.Controls.Add(Me.HardwiredRadioButton)
        Me.GroupBox5.Controls.Add(Me.PluginRadioButton)
        Me.GroupBox5.Controls.Add(Me.HardwiredBatteryRadioButton)
        Me.GroupBox5.Controls.Add(Me.PlugBatteryRadioButton)
        Me.GroupBox5.Controls.Add(Me.MechanicalRadioButton)
        Me.GroupBox5.Controls.Add(Me.MultiplePowerRadioButton)
        Me.GroupBox5.Controls.Add(Me.OtherPowerRadioButton)
        Me.GroupBox5.Controls.Add(Me.UndeterminedPowerRadioButton)
        Me.PanelPowerSupply.Controls.Add(Me.GroupBox5)
        Me.GroupBox6.Controls.Add(Me.FireTooSmallRadioButton)
        Me.GroupBox6.Controls.Add(Me.OperatedProperlyRadioButton)
        Me.GroupBox6.Controls.Add(Me.FailedtoOperateRadioButton)
        Me.GroupBox6.Controls.Add(Me.UndeterminedOperationRadioButton)
        Me.PanelDetOperaton.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.AlertedOccupantsRadioButton)
        Me.GroupBox7.Controls.Add(Me.FailedToResponedRadioButton)
        Me.GroupBox7.Controls.Add(Me.NoOccupantsRadioButton)
        Me.GroupBox7.Controls.Add(Me.FailedToAlertRadioButton)
        Me.GroupBox7.Controls.Add(Me.UndeterminedEffectivnessRadioButton)
        Me.PanelDetEffectiveness.Controls.Add(Me.GroupBox7)
        Me.GroupBox8.Controls.Add(Me.PowerFailureRadioButton)
        Me.GroupBox8.Controls.Add(Me.InstallationRadioButton)
        Me.GroupBox8.Controls.Add(Me.DefectiveRadioButton)
        Me.GroupBox8.Controls.Add(Me.LackMaintenanceRadioButton)
        Me.GroupBox8.Controls.Add(Me.BattMissingRadioButton)
        Me.GroupBox8.Controls.Add(Me.BattDeadRadioButton)
        Me.GroupBox8.Controls.Add(Me.OtherFailureRadioButton)
        Me.GroupBox8.Controls.Add(Me.UndeterminedFailureRadioButton)
        Me.PanelDetFailure.Controls.Add(Me.GroupBox8)
        Me.TabSprinklers.Controls.Add(Me.LabelSprinklerPresent)
        Me.TabSprinklers.Controls.Add(Me.PanelSprinklerPresent)
        Me.TabSprinklers.Controls.Add(Me.LabelTypeOfSystem)
        Me.TabSprinklers.Controls.Add(Me.PanelSprinklerType)
        Me.TabSprinklers.Controls.Add(Me.LabelSprinklerOperation)
        Me.TabSprinklers.Controls.Add(Me.PanelSprinklerOperation)
        Me.TabSprinklers.Controls.Add(Me.LabelSystemFailure)
        Me.TabSprinklers.Controls.Add(Me.PanelSystemFailure)
        Me.GroupBox9.Controls.Add(Me.SprinklerPresentRadioButton)
        Me.GroupBox9.Controls.Add(Me.PartialSystemPresentRadioButton)
        Me.GroupBox9.Controls.Add(Me.NoSprinklersPresentRadioButton)
        Me.GroupBox9.Controls.Add(Me.UndetermindSpriklerPresentRadioButton)
        Me.PanelSprinklerPresent.Controls.Add(Me.GroupBox9)
        Me.GroupBox10.Controls.Add(Me.WetPipeRadioButton)
        Me.GroupBox10.Controls.Add(Me.DryPipeRadioButton)
        Me.GroupBox10.Controls.Add(Me.OtherSprinklerRadioButton)
        Me.GroupBox10.Controls.Add(Me.DryChemRadioButton)
        Me.GroupBox10.Controls.Add(Me.FoamRadioButton)
        Me.GroupBox10.Controls.Add(Me.HallogenRadioButton)
        Me.GroupBox10.Controls.Add(Me.CarbonDioxideRadioButton)
        Me.GroupBox10.Controls.Add(Me.SpecialHazardRadioButton)
        Me.GroupBox10.Controls.Add(Me.SprinklerTypeUndeterminedRadioButton)
        Me.PanelSprinklerType.Controls.Add(Me.GroupBox10)
        Me.GroupBox11.Controls.Add(Me.EffectiveRadioButton)
        Me.GroupBox11.Controls.Add(Me.SystemNotEffectiveRadioButton)
        Me.GroupBox11.Controls.Add(Me.SprinklerFireTooSmallRadioButton)
        Me.GroupBox11.Controls.Add(Me.SprinklerFailedToOperateRadioButton)
        Me.GroupBox11.Controls.Add(Me.SprinklerOtherRadioButton)
        Me.GroupBox11.Controls.Add(Me.OperationUnderminedRadioButton)
        Me.PanelSprinklerOperation.Controls.Add(Me.GroupBox11)
        Me.PanelSprinklerOperation.Controls.Add(Me.Number_of_Heads_ActivatedNumericUpDown)
        Me.GroupBox12.Controls.Add(Me.SystemOffRadioButton)
        Me.GroupBox12.Controls.Add(Me.NotEnoughAgentRadioButton)
        Me.GroupBox12.Controls.Add(Me.DidNotReachFireRadioButton)
        Me.GroupBox12.Controls.Add(Me.InapproporiateRadioButton)
        Me.GroupBox12.Controls.Add(Me.FireNotInAreaRadioButton)
        Me.GroupBox12.Controls.Add(Me.SystemDamagedRadioButton)
        Me.GroupBox12.Controls.Add(Me.LackOfMaintenanceRadioButton)
        Me.GroupBox12.Controls.Add(Me.ManualInterventionRadioButton)
        Me.GroupBox12.Controls.Add(Me.OtherSprinklerFailureRadioButton)
        Me.GroupBox12.Controls.Add(Me.UndetermindSprinklerFailureRadioButton)
        Me.PanelSystemFailure.Controls.Add(Me.GroupBox12)
        Me.TabEquipmentInvolved.Controls.Add(Me.Label1)
        Me.TabEquipmentInvolved.Controls.Add(Me.Panel11)
        Me.Panel11.Controls.Add(Me.Equipment_InvolvedComboBox)
        Me.Panel11.Controls.Add(Me.EquipmentInvolvedTreeButton)
        Me.Panel11.Controls.Add(Me.SearchEquipmentInvolved)
        Me.Panel11.Controls.Add(Me.Equipment_Power_SourceComboBox)
        Me.Panel11.Controls.Add(Me.Equipment_PortabilityComboBox)
        Me.Panel11.Controls.Add(Me.Equipment_BrandTextBox)
        Me.Panel11.Controls.Add(Me.Equipment_ModelTextBox)
        Me.Panel11.Controls.Add(Me.Equipment_Serial_NumberTextBox)
        Me.Panel11.Controls.Add(Me.Equipment_YearNumericUpDown)
        Me.TabVehicelFires.Controls.Add(Me.Label5)
        Me.TabVehicelFires.Controls.Add(Me.Panel15)
        Me.TabVehicelFires.Controls.Add(Me.Label6)
        Me.TabVehicelFires.Controls.Add(Me.Panel16)
        Me.GroupBox2.Controls.Add(Me.NotInvolvedRadioButton)
        Me.GroupBox2.Controls.Add(Me.InvolvedInIgnitionRadioButton)
        Me.GroupBox2.Controls.Add(Me.CausedIgnitionRadioButton)
        Me.GroupBox2.Controls.Add(Me.NoneRadioButton)
        Me.Panel15.Controls.Add(Me.GroupBox2)
        Me.Panel16.Controls.Add(Me.Mobile_Property_TypeComboBox)
        Me.Panel16.Controls.Add(Me.MobilePropertyTypeTreeButton)
        Me.Panel16.Controls.Add(Me.Mobile_Property_MakeComboBox)
        Me.Panel16.Controls.Add(Me.Moble_Property_ModelTextBox)
        Me.Panel16.Controls.Add(Me.Moble_Property_YearNumericUpDown)
        Me.Panel16.Controls.Add(Me.Moble_Property_Licence_PlateTextBox)
        Me.Panel16.Controls.Add(Me.Moble_Property_StateComboBox)
        Me.Panel16.Controls.Add(Me.Moble_Property_Vin_NumberTextBox)
        Me.TabHazMat.Controls.Add(Me.Label3)
        Me.TabHazMat.Controls.Add(Me.Panel19)
        Me.TabHazMat.Controls.Add(Me.LabelChemTransaction)
        Me.TabHazMat.Controls.Add(Me.PanelChemTransaction)
        Me.GroupBox13.Controls.Add(Me.HazmatNoneRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazmatNatGasRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazmatLpGasRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazMatGasolineRadioButton)
        Me.GroupBox13.Controls.Add(Me.hazMatKeroRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazMatDieselRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazMatChemRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazMatMotorOilRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazMatPaintRadioButton)
        Me.GroupBox13.Controls.Add(Me.HazMatLargeSpillRadioButton)
        Me.Panel19.Controls.Add(Me.GroupBox13)
        Me.PanelChemTransaction.Controls.Add(Me.UN_NumberTextBox)
        Me.PanelChemTransaction.Controls.Add(Me.Dot_Hazard_ClassComboBox)
        Me.PanelChemTransaction.Controls.Add(Me.CAS_RegistrantionTextBox)
        Me.PanelChemTransaction.Controls.Add(Me.Chemical_NameTextBox)
        Me.PanelChemTransaction.Controls.Add(Me.Container_TypeComboBox)
        Me.PanelChemTransaction.Controls.Add(Me.Container_CapacityNumericUpDown)
        Me.PanelChemTransaction.Controls.Add(Me.Capacity_UnitsComboBox)
        Me.PanelChemTransaction.Controls.Add(Me.Amount_ReleasedNumericUpDown)
        Me.PanelChemTransaction.Controls.Add(Me.Released_UnitsComboBox)
        Me.PanelChemTransaction.Controls.Add(Me.Physical_StateComboBox)
        Me.PanelChemTransaction.Controls.Add(Me.Released_InfoComboBox)
        Me.TabCasualties.Controls.Add(Me.Label7)
        Me.TabCasualties.Controls.Add(Me.Panel17)
        Me.TabCasualties.Controls.Add(Me.Label8)
        Me.TabCasualties.Controls.Add(Me.Panel20)
        Me.TabCasualties.Controls.Add(Me.Label17)
        Me.TabCasualties.Controls.Add(Me.Label18)
        Me.Panel17.Controls.Add(Me.Label13)
        Me.Panel17.Controls.Add(Me.ffInjuriesNumericUpDown)
        Me.Panel17.Controls.Add(Me.Label14)
        Me.Panel17.Controls.Add(Me.ffDeathsNumericUpDown)
        Me.Panel17.Controls.Add(Me.EditFirefighterCasualtiesButton)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Controls.Add(Me.CivInjuriesNumericUpDown)
        Me.Panel20.Controls.Add(Me.Label16)
        Me.Panel20.Controls.Add(Me.CivDeathsNumericUpDown)
        Me.Panel20.Controls.Add(Me.EditCivilianCasualtiesButton)
        Me.TabAttendance.Controls.Add(Me.PicAddAttendance)
        Me.TabAttendance.Controls.Add(Me.lblAddAttendance)
        Me.TabAttendance.Controls.Add(Me.PicAddAttendance1)
        Me.TabAttendance.Controls.Add(Me.lblAddAttendance1)
        Me.TabAttendance.Controls.Add(Me.PicDeleteAttendance)
        Me.TabAttendance.Controls.Add(Me.lblDeleteAttendance)
        Me.TabAttendance.Controls.Add(Me.PicPrintAttendance)
        Me.TabAttendance.Controls.Add(Me.Label21)
        Me.TabAttendance.Controls.Add(Me.TotalAttendanceLabel)
        Me.TabAttendance.Controls.Add(Me.TotalAttendanceValueLabel)
        Me.TabAttendance.Controls.Add(Me.tblAlarmLinkDataGridView)
        Me.TabNarritive.Controls.Add(Me.SupplementalEntryTextBox)
        Me.TabAttachments.Controls.Add(Me.AddAttachment)
        Me.TabAttachments.Controls.Add(Me.lblAddAttachment)
        Me.TabAttachments.Controls.Add(Me.PicDeleteAttachment)
        Me.TabAttachments.Controls.Add(Me.lblDeleteAttachment)
        Me.TabAttachments.Controls.Add(Me.Label23)
        Me.TabAttachments.Controls.Add(Me.AttachmentsListBox)
        Me.TabRipAndRun.Controls.Add(Me.PicPrintRipAndRun)
        Me.TabRipAndRun.Controls.Add(Me.lblPrintRipAndRun)
        Me.TabRipAndRun.Controls.Add(Me.TextBoxRipAndRun)
        '
        'frmIncidents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1270, 772)
        Me.Name = "frmIncidents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incident Reports"
        CType(Me.IncidentListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Personel_SupressionNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apparatus_SupressionNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apparatus_EMSNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apparatus_OtherNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Personel_EMSNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Personel_OtherNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblAlarmLinkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Content_LossNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Property_LossNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pre_Incident_Property_ValueNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Residential_Units_in_BuildingNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Buildings_InvolvedNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wildland_Acres_BurnedNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Equipment_YearNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Building_Width_FeetNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Building_Lenght_FeetNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Story_of_Fire_OriginNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stories_Below_GradeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stories_Above_GradeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Floors_with_Minor_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Floors_with_Significant_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Floors_with_Heavy_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Floors_with_Extreme_DamageNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pre_Incident_Content_ValueNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moble_Property_YearNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number_of_Heads_ActivatedNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Container_CapacityNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amount_ReleasedNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UN_NumberTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditZipCodeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditTownList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCrossStreetList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditIncidentNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditDispatchInformationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStreetList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CivDeathsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CivInjuriesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ffInjuriesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ffDeathsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttendance1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintRipAndRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchIncidentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPriActionTaken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchSecondaryActionTaken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchSuppressionFactors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchContributingFactors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMatFirstIgnited, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchItemFirstIgnited, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchHeatSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchOrigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchEquipmentInvolved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPropertyUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditSupplementalLocationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StationNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCheckErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMapView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMutualAidList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIncidentImporter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        Me.TabIncidentList.ResumeLayout(False)
        Me.TabIncidentList.PerformLayout()
        Me.TabAllCalls.ResumeLayout(False)
        Me.TabAllCalls.PerformLayout()
        Me.PanelIncident.ResumeLayout(False)
        Me.PanelIncident.PerformLayout()
        Me.DirecctionsGroupBox.ResumeLayout(False)
        Me.DirecctionsGroupBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelTimes.ResumeLayout(False)
        Me.PanelTimes.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MutualAidGroupBox.ResumeLayout(False)
        Me.MutualAidGroupBox.PerformLayout()
        Me.PanelMutualAid.ResumeLayout(False)
        Me.PanelMutualAid.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabAllFires.ResumeLayout(False)
        Me.TabAllFires.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabStructureFires.ResumeLayout(False)
        Me.TabStructureFires.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.TabPropertyLoss.ResumeLayout(False)
        Me.TabPropertyLoss.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TabSmokeDetectors.ResumeLayout(False)
        Me.TabSmokeDetectors.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.PanelDetectorPresent.ResumeLayout(False)
        Me.PanelDetectorPresent.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PanelDetectorType.ResumeLayout(False)
        Me.PanelDetectorType.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.PanelPowerSupply.ResumeLayout(False)
        Me.PanelPowerSupply.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.PanelDetOperaton.ResumeLayout(False)
        Me.PanelDetOperaton.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.PanelDetEffectiveness.ResumeLayout(False)
        Me.PanelDetEffectiveness.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.PanelDetFailure.ResumeLayout(False)
        Me.PanelDetFailure.PerformLayout()
        Me.TabSprinklers.ResumeLayout(False)
        Me.TabSprinklers.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.PanelSprinklerPresent.ResumeLayout(False)
        Me.PanelSprinklerPresent.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.PanelSprinklerType.ResumeLayout(False)
        Me.PanelSprinklerType.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.PanelSprinklerOperation.ResumeLayout(False)
        Me.PanelSprinklerOperation.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.PanelSystemFailure.ResumeLayout(False)
        Me.PanelSystemFailure.PerformLayout()
        Me.TabEquipmentInvolved.ResumeLayout(False)
        Me.TabEquipmentInvolved.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.TabVehicelFires.ResumeLayout(False)
        Me.TabVehicelFires.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.TabHazMat.ResumeLayout(False)
        Me.TabHazMat.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.PanelChemTransaction.ResumeLayout(False)
        Me.PanelChemTransaction.PerformLayout()
        Me.TabCasualties.ResumeLayout(False)
        Me.TabCasualties.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.TabAttendance.ResumeLayout(False)
        Me.TabAttendance.PerformLayout()
        Me.TabNarritive.ResumeLayout(False)
        Me.TabNarritive.PerformLayout()
        Me.TabAttachments.ResumeLayout(False)
        Me.TabAttachments.PerformLayout()
        Me.TabRipAndRun.ResumeLayout(False)
        Me.TabRipAndRun.PerformLayout()
        Me.IncidentsTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
