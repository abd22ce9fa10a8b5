Partial Class frmEventAttendance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateLabel As System.Windows.Forms.Label
        Dim Start_TimeLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim InstructorLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Event_TypeLabel As System.Windows.Forms.Label
        Dim LOSAP_PointsLabel As System.Windows.Forms.Label
        Dim Drill_Length__hrs_Label As System.Windows.Forms.Label
        Dim OHSA_Hazzard_RecognitionLabel As System.Windows.Forms.Label
        Dim OSHA_Responce_SafetyLabel As System.Windows.Forms.Label
        Dim OSHA_Personal_Protective_EquipmentLabel As System.Windows.Forms.Label
        Dim OSHA_Equipment_SafetyLabel As System.Windows.Forms.Label
        Dim OSHA_Fire_Station_SafetyLabel As System.Windows.Forms.Label
        Dim OSHA_Fire_Scene_SafetyLabel As System.Windows.Forms.Label
        Dim OSHA_Recent_Developments_in_SafetyLabel As System.Windows.Forms.Label
        Dim OSHA_AccountabilityLabel As System.Windows.Forms.Label
        Dim OSHA_Self_Containd_Breathing_ApparatusLabel As System.Windows.Forms.Label
        Dim OSHA_BloodBorn_PathogenLabel As System.Windows.Forms.Label
        Dim OSHA_HAZMAT_ResponseLabel As System.Windows.Forms.Label
        Dim OSHA_Right_To_KnowLabel As System.Windows.Forms.Label
        Dim OSHA_Work_Place_ViolenceLabel As System.Windows.Forms.Label
        Dim OSHA_Fire_ExtinguishersLabel As System.Windows.Forms.Label
        Dim OSHA_BailoutLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim ReminderLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim AttendanceIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim EventIDLabel As System.Windows.Forms.Label
        Dim TotalAttendanceLabel1 As System.Windows.Forms.Label
        Dim ClassNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEventAttendance))
        Me.TblAttendanceDataGridView = New System.Windows.Forms.DataGridView()
        Me.EventDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalAttendance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttendanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditDescriptionList = New System.Windows.Forms.PictureBox()
        Me.PicEditInstructorList = New System.Windows.Forms.PictureBox()
        Me.PicAddAttendance = New System.Windows.Forms.PictureBox()
        Me.PicDeleteAttendance = New System.Windows.Forms.PictureBox()
        Me.PicFind = New System.Windows.Forms.PictureBox()
        Me.PicSend = New System.Windows.Forms.PictureBox()
        Me.PicAddAttendance1 = New System.Windows.Forms.PictureBox()
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.PicSaveEdit = New System.Windows.Forms.PictureBox()
        Me.PreviousYearButton = New System.Windows.Forms.Button()
        Me.NextYearButton = New System.Windows.Forms.Button()
        Me.CalculateLosapPointsButton = New System.Windows.Forms.Button()
        Me.PicDeleteAttachment = New System.Windows.Forms.PictureBox()
        Me.PicAddAttachment = New System.Windows.Forms.PictureBox()
        Me.PicUpdateEducation = New System.Windows.Forms.PictureBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DescriptionComboBox = New System.Windows.Forms.ComboBox()
        Me.InstructorComboBox = New System.Windows.Forms.ComboBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.Event_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Display_on_CalendarCheckBox = New System.Windows.Forms.CheckBox()
        Me.ISO_CreditCheckBox = New System.Windows.Forms.CheckBox()
        Me.Fundraiser_CreditCheckBox = New System.Windows.Forms.CheckBox()
        Me.LocalTrainingCheckBox = New System.Windows.Forms.CheckBox()
        Me.LOSAP_PointsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.EventsTabControl = New System.Windows.Forms.TabControl()
        Me.Attendance = New System.Windows.Forms.TabPage()
        Me.EditAttendancePanel = New System.Windows.Forms.Panel()
        Me.AttendanceIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.CreditHoursNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicExit = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TblAttendanceLinkDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditHoursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeStampDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttendanceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInformation_MemberID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttendanceLinkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.AttendanceIDTextBox = New System.Windows.Forms.TextBox()
        Me.lblAddAttendance1 = New System.Windows.Forms.Label()
        Me.lblUpdateEducation = New System.Windows.Forms.Label()
        Me.lblDeleteAttendance = New System.Windows.Forms.Label()
        Me.lblAddAttendance = New System.Windows.Forms.Label()
        Me.TotalAttendanceValueLabel = New System.Windows.Forms.Label()
        Me.TotalAttendanceLabel = New System.Windows.Forms.Label()
        Me.OSHA = New System.Windows.Forms.TabPage()
        Me.TotalHoursLabel = New System.Windows.Forms.Label()
        Me.OSHA_BailoutNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Fire_ExtinguishersNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Work_Place_ViolenceNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Right_To_KnowNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_HAZMAT_ResponseNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_BloodBorn_PathogenNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_AccountabilityNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Fire_Scene_SafetyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Fire_Station_SafetyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Equipment_SafetyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OSHA_Responce_SafetyNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OHSA_Hazzard_RecognitionNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Attachments = New System.Windows.Forms.TabPage()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.AttachmentsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblDeleteAttachment = New System.Windows.Forms.Label()
        Me.lblAddAttachment = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EventStartTime = New System.Windows.Forms.MaskedTextBox()
        Me.Drill_Length__hrs_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.WarningProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.AttendanceLabel = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.lblFind = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LocationPic = New System.Windows.Forms.PictureBox()
        Me.ReminderPic = New System.Windows.Forms.PictureBox()
        Me.ReminderComboBox = New System.Windows.Forms.ComboBox()
        Me.ClockPic = New System.Windows.Forms.PictureBox()
        Me.HourglassPic = New System.Windows.Forms.PictureBox()
        Me.InstructorPic = New System.Windows.Forms.PictureBox()
        Me.LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.IDNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditHours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeStamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.AttendanceTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.AttendanceLinkTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.AttendanceLinkTableAdapter()
        Me.lblEventYear = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.EventIDTextBox = New System.Windows.Forms.TextBox()
        Me.TrainingTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.TrainingTableAdapter()
        Me.TrainingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalAttendanceNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ClassNumberTextBox = New System.Windows.Forms.TextBox()
        DateLabel = New System.Windows.Forms.Label()
        Start_TimeLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        InstructorLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        Event_TypeLabel = New System.Windows.Forms.Label()
        LOSAP_PointsLabel = New System.Windows.Forms.Label()
        Drill_Length__hrs_Label = New System.Windows.Forms.Label()
        OHSA_Hazzard_RecognitionLabel = New System.Windows.Forms.Label()
        OSHA_Responce_SafetyLabel = New System.Windows.Forms.Label()
        OSHA_Personal_Protective_EquipmentLabel = New System.Windows.Forms.Label()
        OSHA_Equipment_SafetyLabel = New System.Windows.Forms.Label()
        OSHA_Fire_Station_SafetyLabel = New System.Windows.Forms.Label()
        OSHA_Fire_Scene_SafetyLabel = New System.Windows.Forms.Label()
        OSHA_Recent_Developments_in_SafetyLabel = New System.Windows.Forms.Label()
        OSHA_AccountabilityLabel = New System.Windows.Forms.Label()
        OSHA_Self_Containd_Breathing_ApparatusLabel = New System.Windows.Forms.Label()
        OSHA_BloodBorn_PathogenLabel = New System.Windows.Forms.Label()
        OSHA_HAZMAT_ResponseLabel = New System.Windows.Forms.Label()
        OSHA_Right_To_KnowLabel = New System.Windows.Forms.Label()
        OSHA_Work_Place_ViolenceLabel = New System.Windows.Forms.Label()
        OSHA_Fire_ExtinguishersLabel = New System.Windows.Forms.Label()
        OSHA_BailoutLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        ReminderLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        AttendanceIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        EventIDLabel = New System.Windows.Forms.Label()
        TotalAttendanceLabel1 = New System.Windows.Forms.Label()
        ClassNumberLabel = New System.Windows.Forms.Label()
        CType(Me.TblAttendanceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditDescriptionList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditInstructorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttendance1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUpdateEducation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EventsTabControl.SuspendLayout()
        Me.Attendance.SuspendLayout()
        Me.EditAttendancePanel.SuspendLayout()
        CType(Me.CreditHoursNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAttendanceLinkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceLinkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OSHA.SuspendLayout()
        CType(Me.OSHA_BailoutNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Fire_ExtinguishersNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Work_Place_ViolenceNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Right_To_KnowNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_HAZMAT_ResponseNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_BloodBorn_PathogenNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_AccountabilityNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Recent_Developments_in_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Fire_Scene_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Fire_Station_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Equipment_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Personal_Protective_EquipmentNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSHA_Responce_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OHSA_Hazzard_RecognitionNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Attachments.SuspendLayout()
        Me.AttachmentsContextMenuStrip.SuspendLayout()
        CType(Me.Drill_Length__hrs_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClockPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourglassPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstructorPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalAttendanceNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(571, 67)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 116
        DateLabel.Text = "Date:"
        '
        'Start_TimeLabel
        '
        Start_TimeLabel.AutoSize = True
        Start_TimeLabel.Location = New System.Drawing.Point(536, 102)
        Start_TimeLabel.Name = "Start_TimeLabel"
        Start_TimeLabel.Size = New System.Drawing.Size(74, 16)
        Start_TimeLabel.TabIndex = 117
        Start_TimeLabel.Text = "Start Time:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(958, 69)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(76, 16)
        DescriptionLabel.TabIndex = 118
        DescriptionLabel.Text = "Description:"
        '
        'InstructorLabel
        '
        InstructorLabel.AutoSize = True
        InstructorLabel.Location = New System.Drawing.Point(1073, 99)
        InstructorLabel.Name = "InstructorLabel"
        InstructorLabel.Size = New System.Drawing.Size(68, 16)
        InstructorLabel.TabIndex = 119
        InstructorLabel.Text = "Instructor:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(564, 189)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 120
        NotesLabel.Text = "Notes:"
        '
        'Event_TypeLabel
        '
        Event_TypeLabel.AutoSize = True
        Event_TypeLabel.Location = New System.Drawing.Point(727, 66)
        Event_TypeLabel.Name = "Event_TypeLabel"
        Event_TypeLabel.Size = New System.Drawing.Size(76, 16)
        Event_TypeLabel.TabIndex = 121
        Event_TypeLabel.Text = "Event Type:"
        '
        'LOSAP_PointsLabel
        '
        LOSAP_PointsLabel.AutoSize = True
        LOSAP_PointsLabel.Location = New System.Drawing.Point(688, 102)
        LOSAP_PointsLabel.Name = "LOSAP_PointsLabel"
        LOSAP_PointsLabel.Size = New System.Drawing.Size(115, 16)
        LOSAP_PointsLabel.TabIndex = 126
        LOSAP_PointsLabel.Text = "Attendance Points:"
        '
        'Drill_Length__hrs_Label
        '
        Drill_Length__hrs_Label.AutoSize = True
        Drill_Length__hrs_Label.Location = New System.Drawing.Point(809, 138)
        Drill_Length__hrs_Label.Name = "Drill_Length__hrs_Label"
        Drill_Length__hrs_Label.Size = New System.Drawing.Size(81, 16)
        Drill_Length__hrs_Label.TabIndex = 127
        Drill_Length__hrs_Label.Text = "Event Hours:"
        '
        'OHSA_Hazzard_RecognitionLabel
        '
        OHSA_Hazzard_RecognitionLabel.AutoSize = True
        OHSA_Hazzard_RecognitionLabel.Location = New System.Drawing.Point(544, 44)
        OHSA_Hazzard_RecognitionLabel.Name = "OHSA_Hazzard_RecognitionLabel"
        OHSA_Hazzard_RecognitionLabel.Size = New System.Drawing.Size(123, 16)
        OHSA_Hazzard_RecognitionLabel.TabIndex = 0
        OHSA_Hazzard_RecognitionLabel.Text = "Hazard Recognition:"
        '
        'OSHA_Responce_SafetyLabel
        '
        OSHA_Responce_SafetyLabel.AutoSize = True
        OSHA_Responce_SafetyLabel.Location = New System.Drawing.Point(559, 73)
        OSHA_Responce_SafetyLabel.Name = "OSHA_Responce_SafetyLabel"
        OSHA_Responce_SafetyLabel.Size = New System.Drawing.Size(108, 16)
        OSHA_Responce_SafetyLabel.TabIndex = 2
        OSHA_Responce_SafetyLabel.Text = "Response Safety:"
        '
        'OSHA_Personal_Protective_EquipmentLabel
        '
        OSHA_Personal_Protective_EquipmentLabel.AutoSize = True
        OSHA_Personal_Protective_EquipmentLabel.Location = New System.Drawing.Point(481, 102)
        OSHA_Personal_Protective_EquipmentLabel.Name = "OSHA_Personal_Protective_EquipmentLabel"
        OSHA_Personal_Protective_EquipmentLabel.Size = New System.Drawing.Size(186, 16)
        OSHA_Personal_Protective_EquipmentLabel.TabIndex = 4
        OSHA_Personal_Protective_EquipmentLabel.Text = "Personal Protective Equipment:"
        '
        'OSHA_Equipment_SafetyLabel
        '
        OSHA_Equipment_SafetyLabel.AutoSize = True
        OSHA_Equipment_SafetyLabel.Location = New System.Drawing.Point(494, 131)
        OSHA_Equipment_SafetyLabel.Name = "OSHA_Equipment_SafetyLabel"
        OSHA_Equipment_SafetyLabel.Size = New System.Drawing.Size(173, 16)
        OSHA_Equipment_SafetyLabel.TabIndex = 6
        OSHA_Equipment_SafetyLabel.Text = "Tools and Equipment Safety:"
        '
        'OSHA_Fire_Station_SafetyLabel
        '
        OSHA_Fire_Station_SafetyLabel.AutoSize = True
        OSHA_Fire_Station_SafetyLabel.Location = New System.Drawing.Point(548, 160)
        OSHA_Fire_Station_SafetyLabel.Name = "OSHA_Fire_Station_SafetyLabel"
        OSHA_Fire_Station_SafetyLabel.Size = New System.Drawing.Size(119, 16)
        OSHA_Fire_Station_SafetyLabel.TabIndex = 8
        OSHA_Fire_Station_SafetyLabel.Text = "Fire Station Safety:"
        '
        'OSHA_Fire_Scene_SafetyLabel
        '
        OSHA_Fire_Scene_SafetyLabel.AutoSize = True
        OSHA_Fire_Scene_SafetyLabel.Location = New System.Drawing.Point(553, 189)
        OSHA_Fire_Scene_SafetyLabel.Name = "OSHA_Fire_Scene_SafetyLabel"
        OSHA_Fire_Scene_SafetyLabel.Size = New System.Drawing.Size(114, 16)
        OSHA_Fire_Scene_SafetyLabel.TabIndex = 10
        OSHA_Fire_Scene_SafetyLabel.Text = "Fire Scene Safety:"
        '
        'OSHA_Recent_Developments_in_SafetyLabel
        '
        OSHA_Recent_Developments_in_SafetyLabel.AutoSize = True
        OSHA_Recent_Developments_in_SafetyLabel.Location = New System.Drawing.Point(477, 247)
        OSHA_Recent_Developments_in_SafetyLabel.Name = "OSHA_Recent_Developments_in_SafetyLabel"
        OSHA_Recent_Developments_in_SafetyLabel.Size = New System.Drawing.Size(190, 16)
        OSHA_Recent_Developments_in_SafetyLabel.TabIndex = 12
        OSHA_Recent_Developments_in_SafetyLabel.Text = "Recent Developments in Safety:"
        '
        'OSHA_AccountabilityLabel
        '
        OSHA_AccountabilityLabel.AutoSize = True
        OSHA_AccountabilityLabel.Location = New System.Drawing.Point(576, 218)
        OSHA_AccountabilityLabel.Name = "OSHA_AccountabilityLabel"
        OSHA_AccountabilityLabel.Size = New System.Drawing.Size(91, 16)
        OSHA_AccountabilityLabel.TabIndex = 14
        OSHA_AccountabilityLabel.Text = "Accountability:"
        '
        'OSHA_Self_Containd_Breathing_ApparatusLabel
        '
        OSHA_Self_Containd_Breathing_ApparatusLabel.AutoSize = True
        OSHA_Self_Containd_Breathing_ApparatusLabel.Location = New System.Drawing.Point(143, 44)
        OSHA_Self_Containd_Breathing_ApparatusLabel.Name = "OSHA_Self_Containd_Breathing_ApparatusLabel"
        OSHA_Self_Containd_Breathing_ApparatusLabel.Size = New System.Drawing.Size(138, 16)
        OSHA_Self_Containd_Breathing_ApparatusLabel.TabIndex = 16
        OSHA_Self_Containd_Breathing_ApparatusLabel.Text = "Respiration Protection:"
        '
        'OSHA_BloodBorn_PathogenLabel
        '
        OSHA_BloodBorn_PathogenLabel.AutoSize = True
        OSHA_BloodBorn_PathogenLabel.Location = New System.Drawing.Point(141, 73)
        OSHA_BloodBorn_PathogenLabel.Name = "OSHA_BloodBorn_PathogenLabel"
        OSHA_BloodBorn_PathogenLabel.Size = New System.Drawing.Size(140, 16)
        OSHA_BloodBorn_PathogenLabel.TabIndex = 18
        OSHA_BloodBorn_PathogenLabel.Text = "Bloodborne Pathogens:"
        '
        'OSHA_HAZMAT_ResponseLabel
        '
        OSHA_HAZMAT_ResponseLabel.AutoSize = True
        OSHA_HAZMAT_ResponseLabel.Location = New System.Drawing.Point(32, 102)
        OSHA_HAZMAT_ResponseLabel.Name = "OSHA_HAZMAT_ResponseLabel"
        OSHA_HAZMAT_ResponseLabel.Size = New System.Drawing.Size(249, 16)
        OSHA_HAZMAT_ResponseLabel.TabIndex = 20
        OSHA_HAZMAT_ResponseLabel.Text = "Hazardous Material Emergency Response:"
        '
        'OSHA_Right_To_KnowLabel
        '
        OSHA_Right_To_KnowLabel.AutoSize = True
        OSHA_Right_To_KnowLabel.Location = New System.Drawing.Point(62, 131)
        OSHA_Right_To_KnowLabel.Name = "OSHA_Right_To_KnowLabel"
        OSHA_Right_To_KnowLabel.Size = New System.Drawing.Size(219, 16)
        OSHA_Right_To_KnowLabel.TabIndex = 22
        OSHA_Right_To_KnowLabel.Text = "Right To Know (Safety Data Sheets):"
        '
        'OSHA_Work_Place_ViolenceLabel
        '
        OSHA_Work_Place_ViolenceLabel.AutoSize = True
        OSHA_Work_Place_ViolenceLabel.Location = New System.Drawing.Point(55, 162)
        OSHA_Work_Place_ViolenceLabel.Name = "OSHA_Work_Place_ViolenceLabel"
        OSHA_Work_Place_ViolenceLabel.Size = New System.Drawing.Size(226, 16)
        OSHA_Work_Place_ViolenceLabel.TabIndex = 24
        OSHA_Work_Place_ViolenceLabel.Text = "Work Place Violence and Harassment:"
        '
        'OSHA_Fire_ExtinguishersLabel
        '
        OSHA_Fire_ExtinguishersLabel.AutoSize = True
        OSHA_Fire_ExtinguishersLabel.Location = New System.Drawing.Point(167, 189)
        OSHA_Fire_ExtinguishersLabel.Name = "OSHA_Fire_ExtinguishersLabel"
        OSHA_Fire_ExtinguishersLabel.Size = New System.Drawing.Size(114, 16)
        OSHA_Fire_ExtinguishersLabel.TabIndex = 26
        OSHA_Fire_ExtinguishersLabel.Text = "Fire Extinguishers:"
        '
        'OSHA_BailoutLabel
        '
        OSHA_BailoutLabel.AutoSize = True
        OSHA_BailoutLabel.Location = New System.Drawing.Point(93, 218)
        OSHA_BailoutLabel.Name = "OSHA_BailoutLabel"
        OSHA_BailoutLabel.Size = New System.Drawing.Size(188, 16)
        OSHA_BailoutLabel.TabIndex = 28
        OSHA_BailoutLabel.Text = "Firefighter Survival and Bailout:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Location = New System.Drawing.Point(101, 13)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(247, 16)
        Label1.TabIndex = 30
        Label1.Text = "     Mandatory Annual Training     Hours   "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Blue
        Label2.Location = New System.Drawing.Point(500, 13)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(234, 16)
        Label2.TabIndex = 31
        Label2.Text = "     Optional Annual Training     Hours   "
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(18, 269)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(98, 19)
        Label3.TabIndex = 32
        Label3.Text = "Total Hours:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(1081, 131)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(60, 16)
        LocationLabel.TabIndex = 425
        LocationLabel.Text = "Location:"
        '
        'ReminderLabel
        '
        ReminderLabel.AutoSize = True
        ReminderLabel.Location = New System.Drawing.Point(542, 136)
        ReminderLabel.Name = "ReminderLabel"
        ReminderLabel.Size = New System.Drawing.Size(68, 16)
        ReminderLabel.TabIndex = 429
        ReminderLabel.Text = "Reminder:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(25, 243)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 438
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'AttendanceIDLabel
        '
        AttendanceIDLabel.AutoSize = True
        AttendanceIDLabel.Location = New System.Drawing.Point(81, 214)
        AttendanceIDLabel.Name = "AttendanceIDLabel"
        AttendanceIDLabel.Size = New System.Drawing.Size(93, 16)
        AttendanceIDLabel.TabIndex = 422
        AttendanceIDLabel.Text = "Attendance ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(505, 243)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 425
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(24, 101)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(119, 16)
        Label5.TabIndex = 129
        Label5.Text = "Event Credit Hours:"
        '
        'EventIDLabel
        '
        EventIDLabel.AutoSize = True
        EventIDLabel.Location = New System.Drawing.Point(42, 688)
        EventIDLabel.Name = "EventIDLabel"
        EventIDLabel.Size = New System.Drawing.Size(60, 16)
        EventIDLabel.TabIndex = 443
        EventIDLabel.Text = "Event ID:"
        '
        'TotalAttendanceLabel1
        '
        TotalAttendanceLabel1.AutoSize = True
        TotalAttendanceLabel1.Location = New System.Drawing.Point(247, 685)
        TotalAttendanceLabel1.Name = "TotalAttendanceLabel1"
        TotalAttendanceLabel1.Size = New System.Drawing.Size(110, 16)
        TotalAttendanceLabel1.TabIndex = 444
        TotalAttendanceLabel1.Text = "Total Attendance:"
        '
        'ClassNumberLabel
        '
        ClassNumberLabel.AutoSize = True
        ClassNumberLabel.Location = New System.Drawing.Point(1039, 163)
        ClassNumberLabel.Name = "ClassNumberLabel"
        ClassNumberLabel.Size = New System.Drawing.Size(102, 16)
        ClassNumberLabel.TabIndex = 445
        ClassNumberLabel.Text = "Course Number:"
        '
        'TblAttendanceDataGridView
        '
        Me.TblAttendanceDataGridView.AllowUserToAddRows = False
        Me.TblAttendanceDataGridView.AllowUserToDeleteRows = False
        Me.TblAttendanceDataGridView.AllowUserToResizeColumns = False
        Me.TblAttendanceDataGridView.AllowUserToResizeRows = False
        Me.TblAttendanceDataGridView.AutoGenerateColumns = False
        Me.TblAttendanceDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblAttendanceDataGridView.ColumnHeadersHeight = 25
        Me.TblAttendanceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblAttendanceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EventDate, Me.EventType, Me.DataGridViewTextBoxColumn5, Me.TotalAttendance, Me.EventID})
        Me.TblAttendanceDataGridView.DataSource = Me.AttendanceBindingSource
        Me.TblAttendanceDataGridView.Location = New System.Drawing.Point(12, 64)
        Me.TblAttendanceDataGridView.MultiSelect = False
        Me.TblAttendanceDataGridView.Name = "TblAttendanceDataGridView"
        Me.TblAttendanceDataGridView.ReadOnly = True
        Me.TblAttendanceDataGridView.RowHeadersVisible = False
        Me.TblAttendanceDataGridView.RowHeadersWidth = 25
        Me.TblAttendanceDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblAttendanceDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblAttendanceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblAttendanceDataGridView.Size = New System.Drawing.Size(492, 554)
        Me.TblAttendanceDataGridView.TabIndex = 0
        '
        'EventDate
        '
        Me.EventDate.DataPropertyName = "EventDate"
        Me.EventDate.HeaderText = "Date"
        Me.EventDate.Name = "EventDate"
        Me.EventDate.ReadOnly = True
        Me.EventDate.Width = 75
        '
        'EventType
        '
        Me.EventType.DataPropertyName = "EventType"
        Me.EventType.HeaderText = "Event Type"
        Me.EventType.Name = "EventType"
        Me.EventType.ReadOnly = True
        Me.EventType.Width = 115
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'TotalAttendance
        '
        Me.TotalAttendance.DataPropertyName = "TotalAttendance"
        Me.TotalAttendance.HeaderText = "Attendance"
        Me.TotalAttendance.Name = "TotalAttendance"
        Me.TotalAttendance.ReadOnly = True
        '
        'EventID
        '
        Me.EventID.DataPropertyName = "EventID"
        Me.EventID.HeaderText = "EventID"
        Me.EventID.Name = "EventID"
        Me.EventID.ReadOnly = True
        Me.EventID.Visible = False
        '
        'AttendanceBindingSource
        '
        Me.AttendanceBindingSource.DataMember = "Attendance"
        Me.AttendanceBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(57, 6)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 116
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Event")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(102, 6)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 115
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Event")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(12, 6)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 114
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicEditDescriptionList
        '
        Me.PicEditDescriptionList.Image = My.Resources.Resources.edit5
        Me.PicEditDescriptionList.Location = New System.Drawing.Point(1329, 66)
        Me.PicEditDescriptionList.Name = "PicEditDescriptionList"
        Me.PicEditDescriptionList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditDescriptionList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditDescriptionList.TabIndex = 223
        Me.PicEditDescriptionList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditDescriptionList, "Edit Description List")
        '
        'PicEditInstructorList
        '
        Me.PicEditInstructorList.Image = My.Resources.Resources.edit5
        Me.PicEditInstructorList.Location = New System.Drawing.Point(1329, 97)
        Me.PicEditInstructorList.Name = "PicEditInstructorList"
        Me.PicEditInstructorList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditInstructorList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditInstructorList.TabIndex = 224
        Me.PicEditInstructorList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditInstructorList, "Edit Instructor List")
        '
        'PicAddAttendance
        '
        Me.PicAddAttendance.Image = CType(resources.GetObject("PicAddAttendance.Image"), System.Drawing.Image)
        Me.PicAddAttendance.Location = New System.Drawing.Point(9, 6)
        Me.PicAddAttendance.Name = "PicAddAttendance"
        Me.PicAddAttendance.Size = New System.Drawing.Size(28, 26)
        Me.PicAddAttendance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddAttendance.TabIndex = 312
        Me.PicAddAttendance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddAttendance, "Add New Attendance EZ")
        '
        'PicDeleteAttendance
        '
        Me.PicDeleteAttendance.Image = My.Resources.Resources.delete
        Me.PicDeleteAttendance.Location = New System.Drawing.Point(77, 6)
        Me.PicDeleteAttendance.Name = "PicDeleteAttendance"
        Me.PicDeleteAttendance.Size = New System.Drawing.Size(24, 26)
        Me.PicDeleteAttendance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteAttendance.TabIndex = 310
        Me.PicDeleteAttendance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteAttendance, "Delete Selected Attendance")
        '
        'PicFind
        '
        Me.PicFind.Image = My.Resources.Resources.search
        Me.PicFind.Location = New System.Drawing.Point(147, 5)
        Me.PicFind.Name = "PicFind"
        Me.PicFind.Size = New System.Drawing.Size(39, 35)
        Me.PicFind.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFind.TabIndex = 418
        Me.PicFind.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFind, "Find Event")
        '
        'PicSend
        '
        Me.PicSend.Image = My.Resources.Resources.Send_mail
        Me.PicSend.Location = New System.Drawing.Point(192, 5)
        Me.PicSend.Name = "PicSend"
        Me.PicSend.Size = New System.Drawing.Size(39, 35)
        Me.PicSend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSend.TabIndex = 419
        Me.PicSend.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSend, "Share Events")
        '
        'PicAddAttendance1
        '
        Me.PicAddAttendance1.Image = CType(resources.GetObject("PicAddAttendance1.Image"), System.Drawing.Image)
        Me.PicAddAttendance1.Location = New System.Drawing.Point(43, 6)
        Me.PicAddAttendance1.Name = "PicAddAttendance1"
        Me.PicAddAttendance1.Size = New System.Drawing.Size(28, 26)
        Me.PicAddAttendance1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddAttendance1.TabIndex = 421
        Me.PicAddAttendance1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddAttendance1, "Add New Attendance")
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(1329, 130)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 426
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Location List")
        '
        'PicSaveEdit
        '
        Me.PicSaveEdit.Image = CType(resources.GetObject("PicSaveEdit.Image"), System.Drawing.Image)
        Me.PicSaveEdit.Location = New System.Drawing.Point(3, 29)
        Me.PicSaveEdit.Name = "PicSaveEdit"
        Me.PicSaveEdit.Size = New System.Drawing.Size(29, 25)
        Me.PicSaveEdit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveEdit.TabIndex = 123
        Me.PicSaveEdit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveEdit, "Save Changes")
        '
        'PreviousYearButton
        '
        Me.PreviousYearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousYearButton.Location = New System.Drawing.Point(296, 14)
        Me.PreviousYearButton.Name = "PreviousYearButton"
        Me.PreviousYearButton.Size = New System.Drawing.Size(41, 27)
        Me.PreviousYearButton.TabIndex = 436
        Me.PreviousYearButton.TabStop = False
        Me.PreviousYearButton.Text = "<"
        Me.ToolTip1.SetToolTip(Me.PreviousYearButton, "Previous Year")
        Me.PreviousYearButton.UseVisualStyleBackColor = True
        '
        'NextYearButton
        '
        Me.NextYearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextYearButton.Location = New System.Drawing.Point(405, 14)
        Me.NextYearButton.Name = "NextYearButton"
        Me.NextYearButton.Size = New System.Drawing.Size(41, 27)
        Me.NextYearButton.TabIndex = 437
        Me.NextYearButton.TabStop = False
        Me.NextYearButton.Text = ">"
        Me.ToolTip1.SetToolTip(Me.NextYearButton, "Next Year")
        Me.NextYearButton.UseVisualStyleBackColor = True
        '
        'CalculateLosapPointsButton
        '
        Me.CalculateLosapPointsButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateLosapPointsButton.Location = New System.Drawing.Point(873, 99)
        Me.CalculateLosapPointsButton.Name = "CalculateLosapPointsButton"
        Me.CalculateLosapPointsButton.Size = New System.Drawing.Size(121, 24)
        Me.CalculateLosapPointsButton.TabIndex = 440
        Me.CalculateLosapPointsButton.TabStop = False
        Me.CalculateLosapPointsButton.Text = "Calculate Points"
        Me.ToolTip1.SetToolTip(Me.CalculateLosapPointsButton, "Calculate LOSAP Points")
        Me.CalculateLosapPointsButton.UseVisualStyleBackColor = True
        '
        'PicDeleteAttachment
        '
        Me.PicDeleteAttachment.Image = CType(resources.GetObject("PicDeleteAttachment.Image"), System.Drawing.Image)
        Me.PicDeleteAttachment.Location = New System.Drawing.Point(40, 6)
        Me.PicDeleteAttachment.Name = "PicDeleteAttachment"
        Me.PicDeleteAttachment.Size = New System.Drawing.Size(28, 26)
        Me.PicDeleteAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteAttachment.TabIndex = 427
        Me.PicDeleteAttachment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteAttachment, "Delete Selected Attachment")
        '
        'PicAddAttachment
        '
        Me.PicAddAttachment.Image = CType(resources.GetObject("PicAddAttachment.Image"), System.Drawing.Image)
        Me.PicAddAttachment.Location = New System.Drawing.Point(6, 6)
        Me.PicAddAttachment.Name = "PicAddAttachment"
        Me.PicAddAttachment.Size = New System.Drawing.Size(28, 26)
        Me.PicAddAttachment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAddAttachment.TabIndex = 424
        Me.PicAddAttachment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAddAttachment, "Add New Attachment")
        '
        'PicUpdateEducation
        '
        Me.PicUpdateEducation.Image = My.Resources.Resources.refresh2
        Me.PicUpdateEducation.Location = New System.Drawing.Point(150, 6)
        Me.PicUpdateEducation.Name = "PicUpdateEducation"
        Me.PicUpdateEducation.Size = New System.Drawing.Size(24, 26)
        Me.PicUpdateEducation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicUpdateEducation.TabIndex = 310
        Me.PicUpdateEducation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicUpdateEducation, "Update member education records")
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.AttendanceBindingSource, "EventDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(616, 63)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(107, 23)
        Me.DateDateTimePicker.TabIndex = 1
        '
        'DescriptionComboBox
        '
        Me.DescriptionComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DescriptionComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DescriptionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Description", True))
        Me.DescriptionComboBox.FormattingEnabled = True
        Me.DescriptionComboBox.Location = New System.Drawing.Point(1040, 66)
        Me.DescriptionComboBox.Name = "DescriptionComboBox"
        Me.DescriptionComboBox.Size = New System.Drawing.Size(283, 24)
        Me.DescriptionComboBox.TabIndex = 3
        '
        'InstructorComboBox
        '
        Me.InstructorComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.InstructorComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.InstructorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Instructor", True))
        Me.InstructorComboBox.FormattingEnabled = True
        Me.InstructorComboBox.Location = New System.Drawing.Point(1147, 96)
        Me.InstructorComboBox.Name = "InstructorComboBox"
        Me.InstructorComboBox.Size = New System.Drawing.Size(176, 24)
        Me.InstructorComboBox.TabIndex = 6
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(616, 189)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(739, 67)
        Me.NotesTextBox.TabIndex = 10
        '
        'Event_TypeComboBox
        '
        Me.Event_TypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Event_TypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Event_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "EventType", True))
        Me.Event_TypeComboBox.FormattingEnabled = True
        Me.Event_TypeComboBox.Location = New System.Drawing.Point(809, 63)
        Me.Event_TypeComboBox.Name = "Event_TypeComboBox"
        Me.Event_TypeComboBox.Size = New System.Drawing.Size(121, 24)
        Me.Event_TypeComboBox.TabIndex = 2
        '
        'Display_on_CalendarCheckBox
        '
        Me.Display_on_CalendarCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "DisplayOnCalendar", True)
        Me.Display_on_CalendarCheckBox.Location = New System.Drawing.Point(630, 262)
        Me.Display_on_CalendarCheckBox.Name = "Display_on_CalendarCheckBox"
        Me.Display_on_CalendarCheckBox.Size = New System.Drawing.Size(156, 24)
        Me.Display_on_CalendarCheckBox.TabIndex = 11
        Me.Display_on_CalendarCheckBox.Text = "Display on Calendar"
        Me.Display_on_CalendarCheckBox.UseVisualStyleBackColor = True
        '
        'ISO_CreditCheckBox
        '
        Me.ISO_CreditCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "ISOCredit", True)
        Me.ISO_CreditCheckBox.Location = New System.Drawing.Point(1059, 262)
        Me.ISO_CreditCheckBox.Name = "ISO_CreditCheckBox"
        Me.ISO_CreditCheckBox.Size = New System.Drawing.Size(95, 24)
        Me.ISO_CreditCheckBox.TabIndex = 13
        Me.ISO_CreditCheckBox.Text = "ISO Credit"
        Me.ISO_CreditCheckBox.UseVisualStyleBackColor = True
        '
        'Fundraiser_CreditCheckBox
        '
        Me.Fundraiser_CreditCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "FundraiserCredit", True)
        Me.Fundraiser_CreditCheckBox.Location = New System.Drawing.Point(838, 262)
        Me.Fundraiser_CreditCheckBox.Name = "Fundraiser_CreditCheckBox"
        Me.Fundraiser_CreditCheckBox.Size = New System.Drawing.Size(133, 24)
        Me.Fundraiser_CreditCheckBox.TabIndex = 12
        Me.Fundraiser_CreditCheckBox.Text = "Fundraiser Credit"
        Me.Fundraiser_CreditCheckBox.UseVisualStyleBackColor = True
        '
        'LocalTrainingCheckBox
        '
        Me.LocalTrainingCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "LocalTraining", True)
        Me.LocalTrainingCheckBox.Location = New System.Drawing.Point(1229, 262)
        Me.LocalTrainingCheckBox.Name = "LocalTrainingCheckBox"
        Me.LocalTrainingCheckBox.Size = New System.Drawing.Size(109, 24)
        Me.LocalTrainingCheckBox.TabIndex = 14
        Me.LocalTrainingCheckBox.Text = "Local Training"
        Me.LocalTrainingCheckBox.UseVisualStyleBackColor = True
        '
        'LOSAP_PointsNumericUpDown
        '
        Me.LOSAP_PointsNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "LosapPoints", True)
        Me.LOSAP_PointsNumericUpDown.DecimalPlaces = 1
        Me.LOSAP_PointsNumericUpDown.Location = New System.Drawing.Point(809, 100)
        Me.LOSAP_PointsNumericUpDown.Name = "LOSAP_PointsNumericUpDown"
        Me.LOSAP_PointsNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.LOSAP_PointsNumericUpDown.TabIndex = 5
        '
        'EventsTabControl
        '
        Me.EventsTabControl.Controls.Add(Me.Attendance)
        Me.EventsTabControl.Controls.Add(Me.OSHA)
        Me.EventsTabControl.Controls.Add(Me.Attachments)
        Me.EventsTabControl.Location = New System.Drawing.Point(535, 293)
        Me.EventsTabControl.Name = "EventsTabControl"
        Me.EventsTabControl.SelectedIndex = 0
        Me.EventsTabControl.Size = New System.Drawing.Size(820, 329)
        Me.EventsTabControl.TabIndex = 129
        '
        'Attendance
        '
        Me.Attendance.AutoScroll = True
        Me.Attendance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Attendance.Controls.Add(Me.EditAttendancePanel)
        Me.Attendance.Controls.Add(Me.TblAttendanceLinkDataGridView)
        Me.Attendance.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Attendance.Controls.Add(Customers_CustomerIDLabel)
        Me.Attendance.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Attendance.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Attendance.Controls.Add(AttendanceIDLabel)
        Me.Attendance.Controls.Add(Me.AttendanceIDTextBox)
        Me.Attendance.Controls.Add(Me.PicAddAttendance1)
        Me.Attendance.Controls.Add(Me.lblAddAttendance1)
        Me.Attendance.Controls.Add(Me.lblUpdateEducation)
        Me.Attendance.Controls.Add(Me.lblDeleteAttendance)
        Me.Attendance.Controls.Add(Me.lblAddAttendance)
        Me.Attendance.Controls.Add(Me.TotalAttendanceValueLabel)
        Me.Attendance.Controls.Add(Me.TotalAttendanceLabel)
        Me.Attendance.Controls.Add(Me.PicAddAttendance)
        Me.Attendance.Controls.Add(Me.PicUpdateEducation)
        Me.Attendance.Controls.Add(Me.PicDeleteAttendance)
        Me.Attendance.Location = New System.Drawing.Point(4, 25)
        Me.Attendance.Name = "Attendance"
        Me.Attendance.Padding = New System.Windows.Forms.Padding(3)
        Me.Attendance.Size = New System.Drawing.Size(812, 300)
        Me.Attendance.TabIndex = 0
        Me.Attendance.Text = "Attendance"
        '
        'EditAttendancePanel
        '
        Me.EditAttendancePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EditAttendancePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditAttendancePanel.Controls.Add(Me.AttendanceIDTextBox1)
        Me.EditAttendancePanel.Controls.Add(Me.lblMemberName)
        Me.EditAttendancePanel.Controls.Add(Me.CreditHoursNumericUpDown)
        Me.EditAttendancePanel.Controls.Add(Label5)
        Me.EditAttendancePanel.Controls.Add(Me.Panel1)
        Me.EditAttendancePanel.Controls.Add(Me.PicSaveEdit)
        Me.EditAttendancePanel.Location = New System.Drawing.Point(358, 88)
        Me.EditAttendancePanel.Name = "EditAttendancePanel"
        Me.EditAttendancePanel.Size = New System.Drawing.Size(285, 139)
        Me.EditAttendancePanel.TabIndex = 441
        '
        'AttendanceIDTextBox1
        '
        Me.AttendanceIDTextBox1.Location = New System.Drawing.Point(44, 144)
        Me.AttendanceIDTextBox1.Name = "AttendanceIDTextBox1"
        Me.AttendanceIDTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.AttendanceIDTextBox1.TabIndex = 131
        '
        'lblMemberName
        '
        Me.lblMemberName.AutoSize = True
        Me.lblMemberName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemberName.Location = New System.Drawing.Point(23, 69)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(67, 18)
        Me.lblMemberName.TabIndex = 130
        Me.lblMemberName.Text = "Member:"
        '
        'CreditHoursNumericUpDown
        '
        Me.CreditHoursNumericUpDown.DecimalPlaces = 2
        Me.CreditHoursNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.CreditHoursNumericUpDown.Location = New System.Drawing.Point(149, 99)
        Me.CreditHoursNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CreditHoursNumericUpDown.Name = "CreditHoursNumericUpDown"
        Me.CreditHoursNumericUpDown.Size = New System.Drawing.Size(70, 23)
        Me.CreditHoursNumericUpDown.TabIndex = 128
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.PicExit)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(-2, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 25)
        Me.Panel1.TabIndex = 124
        '
        'PicExit
        '
        Me.PicExit.Image = CType(resources.GetObject("PicExit.Image"), System.Drawing.Image)
        Me.PicExit.Location = New System.Drawing.Point(251, 0)
        Me.PicExit.Name = "PicExit"
        Me.PicExit.Size = New System.Drawing.Size(33, 22)
        Me.PicExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicExit.TabIndex = 126
        Me.PicExit.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(123, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Edit Hours"
        '
        'TblAttendanceLinkDataGridView
        '
        Me.TblAttendanceLinkDataGridView.AllowUserToAddRows = False
        Me.TblAttendanceLinkDataGridView.AllowUserToDeleteRows = False
        Me.TblAttendanceLinkDataGridView.AllowUserToResizeColumns = False
        Me.TblAttendanceLinkDataGridView.AllowUserToResizeRows = False
        Me.TblAttendanceLinkDataGridView.AutoGenerateColumns = False
        Me.TblAttendanceLinkDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblAttendanceLinkDataGridView.ColumnHeadersHeight = 25
        Me.TblAttendanceLinkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblAttendanceLinkDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNumberDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.MIDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.CreditHoursDataGridViewTextBoxColumn, Me.TimeStampDataGridViewTextBoxColumn, Me.UserNameDataGridViewTextBoxColumn, Me.AttendanceIDDataGridViewTextBoxColumn, Me.MemberInformation_MemberID})
        Me.TblAttendanceLinkDataGridView.DataSource = Me.AttendanceLinkBindingSource
        Me.TblAttendanceLinkDataGridView.Location = New System.Drawing.Point(9, 48)
        Me.TblAttendanceLinkDataGridView.Name = "TblAttendanceLinkDataGridView"
        Me.TblAttendanceLinkDataGridView.ReadOnly = True
        Me.TblAttendanceLinkDataGridView.RowHeadersVisible = False
        Me.TblAttendanceLinkDataGridView.RowHeadersWidth = 25
        Me.TblAttendanceLinkDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblAttendanceLinkDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblAttendanceLinkDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblAttendanceLinkDataGridView.Size = New System.Drawing.Size(790, 226)
        Me.TblAttendanceLinkDataGridView.TabIndex = 0
        '
        'IDNumberDataGridViewTextBoxColumn
        '
        Me.IDNumberDataGridViewTextBoxColumn.DataPropertyName = "IDNumber"
        Me.IDNumberDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDNumberDataGridViewTextBoxColumn.Name = "IDNumberDataGridViewTextBoxColumn"
        Me.IDNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDNumberDataGridViewTextBoxColumn.Width = 60
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "Last Name"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LastNameDataGridViewTextBoxColumn.Width = 130
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirstNameDataGridViewTextBoxColumn.Width = 130
        '
        'MIDataGridViewTextBoxColumn
        '
        Me.MIDataGridViewTextBoxColumn.DataPropertyName = "MI"
        Me.MIDataGridViewTextBoxColumn.HeaderText = "MI"
        Me.MIDataGridViewTextBoxColumn.Name = "MIDataGridViewTextBoxColumn"
        Me.MIDataGridViewTextBoxColumn.ReadOnly = True
        Me.MIDataGridViewTextBoxColumn.Width = 50
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.HeaderText = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.Name = "SuffixDataGridViewTextBoxColumn"
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        Me.SuffixDataGridViewTextBoxColumn.Width = 60
        '
        'CreditHoursDataGridViewTextBoxColumn
        '
        Me.CreditHoursDataGridViewTextBoxColumn.DataPropertyName = "CreditHours"
        Me.CreditHoursDataGridViewTextBoxColumn.HeaderText = "Credit Hours"
        Me.CreditHoursDataGridViewTextBoxColumn.Name = "CreditHoursDataGridViewTextBoxColumn"
        Me.CreditHoursDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditHoursDataGridViewTextBoxColumn.Width = 90
        '
        'TimeStampDataGridViewTextBoxColumn
        '
        Me.TimeStampDataGridViewTextBoxColumn.DataPropertyName = "TimeStamp"
        Me.TimeStampDataGridViewTextBoxColumn.HeaderText = "Time Stamp"
        Me.TimeStampDataGridViewTextBoxColumn.Name = "TimeStampDataGridViewTextBoxColumn"
        Me.TimeStampDataGridViewTextBoxColumn.ReadOnly = True
        Me.TimeStampDataGridViewTextBoxColumn.Width = 150
        '
        'UserNameDataGridViewTextBoxColumn
        '
        Me.UserNameDataGridViewTextBoxColumn.DataPropertyName = "UserName"
        Me.UserNameDataGridViewTextBoxColumn.HeaderText = "User Name"
        Me.UserNameDataGridViewTextBoxColumn.Name = "UserNameDataGridViewTextBoxColumn"
        Me.UserNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserNameDataGridViewTextBoxColumn.Width = 130
        '
        'AttendanceIDDataGridViewTextBoxColumn
        '
        Me.AttendanceIDDataGridViewTextBoxColumn.DataPropertyName = "AttendanceID"
        Me.AttendanceIDDataGridViewTextBoxColumn.HeaderText = "AttendanceID"
        Me.AttendanceIDDataGridViewTextBoxColumn.Name = "AttendanceIDDataGridViewTextBoxColumn"
        Me.AttendanceIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.AttendanceIDDataGridViewTextBoxColumn.Visible = False
        '
        'MemberInformation_MemberID
        '
        Me.MemberInformation_MemberID.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.HeaderText = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.Name = "MemberInformation_MemberID"
        Me.MemberInformation_MemberID.ReadOnly = True
        Me.MemberInformation_MemberID.Visible = False
        '
        'AttendanceLinkBindingSource
        '
        Me.AttendanceLinkBindingSource.DataMember = "AttendanceLink"
        Me.AttendanceLinkBindingSource.DataSource = Me.DataDemonDataSet
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceLinkBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(708, 240)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(76, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 426
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(180, 240)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(58, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 439
        '
        'AttendanceIDTextBox
        '
        Me.AttendanceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceLinkBindingSource, "AttendanceID", True))
        Me.AttendanceIDTextBox.Location = New System.Drawing.Point(180, 211)
        Me.AttendanceIDTextBox.Name = "AttendanceIDTextBox"
        Me.AttendanceIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AttendanceIDTextBox.TabIndex = 423
        '
        'lblAddAttendance1
        '
        Me.lblAddAttendance1.AutoSize = True
        Me.lblAddAttendance1.BackColor = System.Drawing.Color.Transparent
        Me.lblAddAttendance1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddAttendance1.ForeColor = System.Drawing.Color.Black
        Me.lblAddAttendance1.Location = New System.Drawing.Point(44, 32)
        Me.lblAddAttendance1.Name = "lblAddAttendance1"
        Me.lblAddAttendance1.Size = New System.Drawing.Size(26, 13)
        Me.lblAddAttendance1.TabIndex = 422
        Me.lblAddAttendance1.Text = "Add"
        Me.lblAddAttendance1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUpdateEducation
        '
        Me.lblUpdateEducation.AutoSize = True
        Me.lblUpdateEducation.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdateEducation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateEducation.ForeColor = System.Drawing.Color.Black
        Me.lblUpdateEducation.Location = New System.Drawing.Point(126, 32)
        Me.lblUpdateEducation.Name = "lblUpdateEducation"
        Me.lblUpdateEducation.Size = New System.Drawing.Size(92, 13)
        Me.lblUpdateEducation.TabIndex = 417
        Me.lblUpdateEducation.Text = "Update Education"
        Me.lblUpdateEducation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDeleteAttendance
        '
        Me.lblDeleteAttendance.AutoSize = True
        Me.lblDeleteAttendance.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteAttendance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteAttendance.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteAttendance.Location = New System.Drawing.Point(72, 32)
        Me.lblDeleteAttendance.Name = "lblDeleteAttendance"
        Me.lblDeleteAttendance.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteAttendance.TabIndex = 417
        Me.lblDeleteAttendance.Text = "Delete"
        Me.lblDeleteAttendance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddAttendance
        '
        Me.lblAddAttendance.AutoSize = True
        Me.lblAddAttendance.BackColor = System.Drawing.Color.Transparent
        Me.lblAddAttendance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddAttendance.ForeColor = System.Drawing.Color.Black
        Me.lblAddAttendance.Location = New System.Drawing.Point(11, 32)
        Me.lblAddAttendance.Name = "lblAddAttendance"
        Me.lblAddAttendance.Size = New System.Drawing.Size(26, 13)
        Me.lblAddAttendance.TabIndex = 416
        Me.lblAddAttendance.Text = "Add"
        Me.lblAddAttendance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TotalAttendanceValueLabel
        '
        Me.TotalAttendanceValueLabel.AutoSize = True
        Me.TotalAttendanceValueLabel.Location = New System.Drawing.Point(143, 277)
        Me.TotalAttendanceValueLabel.Name = "TotalAttendanceValueLabel"
        Me.TotalAttendanceValueLabel.Size = New System.Drawing.Size(15, 16)
        Me.TotalAttendanceValueLabel.TabIndex = 318
        Me.TotalAttendanceValueLabel.Text = "0"
        '
        'TotalAttendanceLabel
        '
        Me.TotalAttendanceLabel.AutoSize = True
        Me.TotalAttendanceLabel.Location = New System.Drawing.Point(35, 277)
        Me.TotalAttendanceLabel.Name = "TotalAttendanceLabel"
        Me.TotalAttendanceLabel.Size = New System.Drawing.Size(110, 16)
        Me.TotalAttendanceLabel.TabIndex = 317
        Me.TotalAttendanceLabel.Text = "Total Attendance:"
        '
        'OSHA
        '
        Me.OSHA.AutoScroll = True
        Me.OSHA.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.OSHA.Controls.Add(Me.TotalHoursLabel)
        Me.OSHA.Controls.Add(Label3)
        Me.OSHA.Controls.Add(Label2)
        Me.OSHA.Controls.Add(Label1)
        Me.OSHA.Controls.Add(OSHA_BailoutLabel)
        Me.OSHA.Controls.Add(Me.OSHA_BailoutNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Fire_ExtinguishersLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Fire_ExtinguishersNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Work_Place_ViolenceLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Work_Place_ViolenceNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Right_To_KnowLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Right_To_KnowNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_HAZMAT_ResponseLabel)
        Me.OSHA.Controls.Add(Me.OSHA_HAZMAT_ResponseNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_BloodBorn_PathogenLabel)
        Me.OSHA.Controls.Add(Me.OSHA_BloodBorn_PathogenNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Self_Containd_Breathing_ApparatusLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_AccountabilityLabel)
        Me.OSHA.Controls.Add(Me.OSHA_AccountabilityNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Recent_Developments_in_SafetyLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Recent_Developments_in_SafetyNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Fire_Scene_SafetyLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Fire_Scene_SafetyNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Fire_Station_SafetyLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Fire_Station_SafetyNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Equipment_SafetyLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Equipment_SafetyNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Personal_Protective_EquipmentLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Personal_Protective_EquipmentNumericUpDown)
        Me.OSHA.Controls.Add(OSHA_Responce_SafetyLabel)
        Me.OSHA.Controls.Add(Me.OSHA_Responce_SafetyNumericUpDown)
        Me.OSHA.Controls.Add(Me.OHSA_Hazzard_RecognitionNumericUpDown)
        Me.OSHA.Controls.Add(OHSA_Hazzard_RecognitionLabel)
        Me.OSHA.Location = New System.Drawing.Point(4, 25)
        Me.OSHA.Name = "OSHA"
        Me.OSHA.Padding = New System.Windows.Forms.Padding(3)
        Me.OSHA.Size = New System.Drawing.Size(812, 300)
        Me.OSHA.TabIndex = 1
        Me.OSHA.Text = "OSHA"
        '
        'TotalHoursLabel
        '
        Me.TotalHoursLabel.AutoSize = True
        Me.TotalHoursLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalHoursLabel.Location = New System.Drawing.Point(122, 269)
        Me.TotalHoursLabel.Name = "TotalHoursLabel"
        Me.TotalHoursLabel.Size = New System.Drawing.Size(41, 19)
        Me.TotalHoursLabel.TabIndex = 319
        Me.TotalHoursLabel.Text = "0.00"
        '
        'OSHA_BailoutNumericUpDown
        '
        Me.OSHA_BailoutNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHABailout", True)
        Me.OSHA_BailoutNumericUpDown.DecimalPlaces = 2
        Me.OSHA_BailoutNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_BailoutNumericUpDown.Location = New System.Drawing.Point(287, 216)
        Me.OSHA_BailoutNumericUpDown.Name = "OSHA_BailoutNumericUpDown"
        Me.OSHA_BailoutNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_BailoutNumericUpDown.TabIndex = 20
        '
        'OSHA_Fire_ExtinguishersNumericUpDown
        '
        Me.OSHA_Fire_ExtinguishersNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAFireExtinguishers", True)
        Me.OSHA_Fire_ExtinguishersNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Fire_ExtinguishersNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Fire_ExtinguishersNumericUpDown.Location = New System.Drawing.Point(287, 187)
        Me.OSHA_Fire_ExtinguishersNumericUpDown.Name = "OSHA_Fire_ExtinguishersNumericUpDown"
        Me.OSHA_Fire_ExtinguishersNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.OSHA_Fire_ExtinguishersNumericUpDown.TabIndex = 19
        '
        'OSHA_Work_Place_ViolenceNumericUpDown
        '
        Me.OSHA_Work_Place_ViolenceNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAWorkPlaceViolence", True)
        Me.OSHA_Work_Place_ViolenceNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Work_Place_ViolenceNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Work_Place_ViolenceNumericUpDown.Location = New System.Drawing.Point(287, 158)
        Me.OSHA_Work_Place_ViolenceNumericUpDown.Name = "OSHA_Work_Place_ViolenceNumericUpDown"
        Me.OSHA_Work_Place_ViolenceNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.OSHA_Work_Place_ViolenceNumericUpDown.TabIndex = 18
        '
        'OSHA_Right_To_KnowNumericUpDown
        '
        Me.OSHA_Right_To_KnowNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHARightToKnow", True)
        Me.OSHA_Right_To_KnowNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Right_To_KnowNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Right_To_KnowNumericUpDown.Location = New System.Drawing.Point(287, 129)
        Me.OSHA_Right_To_KnowNumericUpDown.Name = "OSHA_Right_To_KnowNumericUpDown"
        Me.OSHA_Right_To_KnowNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.OSHA_Right_To_KnowNumericUpDown.TabIndex = 17
        '
        'OSHA_HAZMAT_ResponseNumericUpDown
        '
        Me.OSHA_HAZMAT_ResponseNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAHAZMATResponse", True)
        Me.OSHA_HAZMAT_ResponseNumericUpDown.DecimalPlaces = 2
        Me.OSHA_HAZMAT_ResponseNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_HAZMAT_ResponseNumericUpDown.Location = New System.Drawing.Point(287, 100)
        Me.OSHA_HAZMAT_ResponseNumericUpDown.Name = "OSHA_HAZMAT_ResponseNumericUpDown"
        Me.OSHA_HAZMAT_ResponseNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.OSHA_HAZMAT_ResponseNumericUpDown.TabIndex = 16
        '
        'OSHA_BloodBorn_PathogenNumericUpDown
        '
        Me.OSHA_BloodBorn_PathogenNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHABloodBornPathogen", True)
        Me.OSHA_BloodBorn_PathogenNumericUpDown.DecimalPlaces = 2
        Me.OSHA_BloodBorn_PathogenNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_BloodBorn_PathogenNumericUpDown.Location = New System.Drawing.Point(287, 71)
        Me.OSHA_BloodBorn_PathogenNumericUpDown.Name = "OSHA_BloodBorn_PathogenNumericUpDown"
        Me.OSHA_BloodBorn_PathogenNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.OSHA_BloodBorn_PathogenNumericUpDown.TabIndex = 14
        '
        'OSHA_Self_Containd_Breathing_ApparatusNumericUpDown
        '
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHASelfContaindBreathingApparatus", True)
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Location = New System.Drawing.Point(287, 42)
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Name = "OSHA_Self_Containd_Breathing_ApparatusNumericUpDown"
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.TabIndex = 13
        '
        'OSHA_AccountabilityNumericUpDown
        '
        Me.OSHA_AccountabilityNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAAccountability", True)
        Me.OSHA_AccountabilityNumericUpDown.DecimalPlaces = 2
        Me.OSHA_AccountabilityNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_AccountabilityNumericUpDown.Location = New System.Drawing.Point(673, 216)
        Me.OSHA_AccountabilityNumericUpDown.Name = "OSHA_AccountabilityNumericUpDown"
        Me.OSHA_AccountabilityNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_AccountabilityNumericUpDown.TabIndex = 27
        '
        'OSHA_Recent_Developments_in_SafetyNumericUpDown
        '
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHARecentDevelopmentsInSafety", True)
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.Location = New System.Drawing.Point(673, 245)
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.Name = "OSHA_Recent_Developments_in_SafetyNumericUpDown"
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.TabIndex = 28
        Me.OSHA_Recent_Developments_in_SafetyNumericUpDown.TabStop = False
        '
        'OSHA_Fire_Scene_SafetyNumericUpDown
        '
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAFireSceneSafety", True)
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.Location = New System.Drawing.Point(673, 187)
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.Name = "OSHA_Fire_Scene_SafetyNumericUpDown"
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_Fire_Scene_SafetyNumericUpDown.TabIndex = 26
        '
        'OSHA_Fire_Station_SafetyNumericUpDown
        '
        Me.OSHA_Fire_Station_SafetyNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAFireStationSafety", True)
        Me.OSHA_Fire_Station_SafetyNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Fire_Station_SafetyNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Fire_Station_SafetyNumericUpDown.Location = New System.Drawing.Point(673, 158)
        Me.OSHA_Fire_Station_SafetyNumericUpDown.Name = "OSHA_Fire_Station_SafetyNumericUpDown"
        Me.OSHA_Fire_Station_SafetyNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_Fire_Station_SafetyNumericUpDown.TabIndex = 25
        '
        'OSHA_Equipment_SafetyNumericUpDown
        '
        Me.OSHA_Equipment_SafetyNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAEquipmentSafety", True)
        Me.OSHA_Equipment_SafetyNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Equipment_SafetyNumericUpDown.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.OSHA_Equipment_SafetyNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Equipment_SafetyNumericUpDown.Location = New System.Drawing.Point(673, 129)
        Me.OSHA_Equipment_SafetyNumericUpDown.Name = "OSHA_Equipment_SafetyNumericUpDown"
        Me.OSHA_Equipment_SafetyNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_Equipment_SafetyNumericUpDown.TabIndex = 24
        '
        'OSHA_Personal_Protective_EquipmentNumericUpDown
        '
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAPersonalProtectiveEquipment", True)
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.Location = New System.Drawing.Point(673, 100)
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.Name = "OSHA_Personal_Protective_EquipmentNumericUpDown"
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_Personal_Protective_EquipmentNumericUpDown.TabIndex = 23
        '
        'OSHA_Responce_SafetyNumericUpDown
        '
        Me.OSHA_Responce_SafetyNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OSHAResponceSafety", True)
        Me.OSHA_Responce_SafetyNumericUpDown.DecimalPlaces = 2
        Me.OSHA_Responce_SafetyNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OSHA_Responce_SafetyNumericUpDown.Location = New System.Drawing.Point(673, 71)
        Me.OSHA_Responce_SafetyNumericUpDown.Name = "OSHA_Responce_SafetyNumericUpDown"
        Me.OSHA_Responce_SafetyNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OSHA_Responce_SafetyNumericUpDown.TabIndex = 22
        '
        'OHSA_Hazzard_RecognitionNumericUpDown
        '
        Me.OHSA_Hazzard_RecognitionNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "OHSAHazzardRecognition", True)
        Me.OHSA_Hazzard_RecognitionNumericUpDown.DecimalPlaces = 2
        Me.OHSA_Hazzard_RecognitionNumericUpDown.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.OHSA_Hazzard_RecognitionNumericUpDown.Location = New System.Drawing.Point(673, 42)
        Me.OHSA_Hazzard_RecognitionNumericUpDown.Name = "OHSA_Hazzard_RecognitionNumericUpDown"
        Me.OHSA_Hazzard_RecognitionNumericUpDown.Size = New System.Drawing.Size(58, 23)
        Me.OHSA_Hazzard_RecognitionNumericUpDown.TabIndex = 21
        '
        'Attachments
        '
        Me.Attachments.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Attachments.Controls.Add(Me.AttachmentsListBox)
        Me.Attachments.Controls.Add(Me.PicDeleteAttachment)
        Me.Attachments.Controls.Add(Me.PicAddAttachment)
        Me.Attachments.Controls.Add(Me.lblDeleteAttachment)
        Me.Attachments.Controls.Add(Me.lblAddAttachment)
        Me.Attachments.Controls.Add(Me.Label6)
        Me.Attachments.Location = New System.Drawing.Point(4, 25)
        Me.Attachments.Name = "Attachments"
        Me.Attachments.Padding = New System.Windows.Forms.Padding(3)
        Me.Attachments.Size = New System.Drawing.Size(812, 300)
        Me.Attachments.TabIndex = 2
        Me.Attachments.Text = "Attachments"
        '
        'AttachmentsListBox
        '
        Me.AttachmentsListBox.AllowDrop = True
        Me.AttachmentsListBox.ContextMenuStrip = Me.AttachmentsContextMenuStrip
        Me.AttachmentsListBox.FormattingEnabled = True
        Me.AttachmentsListBox.ItemHeight = 16
        Me.AttachmentsListBox.Location = New System.Drawing.Point(11, 64)
        Me.AttachmentsListBox.Name = "AttachmentsListBox"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(788, 228)
        Me.AttachmentsListBox.TabIndex = 428
        '
        'AttachmentsContextMenuStrip
        '
        Me.AttachmentsContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.Paste_ToolStripMenuItem, Me.Open_ToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.AttachmentsContextMenuStrip.Name = "ContextMenuStrip1"
        Me.AttachmentsContextMenuStrip.Size = New System.Drawing.Size(239, 92)
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Image = My.Resources.Resources.Add
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AddToolStripMenuItem.Text = "Browse to add new attachment"
        '
        'Paste_ToolStripMenuItem
        '
        Me.Paste_ToolStripMenuItem.Image = CType(resources.GetObject("Paste_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Paste_ToolStripMenuItem.Name = "Paste_ToolStripMenuItem"
        Me.Paste_ToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Paste_ToolStripMenuItem.Text = "Paste attachment"
        Me.Paste_ToolStripMenuItem.ToolTipText = "Paste Attachment"
        '
        'Open_ToolStripMenuItem
        '
        Me.Open_ToolStripMenuItem.Image = My.Resources.Resources.search
        Me.Open_ToolStripMenuItem.Name = "Open_ToolStripMenuItem"
        Me.Open_ToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Open_ToolStripMenuItem.Text = "Open selected attachment"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = My.Resources.Resources.delete
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete selected attachment"
        '
        'lblDeleteAttachment
        '
        Me.lblDeleteAttachment.AutoSize = True
        Me.lblDeleteAttachment.BackColor = System.Drawing.Color.Transparent
        Me.lblDeleteAttachment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteAttachment.ForeColor = System.Drawing.Color.Black
        Me.lblDeleteAttachment.Location = New System.Drawing.Point(34, 32)
        Me.lblDeleteAttachment.Name = "lblDeleteAttachment"
        Me.lblDeleteAttachment.Size = New System.Drawing.Size(38, 13)
        Me.lblDeleteAttachment.TabIndex = 426
        Me.lblDeleteAttachment.Text = "Delete"
        Me.lblDeleteAttachment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAddAttachment
        '
        Me.lblAddAttachment.AutoSize = True
        Me.lblAddAttachment.BackColor = System.Drawing.Color.Transparent
        Me.lblAddAttachment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddAttachment.ForeColor = System.Drawing.Color.Black
        Me.lblAddAttachment.Location = New System.Drawing.Point(8, 32)
        Me.lblAddAttachment.Name = "lblAddAttachment"
        Me.lblAddAttachment.Size = New System.Drawing.Size(26, 13)
        Me.lblAddAttachment.TabIndex = 425
        Me.lblAddAttachment.Text = "Add"
        Me.lblAddAttachment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(150, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 16)
        Me.Label6.TabIndex = 423
        Me.Label6.Text = "Double click file to view"
        '
        'EventStartTime
        '
        Me.EventStartTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "StartTime", True))
        Me.EventStartTime.Location = New System.Drawing.Point(616, 99)
        Me.EventStartTime.Mask = "00:00"
        Me.EventStartTime.Name = "EventStartTime"
        Me.EventStartTime.Size = New System.Drawing.Size(40, 23)
        Me.EventStartTime.TabIndex = 4
        '
        'Drill_Length__hrs_NumericUpDown
        '
        Me.Drill_Length__hrs_NumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "DrillLength", True)
        Me.Drill_Length__hrs_NumericUpDown.DecimalPlaces = 1
        Me.Drill_Length__hrs_NumericUpDown.Location = New System.Drawing.Point(896, 134)
        Me.Drill_Length__hrs_NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Drill_Length__hrs_NumericUpDown.Name = "Drill_Length__hrs_NumericUpDown"
        Me.Drill_Length__hrs_NumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.Drill_Length__hrs_NumericUpDown.TabIndex = 8
        '
        'WarningProvider1
        '
        Me.WarningProvider1.ContainerControl = Me
        Me.WarningProvider1.Icon = CType(resources.GetObject("WarningProvider1.Icon"), System.Drawing.Icon)
        '
        'AttendanceLabel
        '
        Me.AttendanceLabel.AutoSize = True
        Me.AttendanceLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttendanceLabel.Location = New System.Drawing.Point(580, 6)
        Me.AttendanceLabel.Name = "AttendanceLabel"
        Me.AttendanceLabel.Size = New System.Drawing.Size(199, 29)
        Me.AttendanceLabel.TabIndex = 402
        Me.AttendanceLabel.Text = "Event Attendance"
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(103, 42)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 417
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(63, 42)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 416
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(16, 42)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 415
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFind
        '
        Me.lblFind.AutoSize = True
        Me.lblFind.BackColor = System.Drawing.Color.Transparent
        Me.lblFind.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFind.ForeColor = System.Drawing.Color.Black
        Me.lblFind.Location = New System.Drawing.Point(154, 41)
        Me.lblFind.Name = "lblFind"
        Me.lblFind.Size = New System.Drawing.Size(27, 13)
        Me.lblFind.TabIndex = 419
        Me.lblFind.Text = "Find"
        Me.lblFind.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 1000
        '
        'LocationPic
        '
        Me.LocationPic.Image = CType(resources.GetObject("LocationPic.Image"), System.Drawing.Image)
        Me.LocationPic.Location = New System.Drawing.Point(1040, 129)
        Me.LocationPic.Name = "LocationPic"
        Me.LocationPic.Size = New System.Drawing.Size(24, 23)
        Me.LocationPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LocationPic.TabIndex = 427
        Me.LocationPic.TabStop = False
        '
        'ReminderPic
        '
        Me.ReminderPic.Image = CType(resources.GetObject("ReminderPic.Image"), System.Drawing.Image)
        Me.ReminderPic.Location = New System.Drawing.Point(510, 133)
        Me.ReminderPic.Name = "ReminderPic"
        Me.ReminderPic.Size = New System.Drawing.Size(24, 23)
        Me.ReminderPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReminderPic.TabIndex = 430
        Me.ReminderPic.TabStop = False
        '
        'ReminderComboBox
        '
        Me.ReminderComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ReminderComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ReminderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Reminder", True))
        Me.ReminderComboBox.FormattingEnabled = True
        Me.ReminderComboBox.Items.AddRange(New Object() {"None", "15 Minutes", "30 Minutes", "1 Hour", "2 Hours", "3 Hours", "1 Day", "2 Days", "3 Days"})
        Me.ReminderComboBox.Location = New System.Drawing.Point(616, 133)
        Me.ReminderComboBox.Name = "ReminderComboBox"
        Me.ReminderComboBox.Size = New System.Drawing.Size(107, 24)
        Me.ReminderComboBox.TabIndex = 7
        '
        'ClockPic
        '
        Me.ClockPic.Image = CType(resources.GetObject("ClockPic.Image"), System.Drawing.Image)
        Me.ClockPic.Location = New System.Drawing.Point(510, 99)
        Me.ClockPic.Name = "ClockPic"
        Me.ClockPic.Size = New System.Drawing.Size(24, 23)
        Me.ClockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ClockPic.TabIndex = 431
        Me.ClockPic.TabStop = False
        '
        'HourglassPic
        '
        Me.HourglassPic.Image = CType(resources.GetObject("HourglassPic.Image"), System.Drawing.Image)
        Me.HourglassPic.Location = New System.Drawing.Point(779, 133)
        Me.HourglassPic.Name = "HourglassPic"
        Me.HourglassPic.Size = New System.Drawing.Size(24, 23)
        Me.HourglassPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HourglassPic.TabIndex = 432
        Me.HourglassPic.TabStop = False
        '
        'InstructorPic
        '
        Me.InstructorPic.Image = CType(resources.GetObject("InstructorPic.Image"), System.Drawing.Image)
        Me.InstructorPic.Location = New System.Drawing.Point(1040, 100)
        Me.InstructorPic.Name = "InstructorPic"
        Me.InstructorPic.Size = New System.Drawing.Size(24, 23)
        Me.InstructorPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.InstructorPic.TabIndex = 433
        Me.InstructorPic.TabStop = False
        '
        'LocationComboBox
        '
        Me.LocationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LocationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Location", True))
        Me.LocationComboBox.FormattingEnabled = True
        Me.LocationComboBox.Location = New System.Drawing.Point(1147, 129)
        Me.LocationComboBox.Name = "LocationComboBox"
        Me.LocationComboBox.Size = New System.Drawing.Size(176, 24)
        Me.LocationComboBox.TabIndex = 9
        '
        'IDNumber
        '
        Me.IDNumber.DataPropertyName = "IDNumber"
        Me.IDNumber.HeaderText = "ID"
        Me.IDNumber.Name = "IDNumber"
        Me.IDNumber.Width = 70
        '
        'LastName
        '
        Me.LastName.DataPropertyName = "LastName"
        Me.LastName.HeaderText = "Last Name"
        Me.LastName.Name = "LastName"
        Me.LastName.Width = 120
        '
        'FirstName
        '
        Me.FirstName.DataPropertyName = "FirstName"
        Me.FirstName.HeaderText = "First Name"
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Width = 120
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MI"
        Me.DataGridViewTextBoxColumn34.HeaderText = "MI"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Suffix"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Suffix"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 50
        '
        'CreditHours
        '
        Me.CreditHours.DataPropertyName = "CreditHours"
        Me.CreditHours.HeaderText = "Hours"
        Me.CreditHours.Name = "CreditHours"
        Me.CreditHours.Width = 70
        '
        'TimeStamp
        '
        Me.TimeStamp.DataPropertyName = "TimeStamp"
        Me.TimeStamp.HeaderText = "Time Stamp"
        Me.TimeStamp.Name = "TimeStamp"
        Me.TimeStamp.Width = 150
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDNumber"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IDNumber"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'AttendanceTableAdapter
        '
        Me.AttendanceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.AttendanceTableAdapter = Me.AttendanceTableAdapter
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
        'AttendanceLinkTableAdapter
        '
        Me.AttendanceLinkTableAdapter.ClearBeforeFill = True
        '
        'lblEventYear
        '
        Me.lblEventYear.AutoSize = True
        Me.lblEventYear.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEventYear.Location = New System.Drawing.Point(343, 13)
        Me.lblEventYear.Name = "lblEventYear"
        Me.lblEventYear.Size = New System.Drawing.Size(56, 25)
        Me.lblEventYear.TabIndex = 438
        Me.lblEventYear.Text = "2022"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'EventIDTextBox
        '
        Me.EventIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "EventID", True))
        Me.EventIDTextBox.Location = New System.Drawing.Point(108, 685)
        Me.EventIDTextBox.Name = "EventIDTextBox"
        Me.EventIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EventIDTextBox.TabIndex = 444
        '
        'TrainingTableAdapter
        '
        Me.TrainingTableAdapter.ClearBeforeFill = True
        '
        'TrainingBindingSource
        '
        Me.TrainingBindingSource.DataMember = "Training"
        Me.TrainingBindingSource.DataSource = Me.DataDemonDataSet
        '
        'TotalAttendanceNumericUpDown
        '
        Me.TotalAttendanceNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "TotalAttendance", True)
        Me.TotalAttendanceNumericUpDown.Location = New System.Drawing.Point(363, 681)
        Me.TotalAttendanceNumericUpDown.Name = "TotalAttendanceNumericUpDown"
        Me.TotalAttendanceNumericUpDown.Size = New System.Drawing.Size(62, 23)
        Me.TotalAttendanceNumericUpDown.TabIndex = 445
        '
        'ClassNumberTextBox
        '
        Me.ClassNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "ClassNumber", True))
        Me.ClassNumberTextBox.Location = New System.Drawing.Point(1147, 160)
        Me.ClassNumberTextBox.Name = "ClassNumberTextBox"
        Me.ClassNumberTextBox.Size = New System.Drawing.Size(176, 23)
        Me.ClassNumberTextBox.TabIndex = 10
        '
        'frmEventAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1375, 631)
        Me.Controls.Add(ClassNumberLabel)
        Me.Controls.Add(Me.ClassNumberTextBox)
        Me.Controls.Add(TotalAttendanceLabel1)
        Me.Controls.Add(Me.TotalAttendanceNumericUpDown)
        Me.Controls.Add(Me.TblAttendanceDataGridView)
        Me.Controls.Add(Me.EventIDTextBox)
        Me.Controls.Add(EventIDLabel)
        Me.Controls.Add(Me.CalculateLosapPointsButton)
        Me.Controls.Add(Me.lblEventYear)
        Me.Controls.Add(Me.PreviousYearButton)
        Me.Controls.Add(Me.NextYearButton)
        Me.Controls.Add(Me.LocationComboBox)
        Me.Controls.Add(Me.InstructorPic)
        Me.Controls.Add(Me.HourglassPic)
        Me.Controls.Add(Me.ClockPic)
        Me.Controls.Add(Me.ReminderPic)
        Me.Controls.Add(ReminderLabel)
        Me.Controls.Add(Me.ReminderComboBox)
        Me.Controls.Add(Me.LocationPic)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.PicFind)
        Me.Controls.Add(Me.PicSend)
        Me.Controls.Add(Me.lblFind)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.AttendanceLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.Drill_Length__hrs_NumericUpDown)
        Me.Controls.Add(Me.PicEditInstructorList)
        Me.Controls.Add(Me.PicEditDescriptionList)
        Me.Controls.Add(Me.EventStartTime)
        Me.Controls.Add(Me.EventsTabControl)
        Me.Controls.Add(Drill_Length__hrs_Label)
        Me.Controls.Add(LOSAP_PointsLabel)
        Me.Controls.Add(Me.LOSAP_PointsNumericUpDown)
        Me.Controls.Add(Me.LocalTrainingCheckBox)
        Me.Controls.Add(Me.Fundraiser_CreditCheckBox)
        Me.Controls.Add(Me.ISO_CreditCheckBox)
        Me.Controls.Add(Me.Display_on_CalendarCheckBox)
        Me.Controls.Add(Event_TypeLabel)
        Me.Controls.Add(Me.Event_TypeComboBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(InstructorLabel)
        Me.Controls.Add(Me.InstructorComboBox)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionComboBox)
        Me.Controls.Add(Start_TimeLabel)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEventAttendance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Event Attendance"
        CType(Me.TblAttendanceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditDescriptionList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditInstructorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttendance1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeleteAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAddAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUpdateEducation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventsTabControl.ResumeLayout(False)
        Me.Attendance.ResumeLayout(False)
        Me.Attendance.PerformLayout()
        Me.EditAttendancePanel.ResumeLayout(False)
        Me.EditAttendancePanel.PerformLayout()
        CType(Me.CreditHoursNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAttendanceLinkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceLinkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OSHA.ResumeLayout(False)
        Me.OSHA.PerformLayout()
        CType(Me.OSHA_BailoutNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Fire_ExtinguishersNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Work_Place_ViolenceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Right_To_KnowNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_HAZMAT_ResponseNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_BloodBorn_PathogenNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Self_Containd_Breathing_ApparatusNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_AccountabilityNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Recent_Developments_in_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Fire_Scene_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Fire_Station_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Equipment_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Personal_Protective_EquipmentNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSHA_Responce_SafetyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OHSA_Hazzard_RecognitionNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Attachments.ResumeLayout(False)
        Me.Attachments.PerformLayout()
        Me.AttachmentsContextMenuStrip.ResumeLayout(False)
        CType(Me.Drill_Length__hrs_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HourglassPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstructorPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalAttendanceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
