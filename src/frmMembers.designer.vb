Partial Class frmMembers
    Inherits System.Windows.Forms.Form

    Friend WithEvents tblEmployeeInformationDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PicEditStreetList As System.Windows.Forms.PictureBox
    Friend WithEvents PicPrint As System.Windows.Forms.PictureBox
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents MemberTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabInformation As System.Windows.Forms.TabPage
    Friend WithEvents TabInventory As System.Windows.Forms.TabPage
    Friend WithEvents PicMember As System.Windows.Forms.PictureBox
    Friend WithEvents txtIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents MITextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblSelectMember As System.Windows.Forms.Label
    Friend WithEvents PhotoButton As System.Windows.Forms.Button
    Public WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Street_NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Street_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SuffixComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PicEditZipCodeList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditTownList As System.Windows.Forms.PictureBox
    Friend WithEvents TabEducation As System.Windows.Forms.TabPage
    Friend WithEvents TabJournal As System.Windows.Forms.TabPage
    Friend WithEvents TabQualified As System.Windows.Forms.TabPage
    Friend WithEvents Rental_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ApartmentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents State_EMS_ID_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents State_Fire_ID_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents National_Fire_ID_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOfBirth As System.Windows.Forms.DateTimePicker
    Friend WithEvents DriversLicenceExpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents SS_NubmerMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LastMaskFitTestDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents InteriorStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Key_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Badge_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RelationshipComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CPRExpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EMSExpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Emergency_ContactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RetireDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents HireDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemberEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Cell_PhoneMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Work_PhoneMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Home_PhoneMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Drivers_Licence_ClassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Drivers_Licence_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Emergency_PhoneMaskedTextBox As System.Windows.Forms.MaskedTextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDNumberLabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim MILabel As System.Windows.Forms.Label
        Dim SuffixLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim StreetNameLabel As System.Windows.Forms.Label
        Dim StreetTypeLabel As System.Windows.Forms.Label
        Dim RentalTypeLabel As System.Windows.Forms.Label
        Dim ApartmentLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipCodeLabel As System.Windows.Forms.Label
        Dim SSNumberLabel As System.Windows.Forms.Label
        Dim HomePhoneLabel As System.Windows.Forms.Label
        Dim WorkPhoneLabel As System.Windows.Forms.Label
        Dim CellPhoneLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim DateofBirthLabel As System.Windows.Forms.Label
        Dim HireDateLabel As System.Windows.Forms.Label
        Dim RetireDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim StationLabel As System.Windows.Forms.Label
        Dim RankLabel As System.Windows.Forms.Label
        Dim HazMatLevelLabel As System.Windows.Forms.Label
        Dim BadgeNumberLabel As System.Windows.Forms.Label
        Dim KeyNumberLabel As System.Windows.Forms.Label
        Dim BadgeColorLabel As System.Windows.Forms.Label
        Dim EmergencyContactLabel As System.Windows.Forms.Label
        Dim EmergencyPhoneLabel As System.Windows.Forms.Label
        Dim RelationshipLabel As System.Windows.Forms.Label
        Dim LicenceNumberLabel As System.Windows.Forms.Label
        Dim LicenceClassLabel As System.Windows.Forms.Label
        Dim LicenceExpiresLabel As System.Windows.Forms.Label
        Dim StateEMSIDLabel As System.Windows.Forms.Label
        Dim StateFireIDLabel As System.Windows.Forms.Label
        Dim NationalFireIDLabel As System.Windows.Forms.Label
        Dim FEMASIDLabel As System.Windows.Forms.Label
        Dim EMSExpiresLabel As System.Windows.Forms.Label
        Dim CPRExpiresLabel As System.Windows.Forms.Label
        Dim FirstAidExpiresLabel As System.Windows.Forms.Label
        Dim InteriorStartLabel As System.Windows.Forms.Label
        Dim InteriorEndLabel As System.Windows.Forms.Label
        Dim LastMaskFitTestLabel As System.Windows.Forms.Label
        Dim PhysicianLabel As System.Windows.Forms.Label
        Dim BloodTypeLabel As System.Windows.Forms.Label
        Dim MedicationsLabel As System.Windows.Forms.Label
        Dim AllergiesLabel As System.Windows.Forms.Label
        Dim MedicalHistoryLabel As System.Windows.Forms.Label
        Dim LastPhysicalLabel As System.Windows.Forms.Label
        Dim ExpiresLabel As System.Windows.Forms.Label
        Dim FrequencyyearsLabel As System.Windows.Forms.Label
        Dim LastFitTestLabel As System.Windows.Forms.Label
        Dim ExpiresLabel2 As System.Windows.Forms.Label
        Dim FrequencyyearsLabel2 As System.Windows.Forms.Label
        Me.MembersLabel = New System.Windows.Forms.Label()
        Me.lblSelectMember = New System.Windows.Forms.Label()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.Print_Accountability_Tags_Pic = New System.Windows.Forms.PictureBox()
        Me.Print_ID_Cards_Pic = New System.Windows.Forms.PictureBox()
        Me.CurrentMembersOnlyCheckBox = New System.Windows.Forms.CheckBox()
        Me.tblEmployeeInformationDataGridView = New System.Windows.Forms.DataGridView()
        Me.MemberTabControl = New System.Windows.Forms.TabControl()
        Me.TabInformation = New System.Windows.Forms.TabPage()
        Me.TabInventory = New System.Windows.Forms.TabPage()
        Me.TabEducation = New System.Windows.Forms.TabPage()
        Me.TabPhysicals = New System.Windows.Forms.TabPage()
        Me.TabMaskFitTest = New System.Windows.Forms.TabPage()
        Me.TabJournal = New System.Windows.Forms.TabPage()
        Me.TabQualified = New System.Windows.Forms.TabPage()
        Me.TabDrivingHours = New System.Windows.Forms.TabPage()
        Me.TabBadges = New System.Windows.Forms.TabPage()
        Me.TabAttachments = New System.Windows.Forms.TabPage()
        IDNumberLabel = New System.Windows.Forms.Label()
        Me.txtIDNumber = New System.Windows.Forms.TextBox()
        Me.EditMemberNumber = New System.Windows.Forms.PictureBox()
        LastNameLabel = New System.Windows.Forms.Label()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        FirstNameLabel = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        MILabel = New System.Windows.Forms.Label()
        Me.MITextBox = New System.Windows.Forms.TextBox()
        SuffixLabel = New System.Windows.Forms.Label()
        Me.SuffixComboBox = New System.Windows.Forms.ComboBox()
        AddressLabel = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        StreetNameLabel = New System.Windows.Forms.Label()
        Me.Street_NameComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditStreetList = New System.Windows.Forms.PictureBox()
        StreetTypeLabel = New System.Windows.Forms.Label()
        Me.Street_TypeComboBox = New System.Windows.Forms.ComboBox()
        RentalTypeLabel = New System.Windows.Forms.Label()
        Me.Rental_TypeComboBox = New System.Windows.Forms.ComboBox()
        ApartmentLabel = New System.Windows.Forms.Label()
        Me.ApartmentTextBox = New System.Windows.Forms.TextBox()
        CityLabel = New System.Windows.Forms.Label()
        Me.CityComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditTownList = New System.Windows.Forms.PictureBox()
        StateLabel = New System.Windows.Forms.Label()
        Me.StateComboBox = New System.Windows.Forms.ComboBox()
        ZipCodeLabel = New System.Windows.Forms.Label()
        Me.ZipCodeComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditZipCodeList = New System.Windows.Forms.PictureBox()
        SSNumberLabel = New System.Windows.Forms.Label()
        Me.SS_NubmerMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        HomePhoneLabel = New System.Windows.Forms.Label()
        Me.Home_PhoneMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        WorkPhoneLabel = New System.Windows.Forms.Label()
        Me.Work_PhoneMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        CellPhoneLabel = New System.Windows.Forms.Label()
        Me.Cell_PhoneMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        EmailLabel = New System.Windows.Forms.Label()
        Me.MemberEmailAddress = New System.Windows.Forms.TextBox()
        DateofBirthLabel = New System.Windows.Forms.Label()
        Me.DateOfBirth = New System.Windows.Forms.DateTimePicker()
        HireDateLabel = New System.Windows.Forms.Label()
        Me.HireDate = New System.Windows.Forms.DateTimePicker()
        RetireDateLabel = New System.Windows.Forms.Label()
        Me.RetireDate = New System.Windows.Forms.DateTimePicker()
        Me.DeleteRetireDate = New System.Windows.Forms.PictureBox()
        StatusLabel = New System.Windows.Forms.Label()
        Me.MemberStatusComboBox = New System.Windows.Forms.ComboBox()
        StationLabel = New System.Windows.Forms.Label()
        Me.StationComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        RankLabel = New System.Windows.Forms.Label()
        Me.RankComboBox = New System.Windows.Forms.ComboBox()
        Me.RankListPic = New System.Windows.Forms.PictureBox()
        HazMatLevelLabel = New System.Windows.Forms.Label()
        Me.HAZ_MAT_LevelComboBox = New System.Windows.Forms.ComboBox()
        Me.HazmatListPic = New System.Windows.Forms.PictureBox()
        BadgeNumberLabel = New System.Windows.Forms.Label()
        Me.Badge_NumberTextBox = New System.Windows.Forms.TextBox()
        KeyNumberLabel = New System.Windows.Forms.Label()
        Me.Key_NumberTextBox = New System.Windows.Forms.TextBox()
        BadgeColorLabel = New System.Windows.Forms.Label()
        Me.BadgeColorComboBox = New System.Windows.Forms.ComboBox()
        EmergencyContactLabel = New System.Windows.Forms.Label()
        Me.Emergency_ContactTextBox = New System.Windows.Forms.TextBox()
        EmergencyPhoneLabel = New System.Windows.Forms.Label()
        Me.Emergency_PhoneMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        RelationshipLabel = New System.Windows.Forms.Label()
        Me.RelationshipComboBox = New System.Windows.Forms.ComboBox()
        LicenceNumberLabel = New System.Windows.Forms.Label()
        Me.Drivers_Licence_NumberTextBox = New System.Windows.Forms.TextBox()
        LicenceClassLabel = New System.Windows.Forms.Label()
        Me.Drivers_Licence_ClassTextBox = New System.Windows.Forms.TextBox()
        LicenceExpiresLabel = New System.Windows.Forms.Label()
        Me.DriversLicenceExpDate = New System.Windows.Forms.DateTimePicker()
        StateEMSIDLabel = New System.Windows.Forms.Label()
        Me.State_EMS_ID_NumberTextBox = New System.Windows.Forms.TextBox()
        StateFireIDLabel = New System.Windows.Forms.Label()
        Me.State_Fire_ID_NumberTextBox = New System.Windows.Forms.TextBox()
        NationalFireIDLabel = New System.Windows.Forms.Label()
        Me.National_Fire_ID_NumberTextBox = New System.Windows.Forms.TextBox()
        FEMASIDLabel = New System.Windows.Forms.Label()
        Me.FemaTextBox = New System.Windows.Forms.TextBox()
        EMSExpiresLabel = New System.Windows.Forms.Label()
        Me.EMSExpDate = New System.Windows.Forms.DateTimePicker()
        Me.DeleteEMSExpDate = New System.Windows.Forms.PictureBox()
        CPRExpiresLabel = New System.Windows.Forms.Label()
        Me.CPRExpDate = New System.Windows.Forms.DateTimePicker()
        Me.DeleteCPRExpDate = New System.Windows.Forms.PictureBox()
        FirstAidExpiresLabel = New System.Windows.Forms.Label()
        Me.FirstAidExpDate = New System.Windows.Forms.DateTimePicker()
        Me.DeleteFirstAidExpDate = New System.Windows.Forms.PictureBox()
        InteriorStartLabel = New System.Windows.Forms.Label()
        Me.InteriorStartDate = New System.Windows.Forms.DateTimePicker()
        Me.DeleteInteriorStartDate = New System.Windows.Forms.PictureBox()
        InteriorEndLabel = New System.Windows.Forms.Label()
        Me.InteriorEndDate = New System.Windows.Forms.DateTimePicker()
        Me.DeleteInteriorEndDate = New System.Windows.Forms.PictureBox()
        LastMaskFitTestLabel = New System.Windows.Forms.Label()
        Me.LastMaskFitTestDate2 = New System.Windows.Forms.DateTimePicker()
        Me.DeleteLastMaskFitTestDate = New System.Windows.Forms.PictureBox()
        Me.PicMember = New System.Windows.Forms.PictureBox()
        Me.PhotoButton = New System.Windows.Forms.Button()
        Me.ID_Pic = New System.Windows.Forms.PictureBox()
        Me.lblCardNumber = New System.Windows.Forms.Label()
        Me.CardNumberTextBox = New System.Windows.Forms.TextBox()
        Me.EnroleButton = New System.Windows.Forms.Button()
        Me.DeleteCredentialButton = New System.Windows.Forms.Button()
        Me.FirefighterCheckBox = New System.Windows.Forms.CheckBox()
        Me.Interior_FirefighterCheckBox = New System.Windows.Forms.CheckBox()
        Me.CFRCheckBox = New System.Windows.Forms.CheckBox()
        Me.EMTCheckBox = New System.Windows.Forms.CheckBox()
        Me.ParamedicCheckBox = New System.Windows.Forms.CheckBox()
        Me.DriverCheckBox = New System.Windows.Forms.CheckBox()
        Me.Fire_PoliceCheckBox = New System.Windows.Forms.CheckBox()
        Me.Life_MemberCheckBox = New System.Windows.Forms.CheckBox()
        Me.Support_StaffCheckBox = New System.Windows.Forms.CheckBox()
        Me.Junior_ExplorerCheckBox = New System.Windows.Forms.CheckBox()
        Me.Student_Bunk_inCheckBox = New System.Windows.Forms.CheckBox()
        Me.Training_OfficerCheckBox = New System.Windows.Forms.CheckBox()
        Me.Safety_OfficerCheckBox = New System.Windows.Forms.CheckBox()
        Me.FireCoordinatorsCheckBox = New System.Windows.Forms.CheckBox()
        Me.FireInvestigationTeamCheckBox = New System.Windows.Forms.CheckBox()
        Me.HazMatTeamCheckBox = New System.Windows.Forms.CheckBox()
        Me.RopeTeamCheckBox = New System.Windows.Forms.CheckBox()
        Me.DiveTeamCheckbox = New System.Windows.Forms.CheckBox()
        Me.RamsCheckBox = New System.Windows.Forms.CheckBox()
        Me.BlueLightApprovedCheckBox = New System.Windows.Forms.CheckBox()
        PhysicianLabel = New System.Windows.Forms.Label()
        Me.PhysicianTextBox = New System.Windows.Forms.TextBox()
        BloodTypeLabel = New System.Windows.Forms.Label()
        Me.Blood_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Organ_DonorCheckBox = New System.Windows.Forms.CheckBox()
        MedicationsLabel = New System.Windows.Forms.Label()
        Me.MedicationsTextBox = New System.Windows.Forms.TextBox()
        AllergiesLabel = New System.Windows.Forms.Label()
        Me.AllergiesTextBox = New System.Windows.Forms.TextBox()
        MedicalHistoryLabel = New System.Windows.Forms.Label()
        Me.Medical_HistoryTextBox = New System.Windows.Forms.TextBox()
        Me.PicAddInventory = New System.Windows.Forms.PictureBox()
        Me.lblAddInventory = New System.Windows.Forms.Label()
        Me.PicDeleteInventory = New System.Windows.Forms.PictureBox()
        Me.lblDeleteInventory = New System.Windows.Forms.Label()
        Me.PicMoveInventory = New System.Windows.Forms.PictureBox()
        Me.lblMoveInventory = New System.Windows.Forms.Label()
        Me.PicViewStockRoom = New System.Windows.Forms.PictureBox()
        Me.lblViewStockRoom = New System.Windows.Forms.Label()
        Me.PicPrintInventory = New System.Windows.Forms.PictureBox()
        Me.lblPrintInventory = New System.Windows.Forms.Label()
        Me.TblInventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAddTraining = New System.Windows.Forms.PictureBox()
        Me.lblAddTraining = New System.Windows.Forms.Label()
        Me.PicDeleteTraining = New System.Windows.Forms.PictureBox()
        Me.lblDeleteTraining = New System.Windows.Forms.Label()
        Me.PicPrintTraining = New System.Windows.Forms.PictureBox()
        Me.lblPrintTraining = New System.Windows.Forms.Label()
        Me.TblTrainingDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAddPhysical = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PicDeletePhysical = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TblMemberPhysicalsDataGridView = New System.Windows.Forms.DataGridView()
        LastPhysicalLabel = New System.Windows.Forms.Label()
        Me.LastPhysicalTextBox1 = New System.Windows.Forms.TextBox()
        ExpiresLabel = New System.Windows.Forms.Label()
        Me.PhysicalExpirationDateTextBox1 = New System.Windows.Forms.TextBox()
        FrequencyyearsLabel = New System.Windows.Forms.Label()
        Me.PhysicalFrequencyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DisablePhysicalAlertsCheckBox = New System.Windows.Forms.CheckBox()
        Me.PicAddFitTest = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PicDeleteFitTest = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TblMemberMaskFitTestDataGridView = New System.Windows.Forms.DataGridView()
        LastFitTestLabel = New System.Windows.Forms.Label()
        Me.LastMaskFitTestTextBox1 = New System.Windows.Forms.TextBox()
        ExpiresLabel2 = New System.Windows.Forms.Label()
        Me.MaskFitTestExpDateTextBox1 = New System.Windows.Forms.TextBox()
        FrequencyyearsLabel2 = New System.Windows.Forms.Label()
        Me.FitTestFrequencyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DisableMaskFitTestAlertsCheckBox = New System.Windows.Forms.CheckBox()
        Me.PicAddJournal = New System.Windows.Forms.PictureBox()
        Me.lblAddJournal = New System.Windows.Forms.Label()
        Me.PicDeleteJournal = New System.Windows.Forms.PictureBox()
        Me.lblDeleteJournal = New System.Windows.Forms.Label()
        Me.PicPrintJournal = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TblMemberEventsDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAddQualified = New System.Windows.Forms.PictureBox()
        Me.lblAddQualified = New System.Windows.Forms.Label()
        Me.PicDeleteQualified = New System.Windows.Forms.PictureBox()
        Me.lblDeleteQualified = New System.Windows.Forms.Label()
        Me.PicPrintQualified = New System.Windows.Forms.PictureBox()
        Me.lblPrintQualified = New System.Windows.Forms.Label()
        Me.TblMemberQualificationsDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAddCme = New System.Windows.Forms.PictureBox()
        Me.lblAddCme = New System.Windows.Forms.Label()
        Me.PicDeleteCme = New System.Windows.Forms.PictureBox()
        Me.lblDeleteCme = New System.Windows.Forms.Label()
        Me.PicPrintCme = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TblDrivingHoursDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.lblAddAttachment = New System.Windows.Forms.Label()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.lblDeleteAttachment = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.IDNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.DateOfBirthTextBox = New System.Windows.Forms.TextBox()
        Me.HireDateTextBox = New System.Windows.Forms.TextBox()
        Me.RetireDateTextBox = New System.Windows.Forms.TextBox()
        Me.DriversLicenceExpDateTextBox = New System.Windows.Forms.TextBox()
        Me.EMSExpDateTextBox = New System.Windows.Forms.TextBox()
        Me.CPRExpDateTextBox = New System.Windows.Forms.TextBox()
        Me.FirstAidExpDateTextBox = New System.Windows.Forms.TextBox()
        Me.InteriorDutyStartDateTextBox = New System.Windows.Forms.TextBox()
        Me.InteriorDutyStopDateTextBox = New System.Windows.Forms.TextBox()
        Me.LastMaskFitTestTextBox2 = New System.Windows.Forms.TextBox()
        Me.TrainingIDTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicalsIDTextBox = New System.Windows.Forms.TextBox()
        Me.MaskFitTestIDTextBox = New System.Windows.Forms.TextBox()
        Me.JournalIDTextBox = New System.Windows.Forms.TextBox()
        Me.JournalLogNumber = New System.Windows.Forms.TextBox()
        Me.MemberQualificationsIDTextBox = New System.Windows.Forms.TextBox()
        Me.txtQualifiedLogNumber = New System.Windows.Forms.TextBox()
        Me.DrivingHoursIDTextBox = New System.Windows.Forms.TextBox()
        Me.CMELogNumber = New System.Windows.Forms.TextBox()
        Me.EquipmentIDTextBox = New System.Windows.Forms.TextBox()
        Me.txtEquipmentID = New System.Windows.Forms.TextBox()
        Me.InventoryID_Number = New System.Windows.Forms.TextBox()
        Me.InventoryEquipment_Location = New System.Windows.Forms.TextBox()
        Me.PersonalInventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.IDNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManufacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModelNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InserviceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateManufacturedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpirationDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisableAlarm = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EquipmentLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInformation_MemberID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonalInventory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipmentID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CourseName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoursOfTraining = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CourseNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompletionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Instructor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocalTraining = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PhysicalDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Physician = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestResultDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestPerformedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JournalDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QualifiedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpirationDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QualifiedToOperateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApprovedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrivingDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApparatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrivingHoursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InstructorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.MemberInformationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrainingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PhysicalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaskFitTestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeletedRecordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrivingHoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemberQualificationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemberInformationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MemberInformationTableAdapter()
        Me.TrainingTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.TrainingTableAdapter()
        Me.JournalTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.JournalTableAdapter()
        Me.PhysicalsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.PhysicalsTableAdapter()
        Me.MaskFitTestTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MaskFitTestTableAdapter()
        Me.DeletedRecordsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.DeletedRecordsTableAdapter()
        Me.DrivingHoursTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.DrivingHoursTableAdapter()
        Me.InventoryTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryTableAdapter()
        Me.MemberQualificationsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MemberQualificationsTableAdapter()
        Me.TableAdapterManager1 = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LoadTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Print_Accountability_Tags_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Print_ID_Cards_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblEmployeeInformationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditMemberNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStreetList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditTownList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditZipCodeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteRetireDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankListPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HazmatListPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteEMSExpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteCPRExpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteFirstAidExpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteInteriorStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteInteriorEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteLastMaskFitTestDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicViewStockRoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddTraining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteTraining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintTraining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTrainingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddPhysical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeletePhysical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemberPhysicalsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhysicalFrequencyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddFitTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteFitTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemberMaskFitTestDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FitTestFrequencyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemberEventsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddQualified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteQualified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintQualified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemberQualificationsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddCme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteCme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrintCme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDrivingHoursDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberInformationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhysicalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaskFitTestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeletedRecordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrivingHoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberQualificationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MemberTabControl.SuspendLayout()
        Me.TabInformation.SuspendLayout()
        Me.TabInventory.SuspendLayout()
        Me.TabEducation.SuspendLayout()
        Me.TabPhysicals.SuspendLayout()
        Me.TabMaskFitTest.SuspendLayout()
        Me.TabJournal.SuspendLayout()
        Me.TabQualified.SuspendLayout()
        Me.TabDrivingHours.SuspendLayout()
        Me.TabBadges.SuspendLayout()
        Me.TabAttachments.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MembersLabel
        '
        Me.MembersLabel.AutoSize = True
        Me.MembersLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MembersLabel.Text = "Member Information"
        Me.MembersLabel.Location = New System.Drawing.Point(12, 12)
        Me.MembersLabel.Name = "MembersLabel"
        Me.MembersLabel.TabIndex = 0
        '
        'lblSelectMember
        '
        Me.lblSelectMember.AutoSize = True
        Me.lblSelectMember.Text = "Select a member from the list"
        Me.lblSelectMember.Location = New System.Drawing.Point(14, 50)
        Me.lblSelectMember.Name = "lblSelectMember"
        Me.lblSelectMember.TabIndex = 1
        '
        'PicSave
        '
        Me.PicSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSave.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.Location = New System.Drawing.Point(440, 6)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(40, 40)
        Me.PicSave.TabIndex = 2
        Me.PicSave.TabStop = False
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.Text = "Save"
        Me.lblSave.Location = New System.Drawing.Point(440, 48)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.TabIndex = 3
        '
        'PicAdd
        '
        Me.PicAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAdd.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.Location = New System.Drawing.Point(500, 6)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(40, 40)
        Me.PicAdd.TabIndex = 4
        Me.PicAdd.TabStop = False
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.Text = "Add"
        Me.lblAdd.Location = New System.Drawing.Point(500, 48)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.TabIndex = 5
        '
        'PicDelete
        '
        Me.PicDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDelete.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.Location = New System.Drawing.Point(560, 6)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(40, 40)
        Me.PicDelete.TabIndex = 6
        Me.PicDelete.TabStop = False
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.Location = New System.Drawing.Point(560, 48)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.TabIndex = 7
        '
        'PicPrint
        '
        Me.PicPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrint.Image = Global.Data_Demon.My.Resources.Resources.Printer
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.Location = New System.Drawing.Point(620, 6)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(40, 40)
        Me.PicPrint.TabIndex = 8
        Me.PicPrint.TabStop = False
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.Text = "Print"
        Me.lblPrint.Location = New System.Drawing.Point(620, 48)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.TabIndex = 9
        '
        'Print_Accountability_Tags_Pic
        '
        Me.Print_Accountability_Tags_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print_Accountability_Tags_Pic.Image = Global.Data_Demon.My.Resources.Resources.ID_Badge
        Me.Print_Accountability_Tags_Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Print_Accountability_Tags_Pic.Location = New System.Drawing.Point(680, 6)
        Me.Print_Accountability_Tags_Pic.Name = "Print_Accountability_Tags_Pic"
        Me.Print_Accountability_Tags_Pic.Size = New System.Drawing.Size(40, 40)
        Me.Print_Accountability_Tags_Pic.TabIndex = 10
        Me.Print_Accountability_Tags_Pic.TabStop = False
        '
        'Print_ID_Cards_Pic
        '
        Me.Print_ID_Cards_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print_ID_Cards_Pic.Image = Global.Data_Demon.My.Resources.Resources.ID_Badge1
        Me.Print_ID_Cards_Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Print_ID_Cards_Pic.Location = New System.Drawing.Point(740, 6)
        Me.Print_ID_Cards_Pic.Name = "Print_ID_Cards_Pic"
        Me.Print_ID_Cards_Pic.Size = New System.Drawing.Size(40, 40)
        Me.Print_ID_Cards_Pic.TabIndex = 11
        Me.Print_ID_Cards_Pic.TabStop = False
        '
        'CurrentMembersOnlyCheckBox
        '
        Me.CurrentMembersOnlyCheckBox.Checked = True
        Me.CurrentMembersOnlyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CurrentMembersOnlyCheckBox.Text = "Current members only"
        Me.CurrentMembersOnlyCheckBox.UseVisualStyleBackColor = True
        Me.CurrentMembersOnlyCheckBox.Location = New System.Drawing.Point(810, 18)
        Me.CurrentMembersOnlyCheckBox.Name = "CurrentMembersOnlyCheckBox"
        Me.CurrentMembersOnlyCheckBox.Size = New System.Drawing.Size(180, 20)
        Me.CurrentMembersOnlyCheckBox.TabIndex = 12
        '
        'tblEmployeeInformationDataGridView
        '
        Me.tblEmployeeInformationDataGridView.AllowUserToAddRows = False
        Me.tblEmployeeInformationDataGridView.AllowUserToDeleteRows = False
        Me.tblEmployeeInformationDataGridView.AllowUserToResizeRows = False
        Me.tblEmployeeInformationDataGridView.AutoGenerateColumns = False
        Me.tblEmployeeInformationDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.tblEmployeeInformationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tblEmployeeInformationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNumber, Me.LastName, Me.FirstName})
        Me.tblEmployeeInformationDataGridView.DataSource = Me.MemberInformationBindingSource
        Me.tblEmployeeInformationDataGridView.MultiSelect = False
        Me.tblEmployeeInformationDataGridView.ReadOnly = True
        Me.tblEmployeeInformationDataGridView.RowHeadersVisible = False
        Me.tblEmployeeInformationDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.tblEmployeeInformationDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblEmployeeInformationDataGridView.Location = New System.Drawing.Point(12, 80)
        Me.tblEmployeeInformationDataGridView.Name = "tblEmployeeInformationDataGridView"
        Me.tblEmployeeInformationDataGridView.Size = New System.Drawing.Size(330, 700)
        Me.tblEmployeeInformationDataGridView.TabIndex = 13
        '
        'IDNumber
        '
        Me.IDNumber.DataPropertyName = "IDNumber"
        Me.IDNumber.HeaderText = "ID"
        Me.IDNumber.Name = "IDNumber"
        Me.IDNumber.ReadOnly = True
        Me.IDNumber.Width = 70
        '
        'LastName
        '
        Me.LastName.DataPropertyName = "LastName"
        Me.LastName.HeaderText = "Last Name"
        Me.LastName.Name = "LastName"
        Me.LastName.ReadOnly = True
        Me.LastName.Width = 120
        '
        'FirstName
        '
        Me.FirstName.DataPropertyName = "FirstName"
        Me.FirstName.HeaderText = "First Name"
        Me.FirstName.Name = "FirstName"
        Me.FirstName.ReadOnly = True
        Me.FirstName.Width = 120
        '
        'MemberTabControl
        '
        Me.MemberTabControl.Controls.Add(Me.TabInformation)
        Me.MemberTabControl.Controls.Add(Me.TabInventory)
        Me.MemberTabControl.Controls.Add(Me.TabEducation)
        Me.MemberTabControl.Controls.Add(Me.TabPhysicals)
        Me.MemberTabControl.Controls.Add(Me.TabMaskFitTest)
        Me.MemberTabControl.Controls.Add(Me.TabJournal)
        Me.MemberTabControl.Controls.Add(Me.TabQualified)
        Me.MemberTabControl.Controls.Add(Me.TabDrivingHours)
        Me.MemberTabControl.Controls.Add(Me.TabBadges)
        Me.MemberTabControl.Controls.Add(Me.TabAttachments)
        Me.MemberTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemberTabControl.Location = New System.Drawing.Point(350, 80)
        Me.MemberTabControl.Name = "MemberTabControl"
        Me.MemberTabControl.Size = New System.Drawing.Size(940, 700)
        Me.MemberTabControl.TabIndex = 14
        '
        'TabInformation
        '
        Me.TabInformation.Controls.Add(IDNumberLabel)
        Me.TabInformation.Controls.Add(Me.txtIDNumber)
        Me.TabInformation.Controls.Add(Me.EditMemberNumber)
        Me.TabInformation.Controls.Add(LastNameLabel)
        Me.TabInformation.Controls.Add(Me.txtLastName)
        Me.TabInformation.Controls.Add(FirstNameLabel)
        Me.TabInformation.Controls.Add(Me.txtFirstName)
        Me.TabInformation.Controls.Add(MILabel)
        Me.TabInformation.Controls.Add(Me.MITextBox)
        Me.TabInformation.Controls.Add(SuffixLabel)
        Me.TabInformation.Controls.Add(Me.SuffixComboBox)
        Me.TabInformation.Controls.Add(AddressLabel)
        Me.TabInformation.Controls.Add(Me.AddressTextBox)
        Me.TabInformation.Controls.Add(StreetNameLabel)
        Me.TabInformation.Controls.Add(Me.Street_NameComboBox)
        Me.TabInformation.Controls.Add(Me.PicEditStreetList)
        Me.TabInformation.Controls.Add(StreetTypeLabel)
        Me.TabInformation.Controls.Add(Me.Street_TypeComboBox)
        Me.TabInformation.Controls.Add(RentalTypeLabel)
        Me.TabInformation.Controls.Add(Me.Rental_TypeComboBox)
        Me.TabInformation.Controls.Add(ApartmentLabel)
        Me.TabInformation.Controls.Add(Me.ApartmentTextBox)
        Me.TabInformation.Controls.Add(CityLabel)
        Me.TabInformation.Controls.Add(Me.CityComboBox)
        Me.TabInformation.Controls.Add(Me.PicEditTownList)
        Me.TabInformation.Controls.Add(StateLabel)
        Me.TabInformation.Controls.Add(Me.StateComboBox)
        Me.TabInformation.Controls.Add(ZipCodeLabel)
        Me.TabInformation.Controls.Add(Me.ZipCodeComboBox)
        Me.TabInformation.Controls.Add(Me.PicEditZipCodeList)
        Me.TabInformation.Controls.Add(SSNumberLabel)
        Me.TabInformation.Controls.Add(Me.SS_NubmerMaskedTextBox)
        Me.TabInformation.Controls.Add(HomePhoneLabel)
        Me.TabInformation.Controls.Add(Me.Home_PhoneMaskedTextBox)
        Me.TabInformation.Controls.Add(WorkPhoneLabel)
        Me.TabInformation.Controls.Add(Me.Work_PhoneMaskedTextBox)
        Me.TabInformation.Controls.Add(CellPhoneLabel)
        Me.TabInformation.Controls.Add(Me.Cell_PhoneMaskedTextBox)
        Me.TabInformation.Controls.Add(EmailLabel)
        Me.TabInformation.Controls.Add(Me.MemberEmailAddress)
        Me.TabInformation.Controls.Add(DateofBirthLabel)
        Me.TabInformation.Controls.Add(Me.DateOfBirth)
        Me.TabInformation.Controls.Add(HireDateLabel)
        Me.TabInformation.Controls.Add(Me.HireDate)
        Me.TabInformation.Controls.Add(RetireDateLabel)
        Me.TabInformation.Controls.Add(Me.RetireDate)
        Me.TabInformation.Controls.Add(Me.DeleteRetireDate)
        Me.TabInformation.Controls.Add(StatusLabel)
        Me.TabInformation.Controls.Add(Me.MemberStatusComboBox)
        Me.TabInformation.Controls.Add(StationLabel)
        Me.TabInformation.Controls.Add(Me.StationComboBox)
        Me.TabInformation.Controls.Add(Me.PicEditStationList)
        Me.TabInformation.Controls.Add(RankLabel)
        Me.TabInformation.Controls.Add(Me.RankComboBox)
        Me.TabInformation.Controls.Add(Me.RankListPic)
        Me.TabInformation.Controls.Add(HazMatLevelLabel)
        Me.TabInformation.Controls.Add(Me.HAZ_MAT_LevelComboBox)
        Me.TabInformation.Controls.Add(Me.HazmatListPic)
        Me.TabInformation.Controls.Add(BadgeNumberLabel)
        Me.TabInformation.Controls.Add(Me.Badge_NumberTextBox)
        Me.TabInformation.Controls.Add(KeyNumberLabel)
        Me.TabInformation.Controls.Add(Me.Key_NumberTextBox)
        Me.TabInformation.Controls.Add(BadgeColorLabel)
        Me.TabInformation.Controls.Add(Me.BadgeColorComboBox)
        Me.TabInformation.Controls.Add(EmergencyContactLabel)
        Me.TabInformation.Controls.Add(Me.Emergency_ContactTextBox)
        Me.TabInformation.Controls.Add(EmergencyPhoneLabel)
        Me.TabInformation.Controls.Add(Me.Emergency_PhoneMaskedTextBox)
        Me.TabInformation.Controls.Add(RelationshipLabel)
        Me.TabInformation.Controls.Add(Me.RelationshipComboBox)
        Me.TabInformation.Controls.Add(LicenceNumberLabel)
        Me.TabInformation.Controls.Add(Me.Drivers_Licence_NumberTextBox)
        Me.TabInformation.Controls.Add(LicenceClassLabel)
        Me.TabInformation.Controls.Add(Me.Drivers_Licence_ClassTextBox)
        Me.TabInformation.Controls.Add(LicenceExpiresLabel)
        Me.TabInformation.Controls.Add(Me.DriversLicenceExpDate)
        Me.TabInformation.Controls.Add(StateEMSIDLabel)
        Me.TabInformation.Controls.Add(Me.State_EMS_ID_NumberTextBox)
        Me.TabInformation.Controls.Add(StateFireIDLabel)
        Me.TabInformation.Controls.Add(Me.State_Fire_ID_NumberTextBox)
        Me.TabInformation.Controls.Add(NationalFireIDLabel)
        Me.TabInformation.Controls.Add(Me.National_Fire_ID_NumberTextBox)
        Me.TabInformation.Controls.Add(FEMASIDLabel)
        Me.TabInformation.Controls.Add(Me.FemaTextBox)
        Me.TabInformation.Controls.Add(EMSExpiresLabel)
        Me.TabInformation.Controls.Add(Me.EMSExpDate)
        Me.TabInformation.Controls.Add(Me.DeleteEMSExpDate)
        Me.TabInformation.Controls.Add(CPRExpiresLabel)
        Me.TabInformation.Controls.Add(Me.CPRExpDate)
        Me.TabInformation.Controls.Add(Me.DeleteCPRExpDate)
        Me.TabInformation.Controls.Add(FirstAidExpiresLabel)
        Me.TabInformation.Controls.Add(Me.FirstAidExpDate)
        Me.TabInformation.Controls.Add(Me.DeleteFirstAidExpDate)
        Me.TabInformation.Controls.Add(InteriorStartLabel)
        Me.TabInformation.Controls.Add(Me.InteriorStartDate)
        Me.TabInformation.Controls.Add(Me.DeleteInteriorStartDate)
        Me.TabInformation.Controls.Add(InteriorEndLabel)
        Me.TabInformation.Controls.Add(Me.InteriorEndDate)
        Me.TabInformation.Controls.Add(Me.DeleteInteriorEndDate)
        Me.TabInformation.Controls.Add(LastMaskFitTestLabel)
        Me.TabInformation.Controls.Add(Me.LastMaskFitTestDate2)
        Me.TabInformation.Controls.Add(Me.DeleteLastMaskFitTestDate)
        Me.TabInformation.Controls.Add(Me.PicMember)
        Me.TabInformation.Controls.Add(Me.PhotoButton)
        Me.TabInformation.Controls.Add(Me.ID_Pic)
        Me.TabInformation.Controls.Add(Me.lblCardNumber)
        Me.TabInformation.Controls.Add(Me.CardNumberTextBox)
        Me.TabInformation.Controls.Add(Me.EnroleButton)
        Me.TabInformation.Controls.Add(Me.DeleteCredentialButton)
        Me.TabInformation.Controls.Add(Me.FirefighterCheckBox)
        Me.TabInformation.Controls.Add(Me.Interior_FirefighterCheckBox)
        Me.TabInformation.Controls.Add(Me.CFRCheckBox)
        Me.TabInformation.Controls.Add(Me.EMTCheckBox)
        Me.TabInformation.Controls.Add(Me.ParamedicCheckBox)
        Me.TabInformation.Controls.Add(Me.DriverCheckBox)
        Me.TabInformation.Controls.Add(Me.Fire_PoliceCheckBox)
        Me.TabInformation.Controls.Add(Me.Life_MemberCheckBox)
        Me.TabInformation.Controls.Add(Me.Support_StaffCheckBox)
        Me.TabInformation.Controls.Add(Me.Junior_ExplorerCheckBox)
        Me.TabInformation.Controls.Add(Me.Student_Bunk_inCheckBox)
        Me.TabInformation.Controls.Add(Me.Training_OfficerCheckBox)
        Me.TabInformation.Controls.Add(Me.Safety_OfficerCheckBox)
        Me.TabInformation.Controls.Add(Me.FireCoordinatorsCheckBox)
        Me.TabInformation.Controls.Add(Me.FireInvestigationTeamCheckBox)
        Me.TabInformation.Controls.Add(Me.HazMatTeamCheckBox)
        Me.TabInformation.Controls.Add(Me.RopeTeamCheckBox)
        Me.TabInformation.Controls.Add(Me.DiveTeamCheckbox)
        Me.TabInformation.Controls.Add(Me.RamsCheckBox)
        Me.TabInformation.Controls.Add(Me.BlueLightApprovedCheckBox)
        Me.TabInformation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInformation.Text = "Information"
        Me.TabInformation.UseVisualStyleBackColor = True
        Me.TabInformation.Location = New System.Drawing.Point(4, 25)
        Me.TabInformation.Name = "TabInformation"
        Me.TabInformation.Size = New System.Drawing.Size(932, 671)
        Me.TabInformation.TabIndex = 0
        '
        'TabInventory
        '
        Me.TabInventory.Controls.Add(Me.PicAddInventory)
        Me.TabInventory.Controls.Add(Me.lblAddInventory)
        Me.TabInventory.Controls.Add(Me.PicDeleteInventory)
        Me.TabInventory.Controls.Add(Me.lblDeleteInventory)
        Me.TabInventory.Controls.Add(Me.PicMoveInventory)
        Me.TabInventory.Controls.Add(Me.lblMoveInventory)
        Me.TabInventory.Controls.Add(Me.PicViewStockRoom)
        Me.TabInventory.Controls.Add(Me.lblViewStockRoom)
        Me.TabInventory.Controls.Add(Me.PicPrintInventory)
        Me.TabInventory.Controls.Add(Me.lblPrintInventory)
        Me.TabInventory.Controls.Add(Me.TblInventoryDataGridView)
        Me.TabInventory.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInventory.Text = "Inventory"
        Me.TabInventory.UseVisualStyleBackColor = True
        Me.TabInventory.Location = New System.Drawing.Point(4, 25)
        Me.TabInventory.Name = "TabInventory"
        Me.TabInventory.Size = New System.Drawing.Size(932, 671)
        Me.TabInventory.TabIndex = 1
        '
        'TabEducation
        '
        Me.TabEducation.Controls.Add(Me.PicAddTraining)
        Me.TabEducation.Controls.Add(Me.lblAddTraining)
        Me.TabEducation.Controls.Add(Me.PicDeleteTraining)
        Me.TabEducation.Controls.Add(Me.lblDeleteTraining)
        Me.TabEducation.Controls.Add(Me.PicPrintTraining)
        Me.TabEducation.Controls.Add(Me.lblPrintTraining)
        Me.TabEducation.Controls.Add(Me.TblTrainingDataGridView)
        Me.TabEducation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEducation.Text = "Education"
        Me.TabEducation.UseVisualStyleBackColor = True
        Me.TabEducation.Location = New System.Drawing.Point(4, 25)
        Me.TabEducation.Name = "TabEducation"
        Me.TabEducation.Size = New System.Drawing.Size(932, 671)
        Me.TabEducation.TabIndex = 2
        '
        'TabPhysicals
        '
        Me.TabPhysicals.Controls.Add(Me.PicAddPhysical)
        Me.TabPhysicals.Controls.Add(Me.Label3)
        Me.TabPhysicals.Controls.Add(Me.PicDeletePhysical)
        Me.TabPhysicals.Controls.Add(Me.Label4)
        Me.TabPhysicals.Controls.Add(Me.TblMemberPhysicalsDataGridView)
        Me.TabPhysicals.Controls.Add(LastPhysicalLabel)
        Me.TabPhysicals.Controls.Add(Me.LastPhysicalTextBox1)
        Me.TabPhysicals.Controls.Add(ExpiresLabel)
        Me.TabPhysicals.Controls.Add(Me.PhysicalExpirationDateTextBox1)
        Me.TabPhysicals.Controls.Add(FrequencyyearsLabel)
        Me.TabPhysicals.Controls.Add(Me.PhysicalFrequencyNumericUpDown)
        Me.TabPhysicals.Controls.Add(Me.DisablePhysicalAlertsCheckBox)
        Me.TabPhysicals.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPhysicals.Text = "Physicals"
        Me.TabPhysicals.UseVisualStyleBackColor = True
        Me.TabPhysicals.Location = New System.Drawing.Point(4, 25)
        Me.TabPhysicals.Name = "TabPhysicals"
        Me.TabPhysicals.Size = New System.Drawing.Size(932, 671)
        Me.TabPhysicals.TabIndex = 3
        '
        'TabMaskFitTest
        '
        Me.TabMaskFitTest.Controls.Add(Me.PicAddFitTest)
        Me.TabMaskFitTest.Controls.Add(Me.Label5)
        Me.TabMaskFitTest.Controls.Add(Me.PicDeleteFitTest)
        Me.TabMaskFitTest.Controls.Add(Me.Label6)
        Me.TabMaskFitTest.Controls.Add(Me.TblMemberMaskFitTestDataGridView)
        Me.TabMaskFitTest.Controls.Add(LastFitTestLabel)
        Me.TabMaskFitTest.Controls.Add(Me.LastMaskFitTestTextBox1)
        Me.TabMaskFitTest.Controls.Add(ExpiresLabel2)
        Me.TabMaskFitTest.Controls.Add(Me.MaskFitTestExpDateTextBox1)
        Me.TabMaskFitTest.Controls.Add(FrequencyyearsLabel2)
        Me.TabMaskFitTest.Controls.Add(Me.FitTestFrequencyNumericUpDown)
        Me.TabMaskFitTest.Controls.Add(Me.DisableMaskFitTestAlertsCheckBox)
        Me.TabMaskFitTest.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMaskFitTest.Text = "Mask Fit Test"
        Me.TabMaskFitTest.UseVisualStyleBackColor = True
        Me.TabMaskFitTest.Location = New System.Drawing.Point(4, 25)
        Me.TabMaskFitTest.Name = "TabMaskFitTest"
        Me.TabMaskFitTest.Size = New System.Drawing.Size(932, 671)
        Me.TabMaskFitTest.TabIndex = 4
        '
        'TabJournal
        '
        Me.TabJournal.Controls.Add(Me.PicAddJournal)
        Me.TabJournal.Controls.Add(Me.lblAddJournal)
        Me.TabJournal.Controls.Add(Me.PicDeleteJournal)
        Me.TabJournal.Controls.Add(Me.lblDeleteJournal)
        Me.TabJournal.Controls.Add(Me.PicPrintJournal)
        Me.TabJournal.Controls.Add(Me.Label20)
        Me.TabJournal.Controls.Add(Me.TblMemberEventsDataGridView)
        Me.TabJournal.Padding = New System.Windows.Forms.Padding(3)
        Me.TabJournal.Text = "Journal"
        Me.TabJournal.UseVisualStyleBackColor = True
        Me.TabJournal.Location = New System.Drawing.Point(4, 25)
        Me.TabJournal.Name = "TabJournal"
        Me.TabJournal.Size = New System.Drawing.Size(932, 671)
        Me.TabJournal.TabIndex = 5
        '
        'TabQualified
        '
        Me.TabQualified.Controls.Add(Me.PicAddQualified)
        Me.TabQualified.Controls.Add(Me.lblAddQualified)
        Me.TabQualified.Controls.Add(Me.PicDeleteQualified)
        Me.TabQualified.Controls.Add(Me.lblDeleteQualified)
        Me.TabQualified.Controls.Add(Me.PicPrintQualified)
        Me.TabQualified.Controls.Add(Me.lblPrintQualified)
        Me.TabQualified.Controls.Add(Me.TblMemberQualificationsDataGridView)
        Me.TabQualified.Padding = New System.Windows.Forms.Padding(3)
        Me.TabQualified.Text = "Qualified To Operate"
        Me.TabQualified.UseVisualStyleBackColor = True
        Me.TabQualified.Location = New System.Drawing.Point(4, 25)
        Me.TabQualified.Name = "TabQualified"
        Me.TabQualified.Size = New System.Drawing.Size(932, 671)
        Me.TabQualified.TabIndex = 6
        '
        'TabDrivingHours
        '
        Me.TabDrivingHours.Controls.Add(Me.PicAddCme)
        Me.TabDrivingHours.Controls.Add(Me.lblAddCme)
        Me.TabDrivingHours.Controls.Add(Me.PicDeleteCme)
        Me.TabDrivingHours.Controls.Add(Me.lblDeleteCme)
        Me.TabDrivingHours.Controls.Add(Me.PicPrintCme)
        Me.TabDrivingHours.Controls.Add(Me.Label22)
        Me.TabDrivingHours.Controls.Add(Me.TblDrivingHoursDataGridView)
        Me.TabDrivingHours.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDrivingHours.Text = "Driving Hours"
        Me.TabDrivingHours.UseVisualStyleBackColor = True
        Me.TabDrivingHours.Location = New System.Drawing.Point(4, 25)
        Me.TabDrivingHours.Name = "TabDrivingHours"
        Me.TabDrivingHours.Size = New System.Drawing.Size(932, 671)
        Me.TabDrivingHours.TabIndex = 7
        '
        'TabBadges
        '
        Me.TabBadges.Controls.Add(PhysicianLabel)
        Me.TabBadges.Controls.Add(Me.PhysicianTextBox)
        Me.TabBadges.Controls.Add(BloodTypeLabel)
        Me.TabBadges.Controls.Add(Me.Blood_TypeTextBox)
        Me.TabBadges.Controls.Add(Me.Organ_DonorCheckBox)
        Me.TabBadges.Controls.Add(MedicationsLabel)
        Me.TabBadges.Controls.Add(Me.MedicationsTextBox)
        Me.TabBadges.Controls.Add(AllergiesLabel)
        Me.TabBadges.Controls.Add(Me.AllergiesTextBox)
        Me.TabBadges.Controls.Add(MedicalHistoryLabel)
        Me.TabBadges.Controls.Add(Me.Medical_HistoryTextBox)
        Me.TabBadges.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBadges.Text = "Medical"
        Me.TabBadges.UseVisualStyleBackColor = True
        Me.TabBadges.Location = New System.Drawing.Point(4, 25)
        Me.TabBadges.Name = "TabBadges"
        Me.TabBadges.Size = New System.Drawing.Size(932, 671)
        Me.TabBadges.TabIndex = 8
        '
        'TabAttachments
        '
        Me.TabAttachments.Controls.Add(Me.PicAddAttachment)
        Me.TabAttachments.Controls.Add(Me.lblAddAttachment)
        Me.TabAttachments.Controls.Add(Me.PicDeleteAttachment)
        Me.TabAttachments.Controls.Add(Me.lblDeleteAttachment)
        Me.TabAttachments.Controls.Add(Me.Label2)
        Me.TabAttachments.Controls.Add(Me.AttachmentsListBox)
        Me.TabAttachments.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAttachments.Text = "Attachments"
        Me.TabAttachments.UseVisualStyleBackColor = True
        Me.TabAttachments.Location = New System.Drawing.Point(4, 25)
        Me.TabAttachments.Name = "TabAttachments"
        Me.TabAttachments.Size = New System.Drawing.Size(932, 671)
        Me.TabAttachments.TabIndex = 9
        '
        'IDNumberLabel
        '
        IDNumberLabel.AutoSize = True
        IDNumberLabel.Text = "ID Number"
        IDNumberLabel.Location = New System.Drawing.Point(10, 13)
        IDNumberLabel.Name = "IDNumberLabel"
        IDNumberLabel.TabIndex = 0
        '
        'txtIDNumber
        '
        Me.txtIDNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "IDNumber", True))
        Me.txtIDNumber.Location = New System.Drawing.Point(125, 10)
        Me.txtIDNumber.Name = "txtIDNumber"
        Me.txtIDNumber.Size = New System.Drawing.Size(150, 23)
        Me.txtIDNumber.TabIndex = 1
        '
        'EditMemberNumber
        '
        Me.EditMemberNumber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EditMemberNumber.Image = Global.Data_Demon.My.Resources.Resources.Edit
        Me.EditMemberNumber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditMemberNumber.Location = New System.Drawing.Point(280, 10)
        Me.EditMemberNumber.Name = "EditMemberNumber"
        Me.EditMemberNumber.Size = New System.Drawing.Size(22, 22)
        Me.EditMemberNumber.TabIndex = 2
        Me.EditMemberNumber.TabStop = False
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Text = "Last Name"
        LastNameLabel.Location = New System.Drawing.Point(10, 40)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.TabIndex = 3
        '
        'txtLastName
        '
        Me.txtLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "LastName", True))
        Me.txtLastName.Location = New System.Drawing.Point(125, 37)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(175, 23)
        Me.txtLastName.TabIndex = 4
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Text = "First Name"
        FirstNameLabel.Location = New System.Drawing.Point(10, 67)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.TabIndex = 5
        '
        'txtFirstName
        '
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "FirstName", True))
        Me.txtFirstName.Location = New System.Drawing.Point(125, 64)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(175, 23)
        Me.txtFirstName.TabIndex = 6
        '
        'MILabel
        '
        MILabel.AutoSize = True
        MILabel.Text = "MI"
        MILabel.Location = New System.Drawing.Point(10, 94)
        MILabel.Name = "MILabel"
        MILabel.TabIndex = 7
        '
        'MITextBox
        '
        Me.MITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "MI", True))
        Me.MITextBox.Location = New System.Drawing.Point(125, 91)
        Me.MITextBox.Name = "MITextBox"
        Me.MITextBox.Size = New System.Drawing.Size(50, 23)
        Me.MITextBox.TabIndex = 8
        '
        'SuffixLabel
        '
        SuffixLabel.AutoSize = True
        SuffixLabel.Text = "Suffix"
        SuffixLabel.Location = New System.Drawing.Point(10, 121)
        SuffixLabel.Name = "SuffixLabel"
        SuffixLabel.TabIndex = 9
        '
        'SuffixComboBox
        '
        Me.SuffixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Suffix", True))
        Me.SuffixComboBox.Items.AddRange(New Object() {"Jr.", "Sr.", "II", "III", "IV"})
        Me.SuffixComboBox.Location = New System.Drawing.Point(125, 118)
        Me.SuffixComboBox.Name = "SuffixComboBox"
        Me.SuffixComboBox.Size = New System.Drawing.Size(80, 23)
        Me.SuffixComboBox.TabIndex = 10
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Text = "Address"
        AddressLabel.Location = New System.Drawing.Point(10, 148)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.TabIndex = 11
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(125, 145)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(80, 23)
        Me.AddressTextBox.TabIndex = 12
        '
        'StreetNameLabel
        '
        StreetNameLabel.AutoSize = True
        StreetNameLabel.Text = "Street Name"
        StreetNameLabel.Location = New System.Drawing.Point(10, 175)
        StreetNameLabel.Name = "StreetNameLabel"
        StreetNameLabel.TabIndex = 13
        '
        'Street_NameComboBox
        '
        Me.Street_NameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "StreetName", True))
        Me.Street_NameComboBox.Location = New System.Drawing.Point(125, 172)
        Me.Street_NameComboBox.Name = "Street_NameComboBox"
        Me.Street_NameComboBox.Size = New System.Drawing.Size(150, 23)
        Me.Street_NameComboBox.TabIndex = 14
        '
        'PicEditStreetList
        '
        Me.PicEditStreetList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditStreetList.Image = Global.Data_Demon.My.Resources.Resources.EditList
        Me.PicEditStreetList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStreetList.Location = New System.Drawing.Point(280, 172)
        Me.PicEditStreetList.Name = "PicEditStreetList"
        Me.PicEditStreetList.Size = New System.Drawing.Size(22, 22)
        Me.PicEditStreetList.TabIndex = 15
        Me.PicEditStreetList.TabStop = False
        '
        'StreetTypeLabel
        '
        StreetTypeLabel.AutoSize = True
        StreetTypeLabel.Text = "Street Type"
        StreetTypeLabel.Location = New System.Drawing.Point(10, 202)
        StreetTypeLabel.Name = "StreetTypeLabel"
        StreetTypeLabel.TabIndex = 16
        '
        'Street_TypeComboBox
        '
        Me.Street_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "StreetType", True))
        Me.Street_TypeComboBox.Items.AddRange(New Object() {"Ave", "Blvd", "Cir", "Ct", "Dr", "Hwy", "Ln", "Pkwy", "Pl", "Rd", "St", "Ter", "Way"})
        Me.Street_TypeComboBox.Location = New System.Drawing.Point(125, 199)
        Me.Street_TypeComboBox.Name = "Street_TypeComboBox"
        Me.Street_TypeComboBox.Size = New System.Drawing.Size(100, 23)
        Me.Street_TypeComboBox.TabIndex = 17
        '
        'RentalTypeLabel
        '
        RentalTypeLabel.AutoSize = True
        RentalTypeLabel.Text = "Rental Type"
        RentalTypeLabel.Location = New System.Drawing.Point(10, 229)
        RentalTypeLabel.Name = "RentalTypeLabel"
        RentalTypeLabel.TabIndex = 18
        '
        'Rental_TypeComboBox
        '
        Me.Rental_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "RentalType", True))
        Me.Rental_TypeComboBox.Items.AddRange(New Object() {"Apt", "Lot", "Suite", "Unit"})
        Me.Rental_TypeComboBox.Location = New System.Drawing.Point(125, 226)
        Me.Rental_TypeComboBox.Name = "Rental_TypeComboBox"
        Me.Rental_TypeComboBox.Size = New System.Drawing.Size(100, 23)
        Me.Rental_TypeComboBox.TabIndex = 19
        '
        'ApartmentLabel
        '
        ApartmentLabel.AutoSize = True
        ApartmentLabel.Text = "Apartment"
        ApartmentLabel.Location = New System.Drawing.Point(10, 256)
        ApartmentLabel.Name = "ApartmentLabel"
        ApartmentLabel.TabIndex = 20
        '
        'ApartmentTextBox
        '
        Me.ApartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Apartment", True))
        Me.ApartmentTextBox.Location = New System.Drawing.Point(125, 253)
        Me.ApartmentTextBox.Name = "ApartmentTextBox"
        Me.ApartmentTextBox.Size = New System.Drawing.Size(80, 23)
        Me.ApartmentTextBox.TabIndex = 21
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Text = "City"
        CityLabel.Location = New System.Drawing.Point(10, 283)
        CityLabel.Name = "CityLabel"
        CityLabel.TabIndex = 22
        '
        'CityComboBox
        '
        Me.CityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Town", True))
        Me.CityComboBox.Location = New System.Drawing.Point(125, 280)
        Me.CityComboBox.Name = "CityComboBox"
        Me.CityComboBox.Size = New System.Drawing.Size(150, 23)
        Me.CityComboBox.TabIndex = 23
        '
        'PicEditTownList
        '
        Me.PicEditTownList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditTownList.Image = Global.Data_Demon.My.Resources.Resources.EditList
        Me.PicEditTownList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditTownList.Location = New System.Drawing.Point(280, 280)
        Me.PicEditTownList.Name = "PicEditTownList"
        Me.PicEditTownList.Size = New System.Drawing.Size(22, 22)
        Me.PicEditTownList.TabIndex = 24
        Me.PicEditTownList.TabStop = False
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Text = "State"
        StateLabel.Location = New System.Drawing.Point(10, 310)
        StateLabel.Name = "StateLabel"
        StateLabel.TabIndex = 25
        '
        'StateComboBox
        '
        Me.StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "State", True))
        Me.StateComboBox.Location = New System.Drawing.Point(125, 307)
        Me.StateComboBox.Name = "StateComboBox"
        Me.StateComboBox.Size = New System.Drawing.Size(60, 23)
        Me.StateComboBox.TabIndex = 26
        '
        'ZipCodeLabel
        '
        ZipCodeLabel.AutoSize = True
        ZipCodeLabel.Text = "Zip Code"
        ZipCodeLabel.Location = New System.Drawing.Point(10, 337)
        ZipCodeLabel.Name = "ZipCodeLabel"
        ZipCodeLabel.TabIndex = 27
        '
        'ZipCodeComboBox
        '
        Me.ZipCodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "ZipCode", True))
        Me.ZipCodeComboBox.Location = New System.Drawing.Point(125, 334)
        Me.ZipCodeComboBox.Name = "ZipCodeComboBox"
        Me.ZipCodeComboBox.Size = New System.Drawing.Size(100, 23)
        Me.ZipCodeComboBox.TabIndex = 28
        '
        'PicEditZipCodeList
        '
        Me.PicEditZipCodeList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditZipCodeList.Image = Global.Data_Demon.My.Resources.Resources.EditList
        Me.PicEditZipCodeList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditZipCodeList.Location = New System.Drawing.Point(280, 334)
        Me.PicEditZipCodeList.Name = "PicEditZipCodeList"
        Me.PicEditZipCodeList.Size = New System.Drawing.Size(22, 22)
        Me.PicEditZipCodeList.TabIndex = 29
        Me.PicEditZipCodeList.TabStop = False
        '
        'SSNumberLabel
        '
        SSNumberLabel.AutoSize = True
        SSNumberLabel.Text = "SS Number"
        SSNumberLabel.Location = New System.Drawing.Point(10, 364)
        SSNumberLabel.Name = "SSNumberLabel"
        SSNumberLabel.TabIndex = 30
        '
        'SS_NubmerMaskedTextBox
        '
        Me.SS_NubmerMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "ssNubmer", True))
        Me.SS_NubmerMaskedTextBox.Mask = "000-00-0000"
        Me.SS_NubmerMaskedTextBox.Location = New System.Drawing.Point(125, 361)
        Me.SS_NubmerMaskedTextBox.Name = "SS_NubmerMaskedTextBox"
        Me.SS_NubmerMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SS_NubmerMaskedTextBox.TabIndex = 31
        '
        'HomePhoneLabel
        '
        HomePhoneLabel.AutoSize = True
        HomePhoneLabel.Text = "Home Phone"
        HomePhoneLabel.Location = New System.Drawing.Point(10, 391)
        HomePhoneLabel.Name = "HomePhoneLabel"
        HomePhoneLabel.TabIndex = 32
        '
        'Home_PhoneMaskedTextBox
        '
        Me.Home_PhoneMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "HomePhone", True))
        Me.Home_PhoneMaskedTextBox.Mask = "(999) 000-0000"
        Me.Home_PhoneMaskedTextBox.Location = New System.Drawing.Point(125, 388)
        Me.Home_PhoneMaskedTextBox.Name = "Home_PhoneMaskedTextBox"
        Me.Home_PhoneMaskedTextBox.Size = New System.Drawing.Size(110, 23)
        Me.Home_PhoneMaskedTextBox.TabIndex = 33
        '
        'WorkPhoneLabel
        '
        WorkPhoneLabel.AutoSize = True
        WorkPhoneLabel.Text = "Work Phone"
        WorkPhoneLabel.Location = New System.Drawing.Point(10, 418)
        WorkPhoneLabel.Name = "WorkPhoneLabel"
        WorkPhoneLabel.TabIndex = 34
        '
        'Work_PhoneMaskedTextBox
        '
        Me.Work_PhoneMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "WorkPhone", True))
        Me.Work_PhoneMaskedTextBox.Mask = "(999) 000-0000"
        Me.Work_PhoneMaskedTextBox.Location = New System.Drawing.Point(125, 415)
        Me.Work_PhoneMaskedTextBox.Name = "Work_PhoneMaskedTextBox"
        Me.Work_PhoneMaskedTextBox.Size = New System.Drawing.Size(110, 23)
        Me.Work_PhoneMaskedTextBox.TabIndex = 35
        '
        'CellPhoneLabel
        '
        CellPhoneLabel.AutoSize = True
        CellPhoneLabel.Text = "Cell Phone"
        CellPhoneLabel.Location = New System.Drawing.Point(10, 445)
        CellPhoneLabel.Name = "CellPhoneLabel"
        CellPhoneLabel.TabIndex = 36
        '
        'Cell_PhoneMaskedTextBox
        '
        Me.Cell_PhoneMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "CellPhone", True))
        Me.Cell_PhoneMaskedTextBox.Mask = "(999) 000-0000"
        Me.Cell_PhoneMaskedTextBox.Location = New System.Drawing.Point(125, 442)
        Me.Cell_PhoneMaskedTextBox.Name = "Cell_PhoneMaskedTextBox"
        Me.Cell_PhoneMaskedTextBox.Size = New System.Drawing.Size(110, 23)
        Me.Cell_PhoneMaskedTextBox.TabIndex = 37
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Text = "E-mail"
        EmailLabel.Location = New System.Drawing.Point(10, 472)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.TabIndex = 38
        '
        'MemberEmailAddress
        '
        Me.MemberEmailAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "EmailAddress", True))
        Me.MemberEmailAddress.Location = New System.Drawing.Point(125, 469)
        Me.MemberEmailAddress.Name = "MemberEmailAddress"
        Me.MemberEmailAddress.Size = New System.Drawing.Size(175, 23)
        Me.MemberEmailAddress.TabIndex = 39
        '
        'DateofBirthLabel
        '
        DateofBirthLabel.AutoSize = True
        DateofBirthLabel.Text = "Date of Birth"
        DateofBirthLabel.Location = New System.Drawing.Point(10, 499)
        DateofBirthLabel.Name = "DateofBirthLabel"
        DateofBirthLabel.TabIndex = 40
        '
        'DateOfBirth
        '
        Me.DateOfBirth.DataBindings.Add("Value", Me.MemberInformationBindingSource, "DateOfBirth", True)
        Me.DateOfBirth.CustomFormat = "MM/dd/yyyy"
        Me.DateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateOfBirth.Location = New System.Drawing.Point(125, 496)
        Me.DateOfBirth.Name = "DateOfBirth"
        Me.DateOfBirth.Size = New System.Drawing.Size(120, 23)
        Me.DateOfBirth.TabIndex = 41
        '
        'HireDateLabel
        '
        HireDateLabel.AutoSize = True
        HireDateLabel.Text = "Hire Date"
        HireDateLabel.Location = New System.Drawing.Point(10, 526)
        HireDateLabel.Name = "HireDateLabel"
        HireDateLabel.TabIndex = 42
        '
        'HireDate
        '
        Me.HireDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "HireDate", True)
        Me.HireDate.CustomFormat = "MM/dd/yyyy"
        Me.HireDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HireDate.Location = New System.Drawing.Point(125, 523)
        Me.HireDate.Name = "HireDate"
        Me.HireDate.Size = New System.Drawing.Size(120, 23)
        Me.HireDate.TabIndex = 43
        '
        'RetireDateLabel
        '
        RetireDateLabel.AutoSize = True
        RetireDateLabel.Text = "Retire Date"
        RetireDateLabel.Location = New System.Drawing.Point(10, 553)
        RetireDateLabel.Name = "RetireDateLabel"
        RetireDateLabel.TabIndex = 44
        '
        'RetireDate
        '
        Me.RetireDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "RetireDate", True)
        Me.RetireDate.CustomFormat = "MM/dd/yyyy"
        Me.RetireDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.RetireDate.Location = New System.Drawing.Point(125, 550)
        Me.RetireDate.Name = "RetireDate"
        Me.RetireDate.Size = New System.Drawing.Size(120, 23)
        Me.RetireDate.TabIndex = 45
        '
        'DeleteRetireDate
        '
        Me.DeleteRetireDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteRetireDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteRetireDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteRetireDate.Location = New System.Drawing.Point(250, 550)
        Me.DeleteRetireDate.Name = "DeleteRetireDate"
        Me.DeleteRetireDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteRetireDate.TabIndex = 46
        Me.DeleteRetireDate.TabStop = False
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Text = "Status"
        StatusLabel.Location = New System.Drawing.Point(10, 580)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.TabIndex = 47
        '
        'MemberStatusComboBox
        '
        Me.MemberStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Status", True))
        Me.MemberStatusComboBox.Items.AddRange(New Object() {"Active", "Inactive", "Probationary", "Social", "Career", "Mutual Aid", "Support Staff", "Associate", "Retired", "Resigned", "Deceased", "Terminated"})
        Me.MemberStatusComboBox.Location = New System.Drawing.Point(125, 577)
        Me.MemberStatusComboBox.Name = "MemberStatusComboBox"
        Me.MemberStatusComboBox.Size = New System.Drawing.Size(150, 23)
        Me.MemberStatusComboBox.TabIndex = 48
        '
        'StationLabel
        '
        StationLabel.AutoSize = True
        StationLabel.Text = "Station"
        StationLabel.Location = New System.Drawing.Point(320, 13)
        StationLabel.Name = "StationLabel"
        StationLabel.TabIndex = 49
        '
        'StationComboBox
        '
        Me.StationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Station", True))
        Me.StationComboBox.Location = New System.Drawing.Point(450, 10)
        Me.StationComboBox.Name = "StationComboBox"
        Me.StationComboBox.Size = New System.Drawing.Size(150, 23)
        Me.StationComboBox.TabIndex = 50
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditStationList.Image = Global.Data_Demon.My.Resources.Resources.EditList
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.Location = New System.Drawing.Point(605, 10)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(22, 22)
        Me.PicEditStationList.TabIndex = 51
        Me.PicEditStationList.TabStop = False
        '
        'RankLabel
        '
        RankLabel.AutoSize = True
        RankLabel.Text = "Rank"
        RankLabel.Location = New System.Drawing.Point(320, 40)
        RankLabel.Name = "RankLabel"
        RankLabel.TabIndex = 52
        '
        'RankComboBox
        '
        Me.RankComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Rank", True))
        Me.RankComboBox.Location = New System.Drawing.Point(450, 37)
        Me.RankComboBox.Name = "RankComboBox"
        Me.RankComboBox.Size = New System.Drawing.Size(150, 23)
        Me.RankComboBox.TabIndex = 53
        '
        'RankListPic
        '
        Me.RankListPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RankListPic.Image = Global.Data_Demon.My.Resources.Resources.EditList
        Me.RankListPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RankListPic.Location = New System.Drawing.Point(605, 37)
        Me.RankListPic.Name = "RankListPic"
        Me.RankListPic.Size = New System.Drawing.Size(22, 22)
        Me.RankListPic.TabIndex = 54
        Me.RankListPic.TabStop = False
        '
        'HazMatLevelLabel
        '
        HazMatLevelLabel.AutoSize = True
        HazMatLevelLabel.Text = "Haz-Mat Level"
        HazMatLevelLabel.Location = New System.Drawing.Point(320, 67)
        HazMatLevelLabel.Name = "HazMatLevelLabel"
        HazMatLevelLabel.TabIndex = 55
        '
        'HAZ_MAT_LevelComboBox
        '
        Me.HAZ_MAT_LevelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "HazMatLevel", True))
        Me.HAZ_MAT_LevelComboBox.Location = New System.Drawing.Point(450, 64)
        Me.HAZ_MAT_LevelComboBox.Name = "HAZ_MAT_LevelComboBox"
        Me.HAZ_MAT_LevelComboBox.Size = New System.Drawing.Size(150, 23)
        Me.HAZ_MAT_LevelComboBox.TabIndex = 56
        '
        'HazmatListPic
        '
        Me.HazmatListPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HazmatListPic.Image = Global.Data_Demon.My.Resources.Resources.EditList
        Me.HazmatListPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HazmatListPic.Location = New System.Drawing.Point(605, 64)
        Me.HazmatListPic.Name = "HazmatListPic"
        Me.HazmatListPic.Size = New System.Drawing.Size(22, 22)
        Me.HazmatListPic.TabIndex = 57
        Me.HazmatListPic.TabStop = False
        '
        'BadgeNumberLabel
        '
        BadgeNumberLabel.AutoSize = True
        BadgeNumberLabel.Text = "Badge Number"
        BadgeNumberLabel.Location = New System.Drawing.Point(320, 94)
        BadgeNumberLabel.Name = "BadgeNumberLabel"
        BadgeNumberLabel.TabIndex = 58
        '
        'Badge_NumberTextBox
        '
        Me.Badge_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "BadgeNumber", True))
        Me.Badge_NumberTextBox.Location = New System.Drawing.Point(450, 91)
        Me.Badge_NumberTextBox.Name = "Badge_NumberTextBox"
        Me.Badge_NumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Badge_NumberTextBox.TabIndex = 59
        '
        'KeyNumberLabel
        '
        KeyNumberLabel.AutoSize = True
        KeyNumberLabel.Text = "Key Number"
        KeyNumberLabel.Location = New System.Drawing.Point(320, 121)
        KeyNumberLabel.Name = "KeyNumberLabel"
        KeyNumberLabel.TabIndex = 60
        '
        'Key_NumberTextBox
        '
        Me.Key_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "KeyNumber", True))
        Me.Key_NumberTextBox.Location = New System.Drawing.Point(450, 118)
        Me.Key_NumberTextBox.Name = "Key_NumberTextBox"
        Me.Key_NumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Key_NumberTextBox.TabIndex = 61
        '
        'BadgeColorLabel
        '
        BadgeColorLabel.AutoSize = True
        BadgeColorLabel.Text = "Badge Color"
        BadgeColorLabel.Location = New System.Drawing.Point(320, 148)
        BadgeColorLabel.Name = "BadgeColorLabel"
        BadgeColorLabel.TabIndex = 62
        '
        'BadgeColorComboBox
        '
        Me.BadgeColorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "BadgeColor", True))
        Me.BadgeColorComboBox.Items.AddRange(New Object() {"Red", "Blue", "Green", "Orange", "Black", "Pink"})
        Me.BadgeColorComboBox.Location = New System.Drawing.Point(450, 145)
        Me.BadgeColorComboBox.Name = "BadgeColorComboBox"
        Me.BadgeColorComboBox.Size = New System.Drawing.Size(100, 23)
        Me.BadgeColorComboBox.TabIndex = 63
        '
        'EmergencyContactLabel
        '
        EmergencyContactLabel.AutoSize = True
        EmergencyContactLabel.Text = "Emergency Contact"
        EmergencyContactLabel.Location = New System.Drawing.Point(320, 175)
        EmergencyContactLabel.Name = "EmergencyContactLabel"
        EmergencyContactLabel.TabIndex = 64
        '
        'Emergency_ContactTextBox
        '
        Me.Emergency_ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "EmergencyContact", True))
        Me.Emergency_ContactTextBox.Location = New System.Drawing.Point(450, 172)
        Me.Emergency_ContactTextBox.Name = "Emergency_ContactTextBox"
        Me.Emergency_ContactTextBox.Size = New System.Drawing.Size(175, 23)
        Me.Emergency_ContactTextBox.TabIndex = 65
        '
        'EmergencyPhoneLabel
        '
        EmergencyPhoneLabel.AutoSize = True
        EmergencyPhoneLabel.Text = "Emergency Phone"
        EmergencyPhoneLabel.Location = New System.Drawing.Point(320, 202)
        EmergencyPhoneLabel.Name = "EmergencyPhoneLabel"
        EmergencyPhoneLabel.TabIndex = 66
        '
        'Emergency_PhoneMaskedTextBox
        '
        Me.Emergency_PhoneMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "EmergencyPhone", True))
        Me.Emergency_PhoneMaskedTextBox.Mask = "(999) 000-0000"
        Me.Emergency_PhoneMaskedTextBox.Location = New System.Drawing.Point(450, 199)
        Me.Emergency_PhoneMaskedTextBox.Name = "Emergency_PhoneMaskedTextBox"
        Me.Emergency_PhoneMaskedTextBox.Size = New System.Drawing.Size(110, 23)
        Me.Emergency_PhoneMaskedTextBox.TabIndex = 67
        '
        'RelationshipLabel
        '
        RelationshipLabel.AutoSize = True
        RelationshipLabel.Text = "Relationship"
        RelationshipLabel.Location = New System.Drawing.Point(320, 229)
        RelationshipLabel.Name = "RelationshipLabel"
        RelationshipLabel.TabIndex = 68
        '
        'RelationshipComboBox
        '
        Me.RelationshipComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Relationship", True))
        Me.RelationshipComboBox.Items.AddRange(New Object() {"Spouse", "Parent", "Child", "Sibling", "Friend", "Other"})
        Me.RelationshipComboBox.Location = New System.Drawing.Point(450, 226)
        Me.RelationshipComboBox.Name = "RelationshipComboBox"
        Me.RelationshipComboBox.Size = New System.Drawing.Size(120, 23)
        Me.RelationshipComboBox.TabIndex = 69
        '
        'LicenceNumberLabel
        '
        LicenceNumberLabel.AutoSize = True
        LicenceNumberLabel.Text = "Licence Number"
        LicenceNumberLabel.Location = New System.Drawing.Point(320, 256)
        LicenceNumberLabel.Name = "LicenceNumberLabel"
        LicenceNumberLabel.TabIndex = 70
        '
        'Drivers_Licence_NumberTextBox
        '
        Me.Drivers_Licence_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "DriversLicenceNumber", True))
        Me.Drivers_Licence_NumberTextBox.Location = New System.Drawing.Point(450, 253)
        Me.Drivers_Licence_NumberTextBox.Name = "Drivers_Licence_NumberTextBox"
        Me.Drivers_Licence_NumberTextBox.Size = New System.Drawing.Size(130, 23)
        Me.Drivers_Licence_NumberTextBox.TabIndex = 71
        '
        'LicenceClassLabel
        '
        LicenceClassLabel.AutoSize = True
        LicenceClassLabel.Text = "Licence Class"
        LicenceClassLabel.Location = New System.Drawing.Point(320, 283)
        LicenceClassLabel.Name = "LicenceClassLabel"
        LicenceClassLabel.TabIndex = 72
        '
        'Drivers_Licence_ClassTextBox
        '
        Me.Drivers_Licence_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "DriversLicenceClass", True))
        Me.Drivers_Licence_ClassTextBox.Location = New System.Drawing.Point(450, 280)
        Me.Drivers_Licence_ClassTextBox.Name = "Drivers_Licence_ClassTextBox"
        Me.Drivers_Licence_ClassTextBox.Size = New System.Drawing.Size(50, 23)
        Me.Drivers_Licence_ClassTextBox.TabIndex = 73
        '
        'LicenceExpiresLabel
        '
        LicenceExpiresLabel.AutoSize = True
        LicenceExpiresLabel.Text = "Licence Expires"
        LicenceExpiresLabel.Location = New System.Drawing.Point(320, 310)
        LicenceExpiresLabel.Name = "LicenceExpiresLabel"
        LicenceExpiresLabel.TabIndex = 74
        '
        'DriversLicenceExpDate
        '
        Me.DriversLicenceExpDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "DriversLicenceExpDate", True)
        Me.DriversLicenceExpDate.CustomFormat = "MM/dd/yyyy"
        Me.DriversLicenceExpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DriversLicenceExpDate.Location = New System.Drawing.Point(450, 307)
        Me.DriversLicenceExpDate.Name = "DriversLicenceExpDate"
        Me.DriversLicenceExpDate.Size = New System.Drawing.Size(120, 23)
        Me.DriversLicenceExpDate.TabIndex = 75
        '
        'StateEMSIDLabel
        '
        StateEMSIDLabel.AutoSize = True
        StateEMSIDLabel.Text = "State EMS ID"
        StateEMSIDLabel.Location = New System.Drawing.Point(320, 337)
        StateEMSIDLabel.Name = "StateEMSIDLabel"
        StateEMSIDLabel.TabIndex = 76
        '
        'State_EMS_ID_NumberTextBox
        '
        Me.State_EMS_ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "StateEMSIdNumber", True))
        Me.State_EMS_ID_NumberTextBox.Location = New System.Drawing.Point(450, 334)
        Me.State_EMS_ID_NumberTextBox.Name = "State_EMS_ID_NumberTextBox"
        Me.State_EMS_ID_NumberTextBox.Size = New System.Drawing.Size(130, 23)
        Me.State_EMS_ID_NumberTextBox.TabIndex = 77
        '
        'StateFireIDLabel
        '
        StateFireIDLabel.AutoSize = True
        StateFireIDLabel.Text = "State Fire ID"
        StateFireIDLabel.Location = New System.Drawing.Point(320, 364)
        StateFireIDLabel.Name = "StateFireIDLabel"
        StateFireIDLabel.TabIndex = 78
        '
        'State_Fire_ID_NumberTextBox
        '
        Me.State_Fire_ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "StateFireIDNumber", True))
        Me.State_Fire_ID_NumberTextBox.Location = New System.Drawing.Point(450, 361)
        Me.State_Fire_ID_NumberTextBox.Name = "State_Fire_ID_NumberTextBox"
        Me.State_Fire_ID_NumberTextBox.Size = New System.Drawing.Size(130, 23)
        Me.State_Fire_ID_NumberTextBox.TabIndex = 79
        '
        'NationalFireIDLabel
        '
        NationalFireIDLabel.AutoSize = True
        NationalFireIDLabel.Text = "National Fire ID"
        NationalFireIDLabel.Location = New System.Drawing.Point(320, 391)
        NationalFireIDLabel.Name = "NationalFireIDLabel"
        NationalFireIDLabel.TabIndex = 80
        '
        'National_Fire_ID_NumberTextBox
        '
        Me.National_Fire_ID_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "NationalFireIdNumber", True))
        Me.National_Fire_ID_NumberTextBox.Location = New System.Drawing.Point(450, 388)
        Me.National_Fire_ID_NumberTextBox.Name = "National_Fire_ID_NumberTextBox"
        Me.National_Fire_ID_NumberTextBox.Size = New System.Drawing.Size(130, 23)
        Me.National_Fire_ID_NumberTextBox.TabIndex = 81
        '
        'FEMASIDLabel
        '
        FEMASIDLabel.AutoSize = True
        FEMASIDLabel.Text = "FEMA SID"
        FEMASIDLabel.Location = New System.Drawing.Point(320, 418)
        FEMASIDLabel.Name = "FEMASIDLabel"
        FEMASIDLabel.TabIndex = 82
        '
        'FemaTextBox
        '
        Me.FemaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "FemaSidNumber", True))
        Me.FemaTextBox.Location = New System.Drawing.Point(450, 415)
        Me.FemaTextBox.Name = "FemaTextBox"
        Me.FemaTextBox.Size = New System.Drawing.Size(130, 23)
        Me.FemaTextBox.TabIndex = 83
        '
        'EMSExpiresLabel
        '
        EMSExpiresLabel.AutoSize = True
        EMSExpiresLabel.Text = "EMS Expires"
        EMSExpiresLabel.Location = New System.Drawing.Point(320, 445)
        EMSExpiresLabel.Name = "EMSExpiresLabel"
        EMSExpiresLabel.TabIndex = 84
        '
        'EMSExpDate
        '
        Me.EMSExpDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "EMSExpDate", True)
        Me.EMSExpDate.CustomFormat = "MM/dd/yyyy"
        Me.EMSExpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EMSExpDate.Location = New System.Drawing.Point(450, 442)
        Me.EMSExpDate.Name = "EMSExpDate"
        Me.EMSExpDate.Size = New System.Drawing.Size(120, 23)
        Me.EMSExpDate.TabIndex = 85
        '
        'DeleteEMSExpDate
        '
        Me.DeleteEMSExpDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteEMSExpDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteEMSExpDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteEMSExpDate.Location = New System.Drawing.Point(575, 442)
        Me.DeleteEMSExpDate.Name = "DeleteEMSExpDate"
        Me.DeleteEMSExpDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteEMSExpDate.TabIndex = 86
        Me.DeleteEMSExpDate.TabStop = False
        '
        'CPRExpiresLabel
        '
        CPRExpiresLabel.AutoSize = True
        CPRExpiresLabel.Text = "CPR Expires"
        CPRExpiresLabel.Location = New System.Drawing.Point(320, 472)
        CPRExpiresLabel.Name = "CPRExpiresLabel"
        CPRExpiresLabel.TabIndex = 87
        '
        'CPRExpDate
        '
        Me.CPRExpDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "CPRExpDate", True)
        Me.CPRExpDate.CustomFormat = "MM/dd/yyyy"
        Me.CPRExpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CPRExpDate.Location = New System.Drawing.Point(450, 469)
        Me.CPRExpDate.Name = "CPRExpDate"
        Me.CPRExpDate.Size = New System.Drawing.Size(120, 23)
        Me.CPRExpDate.TabIndex = 88
        '
        'DeleteCPRExpDate
        '
        Me.DeleteCPRExpDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteCPRExpDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteCPRExpDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteCPRExpDate.Location = New System.Drawing.Point(575, 469)
        Me.DeleteCPRExpDate.Name = "DeleteCPRExpDate"
        Me.DeleteCPRExpDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteCPRExpDate.TabIndex = 89
        Me.DeleteCPRExpDate.TabStop = False
        '
        'FirstAidExpiresLabel
        '
        FirstAidExpiresLabel.AutoSize = True
        FirstAidExpiresLabel.Text = "First Aid Expires"
        FirstAidExpiresLabel.Location = New System.Drawing.Point(320, 499)
        FirstAidExpiresLabel.Name = "FirstAidExpiresLabel"
        FirstAidExpiresLabel.TabIndex = 90
        '
        'FirstAidExpDate
        '
        Me.FirstAidExpDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "FirstAidExpDate", True)
        Me.FirstAidExpDate.CustomFormat = "MM/dd/yyyy"
        Me.FirstAidExpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FirstAidExpDate.Location = New System.Drawing.Point(450, 496)
        Me.FirstAidExpDate.Name = "FirstAidExpDate"
        Me.FirstAidExpDate.Size = New System.Drawing.Size(120, 23)
        Me.FirstAidExpDate.TabIndex = 91
        '
        'DeleteFirstAidExpDate
        '
        Me.DeleteFirstAidExpDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteFirstAidExpDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteFirstAidExpDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteFirstAidExpDate.Location = New System.Drawing.Point(575, 496)
        Me.DeleteFirstAidExpDate.Name = "DeleteFirstAidExpDate"
        Me.DeleteFirstAidExpDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteFirstAidExpDate.TabIndex = 92
        Me.DeleteFirstAidExpDate.TabStop = False
        '
        'InteriorStartLabel
        '
        InteriorStartLabel.AutoSize = True
        InteriorStartLabel.Text = "Interior Start"
        InteriorStartLabel.Location = New System.Drawing.Point(320, 526)
        InteriorStartLabel.Name = "InteriorStartLabel"
        InteriorStartLabel.TabIndex = 93
        '
        'InteriorStartDate
        '
        Me.InteriorStartDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "InteriorDutyStartDate", True)
        Me.InteriorStartDate.CustomFormat = "MM/dd/yyyy"
        Me.InteriorStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.InteriorStartDate.Location = New System.Drawing.Point(450, 523)
        Me.InteriorStartDate.Name = "InteriorStartDate"
        Me.InteriorStartDate.Size = New System.Drawing.Size(120, 23)
        Me.InteriorStartDate.TabIndex = 94
        '
        'DeleteInteriorStartDate
        '
        Me.DeleteInteriorStartDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteInteriorStartDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteInteriorStartDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteInteriorStartDate.Location = New System.Drawing.Point(575, 523)
        Me.DeleteInteriorStartDate.Name = "DeleteInteriorStartDate"
        Me.DeleteInteriorStartDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteInteriorStartDate.TabIndex = 95
        Me.DeleteInteriorStartDate.TabStop = False
        '
        'InteriorEndLabel
        '
        InteriorEndLabel.AutoSize = True
        InteriorEndLabel.Text = "Interior End"
        InteriorEndLabel.Location = New System.Drawing.Point(320, 553)
        InteriorEndLabel.Name = "InteriorEndLabel"
        InteriorEndLabel.TabIndex = 96
        '
        'InteriorEndDate
        '
        Me.InteriorEndDate.DataBindings.Add("Value", Me.MemberInformationBindingSource, "InteriorDutyStopDate", True)
        Me.InteriorEndDate.CustomFormat = "MM/dd/yyyy"
        Me.InteriorEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.InteriorEndDate.Location = New System.Drawing.Point(450, 550)
        Me.InteriorEndDate.Name = "InteriorEndDate"
        Me.InteriorEndDate.Size = New System.Drawing.Size(120, 23)
        Me.InteriorEndDate.TabIndex = 97
        '
        'DeleteInteriorEndDate
        '
        Me.DeleteInteriorEndDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteInteriorEndDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteInteriorEndDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteInteriorEndDate.Location = New System.Drawing.Point(575, 550)
        Me.DeleteInteriorEndDate.Name = "DeleteInteriorEndDate"
        Me.DeleteInteriorEndDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteInteriorEndDate.TabIndex = 98
        Me.DeleteInteriorEndDate.TabStop = False
        '
        'LastMaskFitTestLabel
        '
        LastMaskFitTestLabel.AutoSize = True
        LastMaskFitTestLabel.Text = "Last Mask Fit Test"
        LastMaskFitTestLabel.Location = New System.Drawing.Point(320, 580)
        LastMaskFitTestLabel.Name = "LastMaskFitTestLabel"
        LastMaskFitTestLabel.TabIndex = 99
        '
        'LastMaskFitTestDate2
        '
        Me.LastMaskFitTestDate2.DataBindings.Add("Value", Me.MemberInformationBindingSource, "LastMaskFitTest", True)
        Me.LastMaskFitTestDate2.CustomFormat = "MM/dd/yyyy"
        Me.LastMaskFitTestDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.LastMaskFitTestDate2.Location = New System.Drawing.Point(450, 577)
        Me.LastMaskFitTestDate2.Name = "LastMaskFitTestDate2"
        Me.LastMaskFitTestDate2.Size = New System.Drawing.Size(120, 23)
        Me.LastMaskFitTestDate2.TabIndex = 100
        '
        'DeleteLastMaskFitTestDate
        '
        Me.DeleteLastMaskFitTestDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteLastMaskFitTestDate.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.DeleteLastMaskFitTestDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteLastMaskFitTestDate.Location = New System.Drawing.Point(575, 577)
        Me.DeleteLastMaskFitTestDate.Name = "DeleteLastMaskFitTestDate"
        Me.DeleteLastMaskFitTestDate.Size = New System.Drawing.Size(22, 22)
        Me.DeleteLastMaskFitTestDate.TabIndex = 101
        Me.DeleteLastMaskFitTestDate.TabStop = False
        '
        'PicMember
        '
        Me.PicMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicMember.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMember.Location = New System.Drawing.Point(640, 10)
        Me.PicMember.Name = "PicMember"
        Me.PicMember.Size = New System.Drawing.Size(150, 180)
        Me.PicMember.TabIndex = 102
        '
        'PhotoButton
        '
        Me.PhotoButton.Text = "Photo"
        Me.PhotoButton.UseVisualStyleBackColor = True
        Me.PhotoButton.Location = New System.Drawing.Point(800, 10)
        Me.PhotoButton.Name = "PhotoButton"
        Me.PhotoButton.Size = New System.Drawing.Size(90, 27)
        Me.PhotoButton.TabIndex = 103
        '
        'ID_Pic
        '
        Me.ID_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ID_Pic.Image = Global.Data_Demon.My.Resources.Resources.ID_Badge2
        Me.ID_Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ID_Pic.Location = New System.Drawing.Point(895, 190)
        Me.ID_Pic.Name = "ID_Pic"
        Me.ID_Pic.Size = New System.Drawing.Size(32, 32)
        Me.ID_Pic.TabIndex = 104
        Me.ID_Pic.TabStop = False
        '
        'lblCardNumber
        '
        Me.lblCardNumber.AutoSize = True
        Me.lblCardNumber.Text = "Card Number"
        Me.lblCardNumber.Location = New System.Drawing.Point(640, 200)
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.TabIndex = 105
        '
        'CardNumberTextBox
        '
        Me.CardNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "CardNumber", True))
        Me.CardNumberTextBox.ReadOnly = True
        Me.CardNumberTextBox.Location = New System.Drawing.Point(730, 197)
        Me.CardNumberTextBox.Name = "CardNumberTextBox"
        Me.CardNumberTextBox.Size = New System.Drawing.Size(150, 23)
        Me.CardNumberTextBox.TabIndex = 106
        '
        'EnroleButton
        '
        Me.EnroleButton.Text = "Enroll Card"
        Me.EnroleButton.UseVisualStyleBackColor = True
        Me.EnroleButton.Location = New System.Drawing.Point(640, 225)
        Me.EnroleButton.Name = "EnroleButton"
        Me.EnroleButton.Size = New System.Drawing.Size(90, 27)
        Me.EnroleButton.TabIndex = 107
        '
        'DeleteCredentialButton
        '
        Me.DeleteCredentialButton.Text = "Delete Card"
        Me.DeleteCredentialButton.UseVisualStyleBackColor = True
        Me.DeleteCredentialButton.Location = New System.Drawing.Point(740, 225)
        Me.DeleteCredentialButton.Name = "DeleteCredentialButton"
        Me.DeleteCredentialButton.Size = New System.Drawing.Size(110, 27)
        Me.DeleteCredentialButton.TabIndex = 108
        '
        'FirefighterCheckBox
        '
        Me.FirefighterCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "Firefighter", True)
        Me.FirefighterCheckBox.Text = "Firefighter"
        Me.FirefighterCheckBox.UseVisualStyleBackColor = True
        Me.FirefighterCheckBox.Location = New System.Drawing.Point(640, 265)
        Me.FirefighterCheckBox.Name = "FirefighterCheckBox"
        Me.FirefighterCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.FirefighterCheckBox.TabIndex = 109
        '
        'Interior_FirefighterCheckBox
        '
        Me.Interior_FirefighterCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "InteriorFirefighter", True)
        Me.Interior_FirefighterCheckBox.Text = "Interior Firefighter"
        Me.Interior_FirefighterCheckBox.UseVisualStyleBackColor = True
        Me.Interior_FirefighterCheckBox.Location = New System.Drawing.Point(640, 289)
        Me.Interior_FirefighterCheckBox.Name = "Interior_FirefighterCheckBox"
        Me.Interior_FirefighterCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Interior_FirefighterCheckBox.TabIndex = 110
        '
        'CFRCheckBox
        '
        Me.CFRCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "CFR", True)
        Me.CFRCheckBox.Text = "CFR"
        Me.CFRCheckBox.UseVisualStyleBackColor = True
        Me.CFRCheckBox.Location = New System.Drawing.Point(640, 313)
        Me.CFRCheckBox.Name = "CFRCheckBox"
        Me.CFRCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.CFRCheckBox.TabIndex = 111
        '
        'EMTCheckBox
        '
        Me.EMTCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "EMT", True)
        Me.EMTCheckBox.Text = "EMT"
        Me.EMTCheckBox.UseVisualStyleBackColor = True
        Me.EMTCheckBox.Location = New System.Drawing.Point(640, 337)
        Me.EMTCheckBox.Name = "EMTCheckBox"
        Me.EMTCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.EMTCheckBox.TabIndex = 112
        '
        'ParamedicCheckBox
        '
        Me.ParamedicCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "Paramedic", True)
        Me.ParamedicCheckBox.Text = "Paramedic"
        Me.ParamedicCheckBox.UseVisualStyleBackColor = True
        Me.ParamedicCheckBox.Location = New System.Drawing.Point(640, 361)
        Me.ParamedicCheckBox.Name = "ParamedicCheckBox"
        Me.ParamedicCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.ParamedicCheckBox.TabIndex = 113
        '
        'DriverCheckBox
        '
        Me.DriverCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "Driver", True)
        Me.DriverCheckBox.Text = "Driver"
        Me.DriverCheckBox.UseVisualStyleBackColor = True
        Me.DriverCheckBox.Location = New System.Drawing.Point(640, 385)
        Me.DriverCheckBox.Name = "DriverCheckBox"
        Me.DriverCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.DriverCheckBox.TabIndex = 114
        '
        'Fire_PoliceCheckBox
        '
        Me.Fire_PoliceCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "FirePolice", True)
        Me.Fire_PoliceCheckBox.Text = "Fire Police"
        Me.Fire_PoliceCheckBox.UseVisualStyleBackColor = True
        Me.Fire_PoliceCheckBox.Location = New System.Drawing.Point(640, 409)
        Me.Fire_PoliceCheckBox.Name = "Fire_PoliceCheckBox"
        Me.Fire_PoliceCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Fire_PoliceCheckBox.TabIndex = 115
        '
        'Life_MemberCheckBox
        '
        Me.Life_MemberCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "LifeMember", True)
        Me.Life_MemberCheckBox.Text = "Life Member"
        Me.Life_MemberCheckBox.UseVisualStyleBackColor = True
        Me.Life_MemberCheckBox.Location = New System.Drawing.Point(640, 433)
        Me.Life_MemberCheckBox.Name = "Life_MemberCheckBox"
        Me.Life_MemberCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Life_MemberCheckBox.TabIndex = 116
        '
        'Support_StaffCheckBox
        '
        Me.Support_StaffCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "SupportStaff", True)
        Me.Support_StaffCheckBox.Text = "Support Staff"
        Me.Support_StaffCheckBox.UseVisualStyleBackColor = True
        Me.Support_StaffCheckBox.Location = New System.Drawing.Point(640, 457)
        Me.Support_StaffCheckBox.Name = "Support_StaffCheckBox"
        Me.Support_StaffCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Support_StaffCheckBox.TabIndex = 117
        '
        'Junior_ExplorerCheckBox
        '
        Me.Junior_ExplorerCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "JuniorExplorer", True)
        Me.Junior_ExplorerCheckBox.Text = "Junior Explorer"
        Me.Junior_ExplorerCheckBox.UseVisualStyleBackColor = True
        Me.Junior_ExplorerCheckBox.Location = New System.Drawing.Point(640, 481)
        Me.Junior_ExplorerCheckBox.Name = "Junior_ExplorerCheckBox"
        Me.Junior_ExplorerCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Junior_ExplorerCheckBox.TabIndex = 118
        '
        'Student_Bunk_inCheckBox
        '
        Me.Student_Bunk_inCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "StudentBunkIn", True)
        Me.Student_Bunk_inCheckBox.Text = "Student Bunk-in"
        Me.Student_Bunk_inCheckBox.UseVisualStyleBackColor = True
        Me.Student_Bunk_inCheckBox.Location = New System.Drawing.Point(780, 265)
        Me.Student_Bunk_inCheckBox.Name = "Student_Bunk_inCheckBox"
        Me.Student_Bunk_inCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Student_Bunk_inCheckBox.TabIndex = 119
        '
        'Training_OfficerCheckBox
        '
        Me.Training_OfficerCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "TrainingOfficer", True)
        Me.Training_OfficerCheckBox.Text = "Training Officer"
        Me.Training_OfficerCheckBox.UseVisualStyleBackColor = True
        Me.Training_OfficerCheckBox.Location = New System.Drawing.Point(780, 289)
        Me.Training_OfficerCheckBox.Name = "Training_OfficerCheckBox"
        Me.Training_OfficerCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Training_OfficerCheckBox.TabIndex = 120
        '
        'Safety_OfficerCheckBox
        '
        Me.Safety_OfficerCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "SafetyOfficer", True)
        Me.Safety_OfficerCheckBox.Text = "Safety Officer"
        Me.Safety_OfficerCheckBox.UseVisualStyleBackColor = True
        Me.Safety_OfficerCheckBox.Location = New System.Drawing.Point(780, 313)
        Me.Safety_OfficerCheckBox.Name = "Safety_OfficerCheckBox"
        Me.Safety_OfficerCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Safety_OfficerCheckBox.TabIndex = 121
        '
        'FireCoordinatorsCheckBox
        '
        Me.FireCoordinatorsCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "FireCoordinator", True)
        Me.FireCoordinatorsCheckBox.Text = "Fire Coordinator"
        Me.FireCoordinatorsCheckBox.UseVisualStyleBackColor = True
        Me.FireCoordinatorsCheckBox.Location = New System.Drawing.Point(780, 337)
        Me.FireCoordinatorsCheckBox.Name = "FireCoordinatorsCheckBox"
        Me.FireCoordinatorsCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.FireCoordinatorsCheckBox.TabIndex = 122
        '
        'FireInvestigationTeamCheckBox
        '
        Me.FireInvestigationTeamCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "FireInvestigationTeam", True)
        Me.FireInvestigationTeamCheckBox.Text = "Fire Investigation Team"
        Me.FireInvestigationTeamCheckBox.UseVisualStyleBackColor = True
        Me.FireInvestigationTeamCheckBox.Location = New System.Drawing.Point(780, 361)
        Me.FireInvestigationTeamCheckBox.Name = "FireInvestigationTeamCheckBox"
        Me.FireInvestigationTeamCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.FireInvestigationTeamCheckBox.TabIndex = 123
        '
        'HazMatTeamCheckBox
        '
        Me.HazMatTeamCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "HazMatTeam", True)
        Me.HazMatTeamCheckBox.Text = "Haz-Mat Team"
        Me.HazMatTeamCheckBox.UseVisualStyleBackColor = True
        Me.HazMatTeamCheckBox.Location = New System.Drawing.Point(780, 385)
        Me.HazMatTeamCheckBox.Name = "HazMatTeamCheckBox"
        Me.HazMatTeamCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.HazMatTeamCheckBox.TabIndex = 124
        '
        'RopeTeamCheckBox
        '
        Me.RopeTeamCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "RopeTeam", True)
        Me.RopeTeamCheckBox.Text = "Technical Rescue Team"
        Me.RopeTeamCheckBox.UseVisualStyleBackColor = True
        Me.RopeTeamCheckBox.Location = New System.Drawing.Point(780, 409)
        Me.RopeTeamCheckBox.Name = "RopeTeamCheckBox"
        Me.RopeTeamCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.RopeTeamCheckBox.TabIndex = 125
        '
        'DiveTeamCheckbox
        '
        Me.DiveTeamCheckbox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "Diver", True)
        Me.DiveTeamCheckbox.Text = "Dive Team"
        Me.DiveTeamCheckbox.UseVisualStyleBackColor = True
        Me.DiveTeamCheckbox.Location = New System.Drawing.Point(780, 433)
        Me.DiveTeamCheckbox.Name = "DiveTeamCheckbox"
        Me.DiveTeamCheckbox.Size = New System.Drawing.Size(140, 20)
        Me.DiveTeamCheckbox.TabIndex = 126
        '
        'RamsCheckBox
        '
        Me.RamsCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "Rams", True)
        Me.RamsCheckBox.Text = "RAMS"
        Me.RamsCheckBox.UseVisualStyleBackColor = True
        Me.RamsCheckBox.Location = New System.Drawing.Point(780, 457)
        Me.RamsCheckBox.Name = "RamsCheckBox"
        Me.RamsCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.RamsCheckBox.TabIndex = 127
        '
        'BlueLightApprovedCheckBox
        '
        Me.BlueLightApprovedCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "BlueLightApproved", True)
        Me.BlueLightApprovedCheckBox.Text = "Blue Light Approved"
        Me.BlueLightApprovedCheckBox.UseVisualStyleBackColor = True
        Me.BlueLightApprovedCheckBox.Location = New System.Drawing.Point(780, 481)
        Me.BlueLightApprovedCheckBox.Name = "BlueLightApprovedCheckBox"
        Me.BlueLightApprovedCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.BlueLightApprovedCheckBox.TabIndex = 128
        '
        'PhysicianLabel
        '
        PhysicianLabel.AutoSize = True
        PhysicianLabel.Text = "Physician"
        PhysicianLabel.Location = New System.Drawing.Point(10, 13)
        PhysicianLabel.Name = "PhysicianLabel"
        PhysicianLabel.TabIndex = 0
        '
        'PhysicianTextBox
        '
        Me.PhysicianTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Physician", True))
        Me.PhysicianTextBox.Location = New System.Drawing.Point(125, 10)
        Me.PhysicianTextBox.Name = "PhysicianTextBox"
        Me.PhysicianTextBox.Size = New System.Drawing.Size(250, 23)
        Me.PhysicianTextBox.TabIndex = 1
        '
        'BloodTypeLabel
        '
        BloodTypeLabel.AutoSize = True
        BloodTypeLabel.Text = "Blood Type"
        BloodTypeLabel.Location = New System.Drawing.Point(10, 40)
        BloodTypeLabel.Name = "BloodTypeLabel"
        BloodTypeLabel.TabIndex = 2
        '
        'Blood_TypeTextBox
        '
        Me.Blood_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "BloodType", True))
        Me.Blood_TypeTextBox.Location = New System.Drawing.Point(125, 37)
        Me.Blood_TypeTextBox.Name = "Blood_TypeTextBox"
        Me.Blood_TypeTextBox.Size = New System.Drawing.Size(60, 23)
        Me.Blood_TypeTextBox.TabIndex = 3
        '
        'Organ_DonorCheckBox
        '
        Me.Organ_DonorCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "OrganDonor", True)
        Me.Organ_DonorCheckBox.Text = "Organ Donor"
        Me.Organ_DonorCheckBox.UseVisualStyleBackColor = True
        Me.Organ_DonorCheckBox.Location = New System.Drawing.Point(200, 37)
        Me.Organ_DonorCheckBox.Name = "Organ_DonorCheckBox"
        Me.Organ_DonorCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.Organ_DonorCheckBox.TabIndex = 4
        '
        'MedicationsLabel
        '
        MedicationsLabel.AutoSize = True
        MedicationsLabel.Text = "Medications"
        MedicationsLabel.Location = New System.Drawing.Point(10, 67)
        MedicationsLabel.Name = "MedicationsLabel"
        MedicationsLabel.TabIndex = 5
        '
        'MedicationsTextBox
        '
        Me.MedicationsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Medications", True))
        Me.MedicationsTextBox.Multiline = True
        Me.MedicationsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MedicationsTextBox.Location = New System.Drawing.Point(125, 64)
        Me.MedicationsTextBox.Name = "MedicationsTextBox"
        Me.MedicationsTextBox.Size = New System.Drawing.Size(500, 90)
        Me.MedicationsTextBox.TabIndex = 6
        '
        'AllergiesLabel
        '
        AllergiesLabel.AutoSize = True
        AllergiesLabel.Text = "Allergies"
        AllergiesLabel.Location = New System.Drawing.Point(10, 162)
        AllergiesLabel.Name = "AllergiesLabel"
        AllergiesLabel.TabIndex = 7
        '
        'AllergiesTextBox
        '
        Me.AllergiesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Allergies", True))
        Me.AllergiesTextBox.Multiline = True
        Me.AllergiesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AllergiesTextBox.Location = New System.Drawing.Point(125, 159)
        Me.AllergiesTextBox.Name = "AllergiesTextBox"
        Me.AllergiesTextBox.Size = New System.Drawing.Size(500, 90)
        Me.AllergiesTextBox.TabIndex = 8
        '
        'MedicalHistoryLabel
        '
        MedicalHistoryLabel.AutoSize = True
        MedicalHistoryLabel.Text = "Medical History"
        MedicalHistoryLabel.Location = New System.Drawing.Point(10, 257)
        MedicalHistoryLabel.Name = "MedicalHistoryLabel"
        MedicalHistoryLabel.TabIndex = 9
        '
        'Medical_HistoryTextBox
        '
        Me.Medical_HistoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "MedicalHistory", True))
        Me.Medical_HistoryTextBox.Multiline = True
        Me.Medical_HistoryTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Medical_HistoryTextBox.Location = New System.Drawing.Point(125, 254)
        Me.Medical_HistoryTextBox.Name = "Medical_HistoryTextBox"
        Me.Medical_HistoryTextBox.Size = New System.Drawing.Size(500, 90)
        Me.Medical_HistoryTextBox.TabIndex = 10
        '
        'PicAddInventory
        '
        Me.PicAddInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddInventory.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddInventory.Location = New System.Drawing.Point(10, 6)
        Me.PicAddInventory.Name = "PicAddInventory"
        Me.PicAddInventory.Size = New System.Drawing.Size(40, 40)
        Me.PicAddInventory.TabIndex = 0
        Me.PicAddInventory.TabStop = False
        '
        'lblAddInventory
        '
        Me.lblAddInventory.AutoSize = True
        Me.lblAddInventory.Text = "Add"
        Me.lblAddInventory.Location = New System.Drawing.Point(10, 48)
        Me.lblAddInventory.Name = "lblAddInventory"
        Me.lblAddInventory.TabIndex = 1
        '
        'PicDeleteInventory
        '
        Me.PicDeleteInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteInventory.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteInventory.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteInventory.Name = "PicDeleteInventory"
        Me.PicDeleteInventory.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteInventory.TabIndex = 2
        Me.PicDeleteInventory.TabStop = False
        '
        'lblDeleteInventory
        '
        Me.lblDeleteInventory.AutoSize = True
        Me.lblDeleteInventory.Text = "Delete"
        Me.lblDeleteInventory.Location = New System.Drawing.Point(70, 48)
        Me.lblDeleteInventory.Name = "lblDeleteInventory"
        Me.lblDeleteInventory.TabIndex = 3
        '
        'PicMoveInventory
        '
        Me.PicMoveInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMoveInventory.Image = Global.Data_Demon.My.Resources.Resources.Move
        Me.PicMoveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMoveInventory.Location = New System.Drawing.Point(130, 6)
        Me.PicMoveInventory.Name = "PicMoveInventory"
        Me.PicMoveInventory.Size = New System.Drawing.Size(40, 40)
        Me.PicMoveInventory.TabIndex = 4
        Me.PicMoveInventory.TabStop = False
        '
        'lblMoveInventory
        '
        Me.lblMoveInventory.AutoSize = True
        Me.lblMoveInventory.Text = "Move"
        Me.lblMoveInventory.Location = New System.Drawing.Point(130, 48)
        Me.lblMoveInventory.Name = "lblMoveInventory"
        Me.lblMoveInventory.TabIndex = 5
        '
        'PicViewStockRoom
        '
        Me.PicViewStockRoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicViewStockRoom.Image = Global.Data_Demon.My.Resources.Resources.inventory
        Me.PicViewStockRoom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicViewStockRoom.Location = New System.Drawing.Point(190, 6)
        Me.PicViewStockRoom.Name = "PicViewStockRoom"
        Me.PicViewStockRoom.Size = New System.Drawing.Size(40, 40)
        Me.PicViewStockRoom.TabIndex = 6
        Me.PicViewStockRoom.TabStop = False
        '
        'lblViewStockRoom
        '
        Me.lblViewStockRoom.AutoSize = True
        Me.lblViewStockRoom.Text = "Stock Room"
        Me.lblViewStockRoom.Location = New System.Drawing.Point(190, 48)
        Me.lblViewStockRoom.Name = "lblViewStockRoom"
        Me.lblViewStockRoom.TabIndex = 7
        '
        'PicPrintInventory
        '
        Me.PicPrintInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintInventory.Image = Global.Data_Demon.My.Resources.Resources.Printer
        Me.PicPrintInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintInventory.Location = New System.Drawing.Point(250, 6)
        Me.PicPrintInventory.Name = "PicPrintInventory"
        Me.PicPrintInventory.Size = New System.Drawing.Size(40, 40)
        Me.PicPrintInventory.TabIndex = 8
        Me.PicPrintInventory.TabStop = False
        '
        'lblPrintInventory
        '
        Me.lblPrintInventory.AutoSize = True
        Me.lblPrintInventory.Text = "Print"
        Me.lblPrintInventory.Location = New System.Drawing.Point(250, 48)
        Me.lblPrintInventory.Name = "lblPrintInventory"
        Me.lblPrintInventory.TabIndex = 9
        '
        'TblInventoryDataGridView
        '
        Me.TblInventoryDataGridView.AllowUserToAddRows = False
        Me.TblInventoryDataGridView.AllowUserToDeleteRows = False
        Me.TblInventoryDataGridView.AllowUserToResizeRows = False
        Me.TblInventoryDataGridView.AutoGenerateColumns = False
        Me.TblInventoryDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblInventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblInventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InventoryItemDataGridViewTextBoxColumn, Me.InventoryNumberDataGridViewTextBoxColumn, Me.ManufacturerDataGridViewTextBoxColumn, Me.ModelNumberDataGridViewTextBoxColumn, Me.SerialNumberDataGridViewTextBoxColumn, Me.SizeDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn, Me.InserviceDateDataGridViewTextBoxColumn, Me.DateManufacturedDataGridViewTextBoxColumn, Me.ExpirationDateDataGridViewTextBoxColumn, Me.Quantity, Me.DisableAlarm, Me.EquipmentLocation, Me.MemberInformation_MemberID, Me.PersonalInventory, Me.EquipmentID, Me.Notes})
        Me.TblInventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.TblInventoryDataGridView.ReadOnly = True
        Me.TblInventoryDataGridView.RowHeadersVisible = False
        Me.TblInventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInventoryDataGridView.Location = New System.Drawing.Point(6, 70)
        Me.TblInventoryDataGridView.Name = "TblInventoryDataGridView"
        Me.TblInventoryDataGridView.Size = New System.Drawing.Size(918, 595)
        Me.TblInventoryDataGridView.TabIndex = 10
        '
        'InventoryItemDataGridViewTextBoxColumn
        '
        Me.InventoryItemDataGridViewTextBoxColumn.DataPropertyName = "InventoryItem"
        Me.InventoryItemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.InventoryItemDataGridViewTextBoxColumn.Name = "InventoryItemDataGridViewTextBoxColumn"
        Me.InventoryItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.InventoryItemDataGridViewTextBoxColumn.Width = 150
        '
        'InventoryNumberDataGridViewTextBoxColumn
        '
        Me.InventoryNumberDataGridViewTextBoxColumn.DataPropertyName = "InventoryNumber"
        Me.InventoryNumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.InventoryNumberDataGridViewTextBoxColumn.Name = "InventoryNumberDataGridViewTextBoxColumn"
        Me.InventoryNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.InventoryNumberDataGridViewTextBoxColumn.Width = 80
        '
        'ManufacturerDataGridViewTextBoxColumn
        '
        Me.ManufacturerDataGridViewTextBoxColumn.DataPropertyName = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.Name = "ManufacturerDataGridViewTextBoxColumn"
        Me.ManufacturerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ManufacturerDataGridViewTextBoxColumn.Width = 110
        '
        'ModelNumberDataGridViewTextBoxColumn
        '
        Me.ModelNumberDataGridViewTextBoxColumn.DataPropertyName = "ModelNumber"
        Me.ModelNumberDataGridViewTextBoxColumn.HeaderText = "Model"
        Me.ModelNumberDataGridViewTextBoxColumn.Name = "ModelNumberDataGridViewTextBoxColumn"
        Me.ModelNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.ModelNumberDataGridViewTextBoxColumn.Width = 90
        '
        'SerialNumberDataGridViewTextBoxColumn
        '
        Me.SerialNumberDataGridViewTextBoxColumn.DataPropertyName = "SerialNumber"
        Me.SerialNumberDataGridViewTextBoxColumn.HeaderText = "Serial Number"
        Me.SerialNumberDataGridViewTextBoxColumn.Name = "SerialNumberDataGridViewTextBoxColumn"
        Me.SerialNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.SerialNumberDataGridViewTextBoxColumn.Width = 100
        '
        'SizeDataGridViewTextBoxColumn
        '
        Me.SizeDataGridViewTextBoxColumn.DataPropertyName = "Size"
        Me.SizeDataGridViewTextBoxColumn.HeaderText = "Size"
        Me.SizeDataGridViewTextBoxColumn.Name = "SizeDataGridViewTextBoxColumn"
        Me.SizeDataGridViewTextBoxColumn.ReadOnly = True
        Me.SizeDataGridViewTextBoxColumn.Width = 60
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.ReadOnly = True
        Me.CostDataGridViewTextBoxColumn.Width = 70
        '
        'InserviceDateDataGridViewTextBoxColumn
        '
        Me.InserviceDateDataGridViewTextBoxColumn.DataPropertyName = "InserviceDate"
        Me.InserviceDateDataGridViewTextBoxColumn.HeaderText = "In Service"
        Me.InserviceDateDataGridViewTextBoxColumn.Name = "InserviceDateDataGridViewTextBoxColumn"
        Me.InserviceDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.InserviceDateDataGridViewTextBoxColumn.Width = 85
        '
        'DateManufacturedDataGridViewTextBoxColumn
        '
        Me.DateManufacturedDataGridViewTextBoxColumn.DataPropertyName = "DateManufactured"
        Me.DateManufacturedDataGridViewTextBoxColumn.HeaderText = "Manufactured"
        Me.DateManufacturedDataGridViewTextBoxColumn.Name = "DateManufacturedDataGridViewTextBoxColumn"
        Me.DateManufacturedDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateManufacturedDataGridViewTextBoxColumn.Width = 85
        '
        'ExpirationDateDataGridViewTextBoxColumn
        '
        Me.ExpirationDateDataGridViewTextBoxColumn.DataPropertyName = "ExpirationDate"
        Me.ExpirationDateDataGridViewTextBoxColumn.HeaderText = "Expires"
        Me.ExpirationDateDataGridViewTextBoxColumn.Name = "ExpirationDateDataGridViewTextBoxColumn"
        Me.ExpirationDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.ExpirationDateDataGridViewTextBoxColumn.Width = 85
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.HeaderText = "Qty"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        Me.Quantity.Width = 45
        '
        'DisableAlarm
        '
        Me.DisableAlarm.DataPropertyName = "DisableAlarm"
        Me.DisableAlarm.HeaderText = "No Alarm"
        Me.DisableAlarm.Name = "DisableAlarm"
        Me.DisableAlarm.ReadOnly = True
        Me.DisableAlarm.Width = 60
        '
        'EquipmentLocation
        '
        Me.EquipmentLocation.DataPropertyName = "EquipmentLocation"
        Me.EquipmentLocation.HeaderText = "Location"
        Me.EquipmentLocation.Name = "EquipmentLocation"
        Me.EquipmentLocation.ReadOnly = True
        Me.EquipmentLocation.Visible = False
        Me.EquipmentLocation.Width = 100
        '
        'MemberInformation_MemberID
        '
        Me.MemberInformation_MemberID.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.HeaderText = "MemberID"
        Me.MemberInformation_MemberID.Name = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.ReadOnly = True
        Me.MemberInformation_MemberID.Visible = False
        Me.MemberInformation_MemberID.Width = 60
        '
        'PersonalInventory
        '
        Me.PersonalInventory.DataPropertyName = "PersonalInventory"
        Me.PersonalInventory.HeaderText = "PersonalInventory"
        Me.PersonalInventory.Name = "PersonalInventory"
        Me.PersonalInventory.ReadOnly = True
        Me.PersonalInventory.Visible = False
        Me.PersonalInventory.Width = 60
        '
        'EquipmentID
        '
        Me.EquipmentID.DataPropertyName = "EquipmentID"
        Me.EquipmentID.HeaderText = "EquipmentID"
        Me.EquipmentID.Name = "EquipmentID"
        Me.EquipmentID.ReadOnly = True
        Me.EquipmentID.Visible = False
        Me.EquipmentID.Width = 60
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        Me.Notes.Width = 200
        '
        'PicAddTraining
        '
        Me.PicAddTraining.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddTraining.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddTraining.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddTraining.Location = New System.Drawing.Point(10, 6)
        Me.PicAddTraining.Name = "PicAddTraining"
        Me.PicAddTraining.Size = New System.Drawing.Size(40, 40)
        Me.PicAddTraining.TabIndex = 0
        Me.PicAddTraining.TabStop = False
        '
        'lblAddTraining
        '
        Me.lblAddTraining.AutoSize = True
        Me.lblAddTraining.Text = "Add"
        Me.lblAddTraining.Location = New System.Drawing.Point(10, 48)
        Me.lblAddTraining.Name = "lblAddTraining"
        Me.lblAddTraining.TabIndex = 1
        '
        'PicDeleteTraining
        '
        Me.PicDeleteTraining.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteTraining.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteTraining.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteTraining.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteTraining.Name = "PicDeleteTraining"
        Me.PicDeleteTraining.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteTraining.TabIndex = 2
        Me.PicDeleteTraining.TabStop = False
        '
        'lblDeleteTraining
        '
        Me.lblDeleteTraining.AutoSize = True
        Me.lblDeleteTraining.Text = "Delete"
        Me.lblDeleteTraining.Location = New System.Drawing.Point(70, 48)
        Me.lblDeleteTraining.Name = "lblDeleteTraining"
        Me.lblDeleteTraining.TabIndex = 3
        '
        'PicPrintTraining
        '
        Me.PicPrintTraining.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintTraining.Image = Global.Data_Demon.My.Resources.Resources.Printer
        Me.PicPrintTraining.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintTraining.Location = New System.Drawing.Point(130, 6)
        Me.PicPrintTraining.Name = "PicPrintTraining"
        Me.PicPrintTraining.Size = New System.Drawing.Size(40, 40)
        Me.PicPrintTraining.TabIndex = 4
        Me.PicPrintTraining.TabStop = False
        '
        'lblPrintTraining
        '
        Me.lblPrintTraining.AutoSize = True
        Me.lblPrintTraining.Text = "Print"
        Me.lblPrintTraining.Location = New System.Drawing.Point(130, 48)
        Me.lblPrintTraining.Name = "lblPrintTraining"
        Me.lblPrintTraining.TabIndex = 5
        '
        'TblTrainingDataGridView
        '
        Me.TblTrainingDataGridView.AllowUserToAddRows = False
        Me.TblTrainingDataGridView.AllowUserToDeleteRows = False
        Me.TblTrainingDataGridView.AllowUserToResizeRows = False
        Me.TblTrainingDataGridView.AutoGenerateColumns = False
        Me.TblTrainingDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblTrainingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblTrainingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CourseName, Me.HoursOfTraining, Me.CourseNumber, Me.CompletionDate, Me.Instructor, Me.LocalTraining})
        Me.TblTrainingDataGridView.DataSource = Me.TrainingBindingSource
        Me.TblTrainingDataGridView.MultiSelect = False
        Me.TblTrainingDataGridView.ReadOnly = True
        Me.TblTrainingDataGridView.RowHeadersVisible = False
        Me.TblTrainingDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblTrainingDataGridView.Location = New System.Drawing.Point(6, 70)
        Me.TblTrainingDataGridView.Name = "TblTrainingDataGridView"
        Me.TblTrainingDataGridView.Size = New System.Drawing.Size(918, 595)
        Me.TblTrainingDataGridView.TabIndex = 6
        '
        'CourseName
        '
        Me.CourseName.DataPropertyName = "CourseName"
        Me.CourseName.HeaderText = "Course"
        Me.CourseName.Name = "CourseName"
        Me.CourseName.ReadOnly = True
        Me.CourseName.Width = 250
        '
        'HoursOfTraining
        '
        Me.HoursOfTraining.DataPropertyName = "HoursOfTraining"
        Me.HoursOfTraining.HeaderText = "Hours"
        Me.HoursOfTraining.Name = "HoursOfTraining"
        Me.HoursOfTraining.ReadOnly = True
        Me.HoursOfTraining.Width = 60
        '
        'CourseNumber
        '
        Me.CourseNumber.DataPropertyName = "CourseNumber"
        Me.CourseNumber.HeaderText = "Course Number"
        Me.CourseNumber.Name = "CourseNumber"
        Me.CourseNumber.ReadOnly = True
        Me.CourseNumber.Width = 110
        '
        'CompletionDate
        '
        Me.CompletionDate.DataPropertyName = "CompletionDate"
        Me.CompletionDate.HeaderText = "Completed"
        Me.CompletionDate.Name = "CompletionDate"
        Me.CompletionDate.ReadOnly = True
        Me.CompletionDate.Width = 90
        '
        'Instructor
        '
        Me.Instructor.DataPropertyName = "Instructor"
        Me.Instructor.HeaderText = "Instructor"
        Me.Instructor.Name = "Instructor"
        Me.Instructor.ReadOnly = True
        Me.Instructor.Width = 150
        '
        'LocalTraining
        '
        Me.LocalTraining.DataPropertyName = "LocalTraining"
        Me.LocalTraining.HeaderText = "Local"
        Me.LocalTraining.Name = "LocalTraining"
        Me.LocalTraining.ReadOnly = True
        Me.LocalTraining.Width = 50
        '
        'PicAddPhysical
        '
        Me.PicAddPhysical.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddPhysical.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddPhysical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddPhysical.Location = New System.Drawing.Point(10, 6)
        Me.PicAddPhysical.Name = "PicAddPhysical"
        Me.PicAddPhysical.Size = New System.Drawing.Size(40, 40)
        Me.PicAddPhysical.TabIndex = 0
        Me.PicAddPhysical.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Add"
        Me.Label3.Location = New System.Drawing.Point(10, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1
        '
        'PicDeletePhysical
        '
        Me.PicDeletePhysical.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeletePhysical.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeletePhysical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeletePhysical.Location = New System.Drawing.Point(70, 6)
        Me.PicDeletePhysical.Name = "PicDeletePhysical"
        Me.PicDeletePhysical.Size = New System.Drawing.Size(40, 40)
        Me.PicDeletePhysical.TabIndex = 2
        Me.PicDeletePhysical.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Delete"
        Me.Label4.Location = New System.Drawing.Point(70, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        '
        'TblMemberPhysicalsDataGridView
        '
        Me.TblMemberPhysicalsDataGridView.AllowUserToAddRows = False
        Me.TblMemberPhysicalsDataGridView.AllowUserToDeleteRows = False
        Me.TblMemberPhysicalsDataGridView.AllowUserToResizeRows = False
        Me.TblMemberPhysicalsDataGridView.AutoGenerateColumns = False
        Me.TblMemberPhysicalsDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblMemberPhysicalsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblMemberPhysicalsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PhysicalDateDataGridViewTextBoxColumn, Me.Physician, Me.Level, Me.Comments})
        Me.TblMemberPhysicalsDataGridView.DataSource = Me.PhysicalsBindingSource
        Me.TblMemberPhysicalsDataGridView.MultiSelect = False
        Me.TblMemberPhysicalsDataGridView.ReadOnly = True
        Me.TblMemberPhysicalsDataGridView.RowHeadersVisible = False
        Me.TblMemberPhysicalsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblMemberPhysicalsDataGridView.Location = New System.Drawing.Point(6, 100)
        Me.TblMemberPhysicalsDataGridView.Name = "TblMemberPhysicalsDataGridView"
        Me.TblMemberPhysicalsDataGridView.Size = New System.Drawing.Size(918, 565)
        Me.TblMemberPhysicalsDataGridView.TabIndex = 4
        '
        'PhysicalDateDataGridViewTextBoxColumn
        '
        Me.PhysicalDateDataGridViewTextBoxColumn.DataPropertyName = "PhysicalDate"
        Me.PhysicalDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.PhysicalDateDataGridViewTextBoxColumn.Name = "PhysicalDateDataGridViewTextBoxColumn"
        Me.PhysicalDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhysicalDateDataGridViewTextBoxColumn.Width = 90
        '
        'Physician
        '
        Me.Physician.DataPropertyName = "Physician"
        Me.Physician.HeaderText = "Physician"
        Me.Physician.Name = "Physician"
        Me.Physician.ReadOnly = True
        Me.Physician.Width = 180
        '
        'Level
        '
        Me.Level.DataPropertyName = "Level"
        Me.Level.HeaderText = "Level"
        Me.Level.Name = "Level"
        Me.Level.ReadOnly = True
        Me.Level.Width = 120
        '
        'Comments
        '
        Me.Comments.DataPropertyName = "Comments"
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.Width = 400
        '
        'LastPhysicalLabel
        '
        LastPhysicalLabel.AutoSize = True
        LastPhysicalLabel.Text = "Last Physical"
        LastPhysicalLabel.Location = New System.Drawing.Point(150, 12)
        LastPhysicalLabel.Name = "LastPhysicalLabel"
        LastPhysicalLabel.TabIndex = 5
        '
        'LastPhysicalTextBox1
        '
        Me.LastPhysicalTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "LastPhysical", True))
        Me.LastPhysicalTextBox1.ReadOnly = True
        Me.LastPhysicalTextBox1.Location = New System.Drawing.Point(255, 9)
        Me.LastPhysicalTextBox1.Name = "LastPhysicalTextBox1"
        Me.LastPhysicalTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.LastPhysicalTextBox1.TabIndex = 6
        '
        'ExpiresLabel
        '
        ExpiresLabel.AutoSize = True
        ExpiresLabel.Text = "Expires"
        ExpiresLabel.Location = New System.Drawing.Point(370, 12)
        ExpiresLabel.Name = "ExpiresLabel"
        ExpiresLabel.TabIndex = 7
        '
        'PhysicalExpirationDateTextBox1
        '
        Me.PhysicalExpirationDateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "PhysicalExpDate", True))
        Me.PhysicalExpirationDateTextBox1.ReadOnly = True
        Me.PhysicalExpirationDateTextBox1.Location = New System.Drawing.Point(430, 9)
        Me.PhysicalExpirationDateTextBox1.Name = "PhysicalExpirationDateTextBox1"
        Me.PhysicalExpirationDateTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.PhysicalExpirationDateTextBox1.TabIndex = 8
        '
        'FrequencyyearsLabel
        '
        FrequencyyearsLabel.AutoSize = True
        FrequencyyearsLabel.Text = "Frequency (years)"
        FrequencyyearsLabel.Location = New System.Drawing.Point(150, 45)
        FrequencyyearsLabel.Name = "FrequencyyearsLabel"
        FrequencyyearsLabel.TabIndex = 9
        '
        'PhysicalFrequencyNumericUpDown
        '
        Me.PhysicalFrequencyNumericUpDown.DataBindings.Add("Value", Me.MemberInformationBindingSource, "PhysicalFrequency", True)
        Me.PhysicalFrequencyNumericUpDown.Location = New System.Drawing.Point(275, 42)
        Me.PhysicalFrequencyNumericUpDown.Name = "PhysicalFrequencyNumericUpDown"
        Me.PhysicalFrequencyNumericUpDown.Size = New System.Drawing.Size(60, 23)
        Me.PhysicalFrequencyNumericUpDown.TabIndex = 10
        '
        'DisablePhysicalAlertsCheckBox
        '
        Me.DisablePhysicalAlertsCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "DisablePhysicalAlert", True)
        Me.DisablePhysicalAlertsCheckBox.Text = "Disable physical alerts"
        Me.DisablePhysicalAlertsCheckBox.UseVisualStyleBackColor = True
        Me.DisablePhysicalAlertsCheckBox.Location = New System.Drawing.Point(370, 43)
        Me.DisablePhysicalAlertsCheckBox.Name = "DisablePhysicalAlertsCheckBox"
        Me.DisablePhysicalAlertsCheckBox.Size = New System.Drawing.Size(200, 20)
        Me.DisablePhysicalAlertsCheckBox.TabIndex = 11
        '
        'PicAddFitTest
        '
        Me.PicAddFitTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddFitTest.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddFitTest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddFitTest.Location = New System.Drawing.Point(10, 6)
        Me.PicAddFitTest.Name = "PicAddFitTest"
        Me.PicAddFitTest.Size = New System.Drawing.Size(40, 40)
        Me.PicAddFitTest.TabIndex = 0
        Me.PicAddFitTest.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Add"
        Me.Label5.Location = New System.Drawing.Point(10, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 1
        '
        'PicDeleteFitTest
        '
        Me.PicDeleteFitTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteFitTest.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteFitTest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteFitTest.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteFitTest.Name = "PicDeleteFitTest"
        Me.PicDeleteFitTest.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteFitTest.TabIndex = 2
        Me.PicDeleteFitTest.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Delete"
        Me.Label6.Location = New System.Drawing.Point(70, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 3
        '
        'TblMemberMaskFitTestDataGridView
        '
        Me.TblMemberMaskFitTestDataGridView.AllowUserToAddRows = False
        Me.TblMemberMaskFitTestDataGridView.AllowUserToDeleteRows = False
        Me.TblMemberMaskFitTestDataGridView.AllowUserToResizeRows = False
        Me.TblMemberMaskFitTestDataGridView.AutoGenerateColumns = False
        Me.TblMemberMaskFitTestDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblMemberMaskFitTestDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblMemberMaskFitTestDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TestDateDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn22, Me.TestResultDataGridViewTextBoxColumn, Me.TestPerformedByDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn2})
        Me.TblMemberMaskFitTestDataGridView.DataSource = Me.MaskFitTestBindingSource
        Me.TblMemberMaskFitTestDataGridView.MultiSelect = False
        Me.TblMemberMaskFitTestDataGridView.ReadOnly = True
        Me.TblMemberMaskFitTestDataGridView.RowHeadersVisible = False
        Me.TblMemberMaskFitTestDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblMemberMaskFitTestDataGridView.Location = New System.Drawing.Point(6, 100)
        Me.TblMemberMaskFitTestDataGridView.Name = "TblMemberMaskFitTestDataGridView"
        Me.TblMemberMaskFitTestDataGridView.Size = New System.Drawing.Size(918, 565)
        Me.TblMemberMaskFitTestDataGridView.TabIndex = 4
        '
        'TestDateDataGridViewTextBoxColumn
        '
        Me.TestDateDataGridViewTextBoxColumn.DataPropertyName = "TestDate"
        Me.TestDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.TestDateDataGridViewTextBoxColumn.Name = "TestDateDataGridViewTextBoxColumn"
        Me.TestDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.TestDateDataGridViewTextBoxColumn.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MaskManufacture"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MaskModel"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 100
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MaskSize"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Size"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 60
        '
        'TestResultDataGridViewTextBoxColumn
        '
        Me.TestResultDataGridViewTextBoxColumn.DataPropertyName = "TestResult"
        Me.TestResultDataGridViewTextBoxColumn.HeaderText = "Result"
        Me.TestResultDataGridViewTextBoxColumn.Name = "TestResultDataGridViewTextBoxColumn"
        Me.TestResultDataGridViewTextBoxColumn.ReadOnly = True
        Me.TestResultDataGridViewTextBoxColumn.Width = 80
        '
        'TestPerformedByDataGridViewTextBoxColumn
        '
        Me.TestPerformedByDataGridViewTextBoxColumn.DataPropertyName = "TestPerformedBy"
        Me.TestPerformedByDataGridViewTextBoxColumn.HeaderText = "Performed By"
        Me.TestPerformedByDataGridViewTextBoxColumn.Name = "TestPerformedByDataGridViewTextBoxColumn"
        Me.TestPerformedByDataGridViewTextBoxColumn.ReadOnly = True
        Me.TestPerformedByDataGridViewTextBoxColumn.Width = 140
        '
        'CommentsDataGridViewTextBoxColumn2
        '
        Me.CommentsDataGridViewTextBoxColumn2.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn2.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn2.Name = "CommentsDataGridViewTextBoxColumn2"
        Me.CommentsDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn2.Width = 250
        '
        'LastFitTestLabel
        '
        LastFitTestLabel.AutoSize = True
        LastFitTestLabel.Text = "Last Fit Test"
        LastFitTestLabel.Location = New System.Drawing.Point(150, 12)
        LastFitTestLabel.Name = "LastFitTestLabel"
        LastFitTestLabel.TabIndex = 5
        '
        'LastMaskFitTestTextBox1
        '
        Me.LastMaskFitTestTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "LastMaskFitTest", True))
        Me.LastMaskFitTestTextBox1.ReadOnly = True
        Me.LastMaskFitTestTextBox1.Location = New System.Drawing.Point(255, 9)
        Me.LastMaskFitTestTextBox1.Name = "LastMaskFitTestTextBox1"
        Me.LastMaskFitTestTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.LastMaskFitTestTextBox1.TabIndex = 6
        '
        'ExpiresLabel2
        '
        ExpiresLabel2.AutoSize = True
        ExpiresLabel2.Text = "Expires"
        ExpiresLabel2.Location = New System.Drawing.Point(370, 12)
        ExpiresLabel2.Name = "ExpiresLabel2"
        ExpiresLabel2.TabIndex = 7
        '
        'MaskFitTestExpDateTextBox1
        '
        Me.MaskFitTestExpDateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "MaskFitTestExpDate", True))
        Me.MaskFitTestExpDateTextBox1.ReadOnly = True
        Me.MaskFitTestExpDateTextBox1.Location = New System.Drawing.Point(430, 9)
        Me.MaskFitTestExpDateTextBox1.Name = "MaskFitTestExpDateTextBox1"
        Me.MaskFitTestExpDateTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.MaskFitTestExpDateTextBox1.TabIndex = 8
        '
        'FrequencyyearsLabel2
        '
        FrequencyyearsLabel2.AutoSize = True
        FrequencyyearsLabel2.Text = "Frequency (years)"
        FrequencyyearsLabel2.Location = New System.Drawing.Point(150, 45)
        FrequencyyearsLabel2.Name = "FrequencyyearsLabel2"
        FrequencyyearsLabel2.TabIndex = 9
        '
        'FitTestFrequencyNumericUpDown
        '
        Me.FitTestFrequencyNumericUpDown.DataBindings.Add("Value", Me.MemberInformationBindingSource, "FitTestFrequency", True)
        Me.FitTestFrequencyNumericUpDown.Location = New System.Drawing.Point(275, 42)
        Me.FitTestFrequencyNumericUpDown.Name = "FitTestFrequencyNumericUpDown"
        Me.FitTestFrequencyNumericUpDown.Size = New System.Drawing.Size(60, 23)
        Me.FitTestFrequencyNumericUpDown.TabIndex = 10
        '
        'DisableMaskFitTestAlertsCheckBox
        '
        Me.DisableMaskFitTestAlertsCheckBox.DataBindings.Add("Checked", Me.MemberInformationBindingSource, "DisableMaskFitTestAlert", True)
        Me.DisableMaskFitTestAlertsCheckBox.Text = "Disable mask fit test alerts"
        Me.DisableMaskFitTestAlertsCheckBox.UseVisualStyleBackColor = True
        Me.DisableMaskFitTestAlertsCheckBox.Location = New System.Drawing.Point(370, 43)
        Me.DisableMaskFitTestAlertsCheckBox.Name = "DisableMaskFitTestAlertsCheckBox"
        Me.DisableMaskFitTestAlertsCheckBox.Size = New System.Drawing.Size(220, 20)
        Me.DisableMaskFitTestAlertsCheckBox.TabIndex = 11
        '
        'PicAddJournal
        '
        Me.PicAddJournal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddJournal.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddJournal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddJournal.Location = New System.Drawing.Point(10, 6)
        Me.PicAddJournal.Name = "PicAddJournal"
        Me.PicAddJournal.Size = New System.Drawing.Size(40, 40)
        Me.PicAddJournal.TabIndex = 0
        Me.PicAddJournal.TabStop = False
        '
        'lblAddJournal
        '
        Me.lblAddJournal.AutoSize = True
        Me.lblAddJournal.Text = "Add"
        Me.lblAddJournal.Location = New System.Drawing.Point(10, 48)
        Me.lblAddJournal.Name = "lblAddJournal"
        Me.lblAddJournal.TabIndex = 1
        '
        'PicDeleteJournal
        '
        Me.PicDeleteJournal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteJournal.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteJournal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteJournal.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteJournal.Name = "PicDeleteJournal"
        Me.PicDeleteJournal.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteJournal.TabIndex = 2
        Me.PicDeleteJournal.TabStop = False
        '
        'lblDeleteJournal
        '
        Me.lblDeleteJournal.AutoSize = True
        Me.lblDeleteJournal.Text = "Delete"
        Me.lblDeleteJournal.Location = New System.Drawing.Point(70, 48)
        Me.lblDeleteJournal.Name = "lblDeleteJournal"
        Me.lblDeleteJournal.TabIndex = 3
        '
        'PicPrintJournal
        '
        Me.PicPrintJournal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintJournal.Image = Global.Data_Demon.My.Resources.Resources.Printer
        Me.PicPrintJournal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintJournal.Location = New System.Drawing.Point(130, 6)
        Me.PicPrintJournal.Name = "PicPrintJournal"
        Me.PicPrintJournal.Size = New System.Drawing.Size(40, 40)
        Me.PicPrintJournal.TabIndex = 4
        Me.PicPrintJournal.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Print"
        Me.Label20.Location = New System.Drawing.Point(130, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 5
        '
        'TblMemberEventsDataGridView
        '
        Me.TblMemberEventsDataGridView.AllowUserToAddRows = False
        Me.TblMemberEventsDataGridView.AllowUserToDeleteRows = False
        Me.TblMemberEventsDataGridView.AllowUserToResizeRows = False
        Me.TblMemberEventsDataGridView.AutoGenerateColumns = False
        Me.TblMemberEventsDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblMemberEventsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblMemberEventsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JournalDateDataGridViewTextBoxColumn, Me.EventDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn})
        Me.TblMemberEventsDataGridView.DataSource = Me.JournalBindingSource
        Me.TblMemberEventsDataGridView.MultiSelect = False
        Me.TblMemberEventsDataGridView.ReadOnly = True
        Me.TblMemberEventsDataGridView.RowHeadersVisible = False
        Me.TblMemberEventsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblMemberEventsDataGridView.Location = New System.Drawing.Point(6, 70)
        Me.TblMemberEventsDataGridView.Name = "TblMemberEventsDataGridView"
        Me.TblMemberEventsDataGridView.Size = New System.Drawing.Size(918, 595)
        Me.TblMemberEventsDataGridView.TabIndex = 6
        '
        'JournalDateDataGridViewTextBoxColumn
        '
        Me.JournalDateDataGridViewTextBoxColumn.DataPropertyName = "JournalDate"
        Me.JournalDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.JournalDateDataGridViewTextBoxColumn.Name = "JournalDateDataGridViewTextBoxColumn"
        Me.JournalDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.JournalDateDataGridViewTextBoxColumn.Width = 90
        '
        'EventDataGridViewTextBoxColumn
        '
        Me.EventDataGridViewTextBoxColumn.DataPropertyName = "Event"
        Me.EventDataGridViewTextBoxColumn.HeaderText = "Event"
        Me.EventDataGridViewTextBoxColumn.Name = "EventDataGridViewTextBoxColumn"
        Me.EventDataGridViewTextBoxColumn.ReadOnly = True
        Me.EventDataGridViewTextBoxColumn.Width = 200
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn.Width = 500
        '
        'PicAddQualified
        '
        Me.PicAddQualified.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddQualified.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddQualified.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddQualified.Location = New System.Drawing.Point(10, 6)
        Me.PicAddQualified.Name = "PicAddQualified"
        Me.PicAddQualified.Size = New System.Drawing.Size(40, 40)
        Me.PicAddQualified.TabIndex = 0
        Me.PicAddQualified.TabStop = False
        '
        'lblAddQualified
        '
        Me.lblAddQualified.AutoSize = True
        Me.lblAddQualified.Text = "Add"
        Me.lblAddQualified.Location = New System.Drawing.Point(10, 48)
        Me.lblAddQualified.Name = "lblAddQualified"
        Me.lblAddQualified.TabIndex = 1
        '
        'PicDeleteQualified
        '
        Me.PicDeleteQualified.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteQualified.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteQualified.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteQualified.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteQualified.Name = "PicDeleteQualified"
        Me.PicDeleteQualified.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteQualified.TabIndex = 2
        Me.PicDeleteQualified.TabStop = False
        '
        'lblDeleteQualified
        '
        Me.lblDeleteQualified.AutoSize = True
        Me.lblDeleteQualified.Text = "Delete"
        Me.lblDeleteQualified.Location = New System.Drawing.Point(70, 48)
        Me.lblDeleteQualified.Name = "lblDeleteQualified"
        Me.lblDeleteQualified.TabIndex = 3
        '
        'PicPrintQualified
        '
        Me.PicPrintQualified.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintQualified.Image = Global.Data_Demon.My.Resources.Resources.Printer
        Me.PicPrintQualified.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintQualified.Location = New System.Drawing.Point(130, 6)
        Me.PicPrintQualified.Name = "PicPrintQualified"
        Me.PicPrintQualified.Size = New System.Drawing.Size(40, 40)
        Me.PicPrintQualified.TabIndex = 4
        Me.PicPrintQualified.TabStop = False
        '
        'lblPrintQualified
        '
        Me.lblPrintQualified.AutoSize = True
        Me.lblPrintQualified.Text = "Print"
        Me.lblPrintQualified.Location = New System.Drawing.Point(130, 48)
        Me.lblPrintQualified.Name = "lblPrintQualified"
        Me.lblPrintQualified.TabIndex = 5
        '
        'TblMemberQualificationsDataGridView
        '
        Me.TblMemberQualificationsDataGridView.AllowUserToAddRows = False
        Me.TblMemberQualificationsDataGridView.AllowUserToDeleteRows = False
        Me.TblMemberQualificationsDataGridView.AllowUserToResizeRows = False
        Me.TblMemberQualificationsDataGridView.AutoGenerateColumns = False
        Me.TblMemberQualificationsDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblMemberQualificationsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblMemberQualificationsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QualifiedDateDataGridViewTextBoxColumn, Me.ExpirationDateDataGridViewTextBoxColumn1, Me.QualifiedToOperateDataGridViewTextBoxColumn, Me.ApprovedBy})
        Me.TblMemberQualificationsDataGridView.DataSource = Me.MemberQualificationsBindingSource
        Me.TblMemberQualificationsDataGridView.MultiSelect = False
        Me.TblMemberQualificationsDataGridView.ReadOnly = True
        Me.TblMemberQualificationsDataGridView.RowHeadersVisible = False
        Me.TblMemberQualificationsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblMemberQualificationsDataGridView.Location = New System.Drawing.Point(6, 70)
        Me.TblMemberQualificationsDataGridView.Name = "TblMemberQualificationsDataGridView"
        Me.TblMemberQualificationsDataGridView.Size = New System.Drawing.Size(918, 595)
        Me.TblMemberQualificationsDataGridView.TabIndex = 6
        '
        'QualifiedDateDataGridViewTextBoxColumn
        '
        Me.QualifiedDateDataGridViewTextBoxColumn.DataPropertyName = "QualifiedDate"
        Me.QualifiedDateDataGridViewTextBoxColumn.HeaderText = "Qualified"
        Me.QualifiedDateDataGridViewTextBoxColumn.Name = "QualifiedDateDataGridViewTextBoxColumn"
        Me.QualifiedDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.QualifiedDateDataGridViewTextBoxColumn.Width = 90
        '
        'ExpirationDateDataGridViewTextBoxColumn1
        '
        Me.ExpirationDateDataGridViewTextBoxColumn1.DataPropertyName = "ExpirationDate"
        Me.ExpirationDateDataGridViewTextBoxColumn1.HeaderText = "Expires"
        Me.ExpirationDateDataGridViewTextBoxColumn1.Name = "ExpirationDateDataGridViewTextBoxColumn1"
        Me.ExpirationDateDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ExpirationDateDataGridViewTextBoxColumn1.Width = 90
        '
        'QualifiedToOperateDataGridViewTextBoxColumn
        '
        Me.QualifiedToOperateDataGridViewTextBoxColumn.DataPropertyName = "QualifiedToOperate"
        Me.QualifiedToOperateDataGridViewTextBoxColumn.HeaderText = "Qualified To Operate"
        Me.QualifiedToOperateDataGridViewTextBoxColumn.Name = "QualifiedToOperateDataGridViewTextBoxColumn"
        Me.QualifiedToOperateDataGridViewTextBoxColumn.ReadOnly = True
        Me.QualifiedToOperateDataGridViewTextBoxColumn.Width = 250
        '
        'ApprovedBy
        '
        Me.ApprovedBy.DataPropertyName = "ApprovedBy"
        Me.ApprovedBy.HeaderText = "Approved By"
        Me.ApprovedBy.Name = "ApprovedBy"
        Me.ApprovedBy.ReadOnly = True
        Me.ApprovedBy.Width = 200
        '
        'PicAddCme
        '
        Me.PicAddCme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddCme.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddCme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddCme.Location = New System.Drawing.Point(10, 6)
        Me.PicAddCme.Name = "PicAddCme"
        Me.PicAddCme.Size = New System.Drawing.Size(40, 40)
        Me.PicAddCme.TabIndex = 0
        Me.PicAddCme.TabStop = False
        '
        'lblAddCme
        '
        Me.lblAddCme.AutoSize = True
        Me.lblAddCme.Text = "Add"
        Me.lblAddCme.Location = New System.Drawing.Point(10, 48)
        Me.lblAddCme.Name = "lblAddCme"
        Me.lblAddCme.TabIndex = 1
        '
        'PicDeleteCme
        '
        Me.PicDeleteCme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteCme.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteCme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteCme.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteCme.Name = "PicDeleteCme"
        Me.PicDeleteCme.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteCme.TabIndex = 2
        Me.PicDeleteCme.TabStop = False
        '
        'lblDeleteCme
        '
        Me.lblDeleteCme.AutoSize = True
        Me.lblDeleteCme.Text = "Delete"
        Me.lblDeleteCme.Location = New System.Drawing.Point(70, 48)
        Me.lblDeleteCme.Name = "lblDeleteCme"
        Me.lblDeleteCme.TabIndex = 3
        '
        'PicPrintCme
        '
        Me.PicPrintCme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPrintCme.Image = Global.Data_Demon.My.Resources.Resources.Printer
        Me.PicPrintCme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrintCme.Location = New System.Drawing.Point(130, 6)
        Me.PicPrintCme.Name = "PicPrintCme"
        Me.PicPrintCme.Size = New System.Drawing.Size(40, 40)
        Me.PicPrintCme.TabIndex = 4
        Me.PicPrintCme.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Text = "Print"
        Me.Label22.Location = New System.Drawing.Point(130, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 5
        '
        'TblDrivingHoursDataGridView
        '
        Me.TblDrivingHoursDataGridView.AllowUserToAddRows = False
        Me.TblDrivingHoursDataGridView.AllowUserToDeleteRows = False
        Me.TblDrivingHoursDataGridView.AllowUserToResizeRows = False
        Me.TblDrivingHoursDataGridView.AutoGenerateColumns = False
        Me.TblDrivingHoursDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblDrivingHoursDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDrivingHoursDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DrivingDateDataGridViewTextBoxColumn, Me.ApparatusDataGridViewTextBoxColumn, Me.DrivingHoursDataGridViewTextBoxColumn, Me.InstructorDataGridViewTextBoxColumn1, Me.CommentsDataGridViewTextBoxColumn3})
        Me.TblDrivingHoursDataGridView.DataSource = Me.DrivingHoursBindingSource
        Me.TblDrivingHoursDataGridView.MultiSelect = False
        Me.TblDrivingHoursDataGridView.ReadOnly = True
        Me.TblDrivingHoursDataGridView.RowHeadersVisible = False
        Me.TblDrivingHoursDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblDrivingHoursDataGridView.Location = New System.Drawing.Point(6, 70)
        Me.TblDrivingHoursDataGridView.Name = "TblDrivingHoursDataGridView"
        Me.TblDrivingHoursDataGridView.Size = New System.Drawing.Size(918, 595)
        Me.TblDrivingHoursDataGridView.TabIndex = 6
        '
        'DrivingDateDataGridViewTextBoxColumn
        '
        Me.DrivingDateDataGridViewTextBoxColumn.DataPropertyName = "DrivingDate"
        Me.DrivingDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DrivingDateDataGridViewTextBoxColumn.Name = "DrivingDateDataGridViewTextBoxColumn"
        Me.DrivingDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DrivingDateDataGridViewTextBoxColumn.Width = 90
        '
        'ApparatusDataGridViewTextBoxColumn
        '
        Me.ApparatusDataGridViewTextBoxColumn.DataPropertyName = "Apparatus"
        Me.ApparatusDataGridViewTextBoxColumn.HeaderText = "Apparatus"
        Me.ApparatusDataGridViewTextBoxColumn.Name = "ApparatusDataGridViewTextBoxColumn"
        Me.ApparatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.ApparatusDataGridViewTextBoxColumn.Width = 150
        '
        'DrivingHoursDataGridViewTextBoxColumn
        '
        Me.DrivingHoursDataGridViewTextBoxColumn.DataPropertyName = "DrivingHours"
        Me.DrivingHoursDataGridViewTextBoxColumn.HeaderText = "Hours"
        Me.DrivingHoursDataGridViewTextBoxColumn.Name = "DrivingHoursDataGridViewTextBoxColumn"
        Me.DrivingHoursDataGridViewTextBoxColumn.ReadOnly = True
        Me.DrivingHoursDataGridViewTextBoxColumn.Width = 60
        '
        'InstructorDataGridViewTextBoxColumn1
        '
        Me.InstructorDataGridViewTextBoxColumn1.DataPropertyName = "Instructor"
        Me.InstructorDataGridViewTextBoxColumn1.HeaderText = "Instructor"
        Me.InstructorDataGridViewTextBoxColumn1.Name = "InstructorDataGridViewTextBoxColumn1"
        Me.InstructorDataGridViewTextBoxColumn1.ReadOnly = True
        Me.InstructorDataGridViewTextBoxColumn1.Width = 150
        '
        'CommentsDataGridViewTextBoxColumn3
        '
        Me.CommentsDataGridViewTextBoxColumn3.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn3.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn3.Name = "CommentsDataGridViewTextBoxColumn3"
        Me.CommentsDataGridViewTextBoxColumn3.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn3.Width = 350
        '
        'PicAddAttachment
        '
        Me.PicAddAttachment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAddAttachment.Image = Global.Data_Demon.My.Resources.Resources.Add
        Me.PicAddAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddAttachment.Location = New System.Drawing.Point(10, 6)
        Me.PicAddAttachment.Name = "PicAddAttachment"
        Me.PicAddAttachment.Size = New System.Drawing.Size(40, 40)
        Me.PicAddAttachment.TabIndex = 0
        Me.PicAddAttachment.TabStop = False
        '
        'lblAddAttachment
        '
        Me.lblAddAttachment.AutoSize = True
        Me.lblAddAttachment.Text = "Add"
        Me.lblAddAttachment.Location = New System.Drawing.Point(10, 48)
        Me.lblAddAttachment.Name = "lblAddAttachment"
        Me.lblAddAttachment.TabIndex = 1
        '
        'PicDeleteAttachment
        '
        Me.PicDeleteAttachment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDeleteAttachment.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDeleteAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteAttachment.Location = New System.Drawing.Point(70, 6)
        Me.PicDeleteAttachment.Name = "PicDeleteAttachment"
        Me.PicDeleteAttachment.Size = New System.Drawing.Size(40, 40)
        Me.PicDeleteAttachment.TabIndex = 2
        Me.PicDeleteAttachment.TabStop = False
        '
        'lblDeleteAttachment
        '
        Me.lblDeleteAttachment.AutoSize = True
        Me.lblDeleteAttachment.Text = "Delete"
        Me.lblDeleteAttachment.Location = New System.Drawing.Point(70, 48)
        Me.lblDeleteAttachment.Name = "lblDeleteAttachment"
        Me.lblDeleteAttachment.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Drag and drop files into the list, or right-click to paste"
        Me.Label2.Location = New System.Drawing.Point(150, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        '
        'AttachmentsListBox
        '
        Me.AttachmentsListBox.AllowDrop = True
        Me.AttachmentsListBox.ContextMenuStrip = Me.AttachmentsContextMenuStrip
        Me.AttachmentsListBox.FormattingEnabled = True
        Me.AttachmentsListBox.ItemHeight = 16
        Me.AttachmentsListBox.Location = New System.Drawing.Point(6, 70)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(918, 595)
        Me.AttachmentsListBox.TabIndex = 5
        '
        'MemberIDTextBox
        '
        Me.MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "MemberID", True))
        Me.MemberIDTextBox.Visible = False
        Me.MemberIDTextBox.TabStop = False
        Me.MemberIDTextBox.Location = New System.Drawing.Point(12, 790)
        Me.MemberIDTextBox.Name = "MemberIDTextBox"
        Me.MemberIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.MemberIDTextBox.TabIndex = 15
        '
        'MemberIDTextBox1
        '
        Me.MemberIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "MemberID", True))
        Me.MemberIDTextBox1.Visible = False
        Me.MemberIDTextBox1.TabStop = False
        Me.MemberIDTextBox1.Location = New System.Drawing.Point(57, 790)
        Me.MemberIDTextBox1.Name = "MemberIDTextBox1"
        Me.MemberIDTextBox1.Size = New System.Drawing.Size(40, 23)
        Me.MemberIDTextBox1.TabIndex = 16
        '
        'IDNumberTextBox
        '
        Me.IDNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "IDNumber", True))
        Me.IDNumberTextBox.Visible = False
        Me.IDNumberTextBox.TabStop = False
        Me.IDNumberTextBox.Location = New System.Drawing.Point(102, 790)
        Me.IDNumberTextBox.Name = "IDNumberTextBox"
        Me.IDNumberTextBox.Size = New System.Drawing.Size(40, 23)
        Me.IDNumberTextBox.TabIndex = 17
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Visible = False
        Me.Customers_CustomerIDTextBox.TabStop = False
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(147, 790)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 18
        '
        'DateOfBirthTextBox
        '
        Me.DateOfBirthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "DateOfBirth", True))
        Me.DateOfBirthTextBox.Visible = False
        Me.DateOfBirthTextBox.TabStop = False
        Me.DateOfBirthTextBox.Location = New System.Drawing.Point(192, 790)
        Me.DateOfBirthTextBox.Name = "DateOfBirthTextBox"
        Me.DateOfBirthTextBox.Size = New System.Drawing.Size(40, 23)
        Me.DateOfBirthTextBox.TabIndex = 19
        '
        'HireDateTextBox
        '
        Me.HireDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "HireDate", True))
        Me.HireDateTextBox.Visible = False
        Me.HireDateTextBox.TabStop = False
        Me.HireDateTextBox.Location = New System.Drawing.Point(237, 790)
        Me.HireDateTextBox.Name = "HireDateTextBox"
        Me.HireDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.HireDateTextBox.TabIndex = 20
        '
        'RetireDateTextBox
        '
        Me.RetireDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "RetireDate", True))
        Me.RetireDateTextBox.Visible = False
        Me.RetireDateTextBox.TabStop = False
        Me.RetireDateTextBox.Location = New System.Drawing.Point(282, 790)
        Me.RetireDateTextBox.Name = "RetireDateTextBox"
        Me.RetireDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.RetireDateTextBox.TabIndex = 21
        '
        'DriversLicenceExpDateTextBox
        '
        Me.DriversLicenceExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "DriversLicenceExpDate", True))
        Me.DriversLicenceExpDateTextBox.Visible = False
        Me.DriversLicenceExpDateTextBox.TabStop = False
        Me.DriversLicenceExpDateTextBox.Location = New System.Drawing.Point(327, 790)
        Me.DriversLicenceExpDateTextBox.Name = "DriversLicenceExpDateTextBox"
        Me.DriversLicenceExpDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.DriversLicenceExpDateTextBox.TabIndex = 22
        '
        'EMSExpDateTextBox
        '
        Me.EMSExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "EMSExpDate", True))
        Me.EMSExpDateTextBox.Visible = False
        Me.EMSExpDateTextBox.TabStop = False
        Me.EMSExpDateTextBox.Location = New System.Drawing.Point(372, 790)
        Me.EMSExpDateTextBox.Name = "EMSExpDateTextBox"
        Me.EMSExpDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.EMSExpDateTextBox.TabIndex = 23
        '
        'CPRExpDateTextBox
        '
        Me.CPRExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "CPRExpDate", True))
        Me.CPRExpDateTextBox.Visible = False
        Me.CPRExpDateTextBox.TabStop = False
        Me.CPRExpDateTextBox.Location = New System.Drawing.Point(417, 790)
        Me.CPRExpDateTextBox.Name = "CPRExpDateTextBox"
        Me.CPRExpDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.CPRExpDateTextBox.TabIndex = 24
        '
        'FirstAidExpDateTextBox
        '
        Me.FirstAidExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "FirstAidExpDate", True))
        Me.FirstAidExpDateTextBox.Visible = False
        Me.FirstAidExpDateTextBox.TabStop = False
        Me.FirstAidExpDateTextBox.Location = New System.Drawing.Point(462, 790)
        Me.FirstAidExpDateTextBox.Name = "FirstAidExpDateTextBox"
        Me.FirstAidExpDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.FirstAidExpDateTextBox.TabIndex = 25
        '
        'InteriorDutyStartDateTextBox
        '
        Me.InteriorDutyStartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "InteriorDutyStartDate", True))
        Me.InteriorDutyStartDateTextBox.Visible = False
        Me.InteriorDutyStartDateTextBox.TabStop = False
        Me.InteriorDutyStartDateTextBox.Location = New System.Drawing.Point(507, 790)
        Me.InteriorDutyStartDateTextBox.Name = "InteriorDutyStartDateTextBox"
        Me.InteriorDutyStartDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.InteriorDutyStartDateTextBox.TabIndex = 26
        '
        'InteriorDutyStopDateTextBox
        '
        Me.InteriorDutyStopDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "InteriorDutyStopDate", True))
        Me.InteriorDutyStopDateTextBox.Visible = False
        Me.InteriorDutyStopDateTextBox.TabStop = False
        Me.InteriorDutyStopDateTextBox.Location = New System.Drawing.Point(552, 790)
        Me.InteriorDutyStopDateTextBox.Name = "InteriorDutyStopDateTextBox"
        Me.InteriorDutyStopDateTextBox.Size = New System.Drawing.Size(40, 23)
        Me.InteriorDutyStopDateTextBox.TabIndex = 27
        '
        'LastMaskFitTestTextBox2
        '
        Me.LastMaskFitTestTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberInformationBindingSource, "LastMaskFitTest", True))
        Me.LastMaskFitTestTextBox2.Visible = False
        Me.LastMaskFitTestTextBox2.TabStop = False
        Me.LastMaskFitTestTextBox2.Location = New System.Drawing.Point(597, 790)
        Me.LastMaskFitTestTextBox2.Name = "LastMaskFitTestTextBox2"
        Me.LastMaskFitTestTextBox2.Size = New System.Drawing.Size(40, 23)
        Me.LastMaskFitTestTextBox2.TabIndex = 28
        '
        'TrainingIDTextBox
        '
        Me.TrainingIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TrainingID", True))
        Me.TrainingIDTextBox.Visible = False
        Me.TrainingIDTextBox.TabStop = False
        Me.TrainingIDTextBox.Location = New System.Drawing.Point(642, 790)
        Me.TrainingIDTextBox.Name = "TrainingIDTextBox"
        Me.TrainingIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.TrainingIDTextBox.TabIndex = 29
        '
        'PhysicalsIDTextBox
        '
        Me.PhysicalsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "PhysicalsID", True))
        Me.PhysicalsIDTextBox.Visible = False
        Me.PhysicalsIDTextBox.TabStop = False
        Me.PhysicalsIDTextBox.Location = New System.Drawing.Point(687, 790)
        Me.PhysicalsIDTextBox.Name = "PhysicalsIDTextBox"
        Me.PhysicalsIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.PhysicalsIDTextBox.TabIndex = 30
        '
        'MaskFitTestIDTextBox
        '
        Me.MaskFitTestIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "MaskFitTestID", True))
        Me.MaskFitTestIDTextBox.Visible = False
        Me.MaskFitTestIDTextBox.TabStop = False
        Me.MaskFitTestIDTextBox.Location = New System.Drawing.Point(732, 790)
        Me.MaskFitTestIDTextBox.Name = "MaskFitTestIDTextBox"
        Me.MaskFitTestIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.MaskFitTestIDTextBox.TabIndex = 31
        '
        'JournalIDTextBox
        '
        Me.JournalIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "JournalID", True))
        Me.JournalIDTextBox.Visible = False
        Me.JournalIDTextBox.TabStop = False
        Me.JournalIDTextBox.Location = New System.Drawing.Point(777, 790)
        Me.JournalIDTextBox.Name = "JournalIDTextBox"
        Me.JournalIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.JournalIDTextBox.TabIndex = 32
        '
        'JournalLogNumber
        '
        Me.JournalLogNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "JournalID", True))
        Me.JournalLogNumber.Visible = False
        Me.JournalLogNumber.TabStop = False
        Me.JournalLogNumber.Location = New System.Drawing.Point(822, 790)
        Me.JournalLogNumber.Name = "JournalLogNumber"
        Me.JournalLogNumber.Size = New System.Drawing.Size(40, 23)
        Me.JournalLogNumber.TabIndex = 33
        '
        'MemberQualificationsIDTextBox
        '
        Me.MemberQualificationsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "MemberQualificationsID", True))
        Me.MemberQualificationsIDTextBox.Visible = False
        Me.MemberQualificationsIDTextBox.TabStop = False
        Me.MemberQualificationsIDTextBox.Location = New System.Drawing.Point(867, 790)
        Me.MemberQualificationsIDTextBox.Name = "MemberQualificationsIDTextBox"
        Me.MemberQualificationsIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.MemberQualificationsIDTextBox.TabIndex = 34
        '
        'txtQualifiedLogNumber
        '
        Me.txtQualifiedLogNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "MemberQualificationsID", True))
        Me.txtQualifiedLogNumber.Visible = False
        Me.txtQualifiedLogNumber.TabStop = False
        Me.txtQualifiedLogNumber.Location = New System.Drawing.Point(912, 790)
        Me.txtQualifiedLogNumber.Name = "txtQualifiedLogNumber"
        Me.txtQualifiedLogNumber.Size = New System.Drawing.Size(40, 23)
        Me.txtQualifiedLogNumber.TabIndex = 35
        '
        'DrivingHoursIDTextBox
        '
        Me.DrivingHoursIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "DrivingHoursID", True))
        Me.DrivingHoursIDTextBox.Visible = False
        Me.DrivingHoursIDTextBox.TabStop = False
        Me.DrivingHoursIDTextBox.Location = New System.Drawing.Point(957, 790)
        Me.DrivingHoursIDTextBox.Name = "DrivingHoursIDTextBox"
        Me.DrivingHoursIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.DrivingHoursIDTextBox.TabIndex = 36
        '
        'CMELogNumber
        '
        Me.CMELogNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "DrivingHoursID", True))
        Me.CMELogNumber.Visible = False
        Me.CMELogNumber.TabStop = False
        Me.CMELogNumber.Location = New System.Drawing.Point(1002, 790)
        Me.CMELogNumber.Name = "CMELogNumber"
        Me.CMELogNumber.Size = New System.Drawing.Size(40, 23)
        Me.CMELogNumber.TabIndex = 37
        '
        'EquipmentIDTextBox
        '
        Me.EquipmentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentID", True))
        Me.EquipmentIDTextBox.Visible = False
        Me.EquipmentIDTextBox.TabStop = False
        Me.EquipmentIDTextBox.Location = New System.Drawing.Point(1047, 790)
        Me.EquipmentIDTextBox.Name = "EquipmentIDTextBox"
        Me.EquipmentIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.EquipmentIDTextBox.TabIndex = 38
        '
        'txtEquipmentID
        '
        Me.txtEquipmentID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentID", True))
        Me.txtEquipmentID.Visible = False
        Me.txtEquipmentID.TabStop = False
        Me.txtEquipmentID.Location = New System.Drawing.Point(1092, 790)
        Me.txtEquipmentID.Name = "txtEquipmentID"
        Me.txtEquipmentID.Size = New System.Drawing.Size(40, 23)
        Me.txtEquipmentID.TabIndex = 39
        '
        'InventoryID_Number
        '
        Me.InventoryID_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryNumber", True))
        Me.InventoryID_Number.Visible = False
        Me.InventoryID_Number.TabStop = False
        Me.InventoryID_Number.Location = New System.Drawing.Point(1137, 790)
        Me.InventoryID_Number.Name = "InventoryID_Number"
        Me.InventoryID_Number.Size = New System.Drawing.Size(40, 23)
        Me.InventoryID_Number.TabIndex = 40
        '
        'InventoryEquipment_Location
        '
        Me.InventoryEquipment_Location.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "EquipmentLocation", True))
        Me.InventoryEquipment_Location.Visible = False
        Me.InventoryEquipment_Location.TabStop = False
        Me.InventoryEquipment_Location.Location = New System.Drawing.Point(1182, 790)
        Me.InventoryEquipment_Location.Name = "InventoryEquipment_Location"
        Me.InventoryEquipment_Location.Size = New System.Drawing.Size(40, 23)
        Me.InventoryEquipment_Location.TabIndex = 41
        '
        'PersonalInventoryCheckBox
        '
        Me.PersonalInventoryCheckBox.DataBindings.Add("Checked", Me.InventoryBindingSource, "PersonalInventory", True)
        Me.PersonalInventoryCheckBox.Visible = False
        Me.PersonalInventoryCheckBox.TabStop = False
        Me.PersonalInventoryCheckBox.Location = New System.Drawing.Point(1227, 790)
        Me.PersonalInventoryCheckBox.Name = "PersonalInventoryCheckBox"
        Me.PersonalInventoryCheckBox.Size = New System.Drawing.Size(20, 20)
        Me.PersonalInventoryCheckBox.TabIndex = 42
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MemberInformationBindingSource
        '
        Me.MemberInformationBindingSource.DataMember = "MemberInformation"
        Me.MemberInformationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'TrainingBindingSource
        '
        Me.TrainingBindingSource.DataMember = "Training"
        Me.TrainingBindingSource.DataSource = Me.DataDemonDataSet
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "Journal"
        Me.JournalBindingSource.DataSource = Me.DataDemonDataSet
        '
        'PhysicalsBindingSource
        '
        Me.PhysicalsBindingSource.DataMember = "Physicals"
        Me.PhysicalsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'MaskFitTestBindingSource
        '
        Me.MaskFitTestBindingSource.DataMember = "MaskFitTest"
        Me.MaskFitTestBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DeletedRecordsBindingSource
        '
        Me.DeletedRecordsBindingSource.DataMember = "DeletedRecords"
        Me.DeletedRecordsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DrivingHoursBindingSource
        '
        Me.DrivingHoursBindingSource.DataMember = "DrivingHours"
        Me.DrivingHoursBindingSource.DataSource = Me.DataDemonDataSet
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DataDemonDataSet
        '
        'MemberQualificationsBindingSource
        '
        Me.MemberQualificationsBindingSource.DataMember = "MemberQualifications"
        Me.MemberQualificationsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'MemberInformationTableAdapter
        '
        Me.MemberInformationTableAdapter.ClearBeforeFill = True
        '
        'TrainingTableAdapter
        '
        Me.TrainingTableAdapter.ClearBeforeFill = True
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'PhysicalsTableAdapter
        '
        Me.PhysicalsTableAdapter.ClearBeforeFill = True
        '
        'MaskFitTestTableAdapter
        '
        Me.MaskFitTestTableAdapter.ClearBeforeFill = True
        '
        'DeletedRecordsTableAdapter
        '
        Me.DeletedRecordsTableAdapter.ClearBeforeFill = True
        '
        'DrivingHoursTableAdapter
        '
        Me.DrivingHoursTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'MemberQualificationsTableAdapter
        '
        Me.MemberQualificationsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager1.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager1.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager1.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager1.AttendanceTableAdapter = Nothing
        Me.TableAdapterManager1.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager1.CivillianFireCasualtyTableAdapter = Nothing
        Me.TableAdapterManager1.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager1.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager1.ContactsTableAdapter = Nothing
        Me.TableAdapterManager1.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager1.DeletedRecordsTableAdapter = Me.DeletedRecordsTableAdapter
        Me.TableAdapterManager1.DrivingHoursTableAdapter = Me.DrivingHoursTableAdapter
        Me.TableAdapterManager1.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager1.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager1.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager1.FireServiceCasualtyTableAdapter = Nothing
        Me.TableAdapterManager1.FireStationTableAdapter = Nothing
        Me.TableAdapterManager1.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager1.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager1.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager1.IncidentDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager1.IncidentsTableAdapter = Nothing
        Me.TableAdapterManager1.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager1.JournalListTableAdapter = Nothing
        Me.TableAdapterManager1.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManager1.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager1.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager1.MaskFitTestTableAdapter = Me.MaskFitTestTableAdapter
        Me.TableAdapterManager1.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager1.MemberInformationTableAdapter = Me.MemberInformationTableAdapter
        Me.TableAdapterManager1.MemberQualificationsTableAdapter = Me.MemberQualificationsTableAdapter
        Me.TableAdapterManager1.ModelListTableAdapter = Nothing
        Me.TableAdapterManager1.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager1.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager1.PhysicalsTableAdapter = Me.PhysicalsTableAdapter
        Me.TableAdapterManager1.PossitionListTableAdapter = Nothing
        Me.TableAdapterManager1.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager1.RankListTableAdapter = Nothing
        Me.TableAdapterManager1.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager1.SizeListTableAdapter = Nothing
        Me.TableAdapterManager1.StationListTableAdapter = Nothing
        Me.TableAdapterManager1.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingTableAdapter = Me.TrainingTableAdapter
        Me.TableAdapterManager1.UsersTableAdapter = Nothing
        Me.TableAdapterManager1.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager1.WorkCompletedByListTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Title = "Select a file to attach"
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 100
        '
        'LoadTimer1
        '
        Me.LoadTimer1.Interval = 2000
        '
        'AttachmentsContextMenuStrip
        '
        Me.AttachmentsContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.Open_ToolStripMenuItem, Me.Paste_ToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.AttachmentsContextMenuStrip.Name = "AttachmentsContextMenuStrip"
        Me.AttachmentsContextMenuStrip.Size = New System.Drawing.Size(108, 92)
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'Open_ToolStripMenuItem
        '
        Me.Open_ToolStripMenuItem.Name = "Open_ToolStripMenuItem"
        Me.Open_ToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.Open_ToolStripMenuItem.Text = "Open"
        '
        'Paste_ToolStripMenuItem
        '
        Me.Paste_ToolStripMenuItem.Name = "Paste_ToolStripMenuItem"
        Me.Paste_ToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.Paste_ToolStripMenuItem.Text = "Paste"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save member")
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add member")
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete member")
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print member")
        Me.ToolTip1.SetToolTip(Me.Print_Accountability_Tags_Pic, "Print accountability tags")
        Me.ToolTip1.SetToolTip(Me.Print_ID_Cards_Pic, "Print ID card")
        Me.ToolTip1.SetToolTip(Me.EditMemberNumber, "Change member ID number")
        Me.ToolTip1.SetToolTip(Me.PicEditStreetList, "Edit street list")
        Me.ToolTip1.SetToolTip(Me.PicEditTownList, "Edit town list")
        Me.ToolTip1.SetToolTip(Me.PicEditZipCodeList, "Edit zip code list")
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit station list")
        Me.ToolTip1.SetToolTip(Me.RankListPic, "Edit rank list")
        Me.ToolTip1.SetToolTip(Me.HazmatListPic, "Edit haz-mat level list")
        Me.ToolTip1.SetToolTip(Me.PicViewStockRoom, "View stock room")
        Me.ToolTip1.SetToolTip(Me.PicMoveInventory, "Move to stock room")
        '
        'frmMembers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 820)
        Me.Controls.Add(Me.PersonalInventoryCheckBox)
        Me.Controls.Add(Me.InventoryEquipment_Location)
        Me.Controls.Add(Me.InventoryID_Number)
        Me.Controls.Add(Me.txtEquipmentID)
        Me.Controls.Add(Me.EquipmentIDTextBox)
        Me.Controls.Add(Me.CMELogNumber)
        Me.Controls.Add(Me.DrivingHoursIDTextBox)
        Me.Controls.Add(Me.txtQualifiedLogNumber)
        Me.Controls.Add(Me.MemberQualificationsIDTextBox)
        Me.Controls.Add(Me.JournalLogNumber)
        Me.Controls.Add(Me.JournalIDTextBox)
        Me.Controls.Add(Me.MaskFitTestIDTextBox)
        Me.Controls.Add(Me.PhysicalsIDTextBox)
        Me.Controls.Add(Me.TrainingIDTextBox)
        Me.Controls.Add(Me.LastMaskFitTestTextBox2)
        Me.Controls.Add(Me.InteriorDutyStopDateTextBox)
        Me.Controls.Add(Me.InteriorDutyStartDateTextBox)
        Me.Controls.Add(Me.FirstAidExpDateTextBox)
        Me.Controls.Add(Me.CPRExpDateTextBox)
        Me.Controls.Add(Me.EMSExpDateTextBox)
        Me.Controls.Add(Me.DriversLicenceExpDateTextBox)
        Me.Controls.Add(Me.RetireDateTextBox)
        Me.Controls.Add(Me.HireDateTextBox)
        Me.Controls.Add(Me.DateOfBirthTextBox)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.IDNumberTextBox)
        Me.Controls.Add(Me.MemberIDTextBox1)
        Me.Controls.Add(Me.MemberIDTextBox)
        Me.Controls.Add(Me.MemberTabControl)
        Me.Controls.Add(Me.tblEmployeeInformationDataGridView)
        Me.Controls.Add(Me.CurrentMembersOnlyCheckBox)
        Me.Controls.Add(Me.Print_ID_Cards_Pic)
        Me.Controls.Add(Me.Print_Accountability_Tags_Pic)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSelectMember)
        Me.Controls.Add(Me.MembersLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmMembers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Members"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Print_Accountability_Tags_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Print_ID_Cards_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblEmployeeInformationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditMemberNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStreetList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditTownList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditZipCodeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteRetireDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankListPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HazmatListPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteEMSExpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteCPRExpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteFirstAidExpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteInteriorStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteInteriorEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteLastMaskFitTestDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMoveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicViewStockRoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTrainingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddPhysical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeletePhysical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemberPhysicalsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhysicalFrequencyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddFitTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteFitTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemberMaskFitTestDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FitTestFrequencyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemberEventsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddQualified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteQualified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintQualified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemberQualificationsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddCme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteCme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrintCme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDrivingHoursDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberInformationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhysicalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaskFitTestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeletedRecordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrivingHoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberQualificationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MemberTabControl.ResumeLayout(False)
        Me.TabInformation.ResumeLayout(False)
        Me.TabInformation.PerformLayout()
        Me.TabInventory.ResumeLayout(False)
        Me.TabInventory.PerformLayout()
        Me.TabEducation.ResumeLayout(False)
        Me.TabEducation.PerformLayout()
        Me.TabPhysicals.ResumeLayout(False)
        Me.TabPhysicals.PerformLayout()
        Me.TabMaskFitTest.ResumeLayout(False)
        Me.TabMaskFitTest.PerformLayout()
        Me.TabJournal.ResumeLayout(False)
        Me.TabJournal.PerformLayout()
        Me.TabQualified.ResumeLayout(False)
        Me.TabQualified.PerformLayout()
        Me.TabDrivingHours.ResumeLayout(False)
        Me.TabDrivingHours.PerformLayout()
        Me.TabBadges.ResumeLayout(False)
        Me.TabBadges.PerformLayout()
        Me.TabAttachments.ResumeLayout(False)
        Me.TabAttachments.PerformLayout()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
