<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEditCalendar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateLabel As System.Windows.Forms.Label
        Dim Start_TimeLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Drill_Length__hrs_Label As System.Windows.Forms.Label
        Dim EventIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim ReminderLabel1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim TotalAttendanceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditCalendar))
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AttendanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.DescriptionComboBox = New System.Windows.Forms.ComboBox()
        Me.StartTime = New System.Windows.Forms.MaskedTextBox()
        Me.Display_on_CalendarCheckBox = New System.Windows.Forms.CheckBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.EditEventList = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.RecurringPic = New System.Windows.Forms.PictureBox()
        Me.ReminderPic = New System.Windows.Forms.PictureBox()
        Me.LocationPic = New System.Windows.Forms.PictureBox()
        Me.LOSAP_PointsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LabelNote = New System.Windows.Forms.Label()
        Me.CalendarLabel = New System.Windows.Forms.Label()
        Me.LabelNotes1 = New System.Windows.Forms.Label()
        Me.LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.ClockPic = New System.Windows.Forms.PictureBox()
        Me.Drill_Length__hrs_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.HourglassPic = New System.Windows.Forms.PictureBox()
        Me.EventIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.AttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.AttendanceTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ReminderComboBox = New System.Windows.Forms.ComboBox()
        Me.LocalTrainingCheckBox = New System.Windows.Forms.CheckBox()
        Me.Fundraiser_CreditCheckBox = New System.Windows.Forms.CheckBox()
        Me.ISO_CreditCheckBox = New System.Windows.Forms.CheckBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OccurancesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OccurenceCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.okButton = New System.Windows.Forms.Button()
        Me.DayOfWeekTextBox = New System.Windows.Forms.TextBox()
        Me.WeekOfMonthTextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.DayTextBox = New System.Windows.Forms.TextBox()
        Me.TotalAttendanceNumericUpDown = New System.Windows.Forms.NumericUpDown()
        DateLabel = New System.Windows.Forms.Label()
        Start_TimeLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Drill_Length__hrs_Label = New System.Windows.Forms.Label()
        EventIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        ReminderLabel1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        TotalAttendanceLabel = New System.Windows.Forms.Label()
        CType(Me.AttendanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditEventList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecurringPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClockPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Drill_Length__hrs_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourglassPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OccurancesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalAttendanceNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(75, 58)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 2
        DateLabel.Text = "Date:"
        '
        'Start_TimeLabel
        '
        Start_TimeLabel.AutoSize = True
        Start_TimeLabel.Location = New System.Drawing.Point(41, 90)
        Start_TimeLabel.Name = "Start_TimeLabel"
        Start_TimeLabel.Size = New System.Drawing.Size(74, 16)
        Start_TimeLabel.TabIndex = 4
        Start_TimeLabel.Text = "Start Time:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(302, 58)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(76, 16)
        DescriptionLabel.TabIndex = 6
        DescriptionLabel.Text = "Description:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(70, 171)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 119
        NotesLabel.Text = "Notes:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(318, 92)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(60, 16)
        LocationLabel.TabIndex = 402
        LocationLabel.Text = "Location:"
        '
        'Drill_Length__hrs_Label
        '
        Drill_Length__hrs_Label.AutoSize = True
        Drill_Length__hrs_Label.Location = New System.Drawing.Point(33, 122)
        Drill_Length__hrs_Label.Name = "Drill_Length__hrs_Label"
        Drill_Length__hrs_Label.Size = New System.Drawing.Size(81, 16)
        Drill_Length__hrs_Label.TabIndex = 426
        Drill_Length__hrs_Label.Text = "Event Hours:"
        '
        'EventIDLabel
        '
        EventIDLabel.AutoSize = True
        EventIDLabel.Location = New System.Drawing.Point(146, 735)
        EventIDLabel.Name = "EventIDLabel"
        EventIDLabel.Size = New System.Drawing.Size(60, 16)
        EventIDLabel.TabIndex = 429
        EventIDLabel.Text = "Event ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(57, 762)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 430
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(454, 730)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(84, 16)
        Label1.TabIndex = 432
        Label1.Text = "Losap Points:"
        '
        'ReminderLabel1
        '
        ReminderLabel1.AutoSize = True
        ReminderLabel1.Location = New System.Drawing.Point(310, 126)
        ReminderLabel1.Name = "ReminderLabel1"
        ReminderLabel1.Size = New System.Drawing.Size(68, 16)
        ReminderLabel1.TabIndex = 432
        ReminderLabel1.Text = "Reminder:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(349, 342)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(94, 16)
        Label4.TabIndex = 432
        Label4.Text = "of every month"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(189, 371)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(118, 16)
        Label6.TabIndex = 432
        Label6.Text = "day of every month"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(523, 342)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(79, 16)
        Label2.TabIndex = 432
        Label2.Text = "Occurences:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.AttendanceBindingSource, "EventDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(121, 53)
        Me.DateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(107, 23)
        Me.DateDateTimePicker.TabIndex = 433
        Me.DateDateTimePicker.TabStop = False
        '
        'AttendanceBindingSource
        '
        Me.AttendanceBindingSource.DataMember = "Attendance"
        Me.AttendanceBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.EnforceConstraints = False
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DescriptionComboBox
        '
        Me.DescriptionComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DescriptionComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DescriptionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Description", True))
        Me.DescriptionComboBox.FormattingEnabled = True
        Me.DescriptionComboBox.Location = New System.Drawing.Point(384, 55)
        Me.DescriptionComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DescriptionComboBox.Name = "DescriptionComboBox"
        Me.DescriptionComboBox.Size = New System.Drawing.Size(299, 24)
        Me.DescriptionComboBox.TabIndex = 0
        '
        'StartTime
        '
        Me.StartTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "StartTime", True))
        Me.StartTime.Location = New System.Drawing.Point(121, 87)
        Me.StartTime.Mask = "00:00"
        Me.StartTime.Name = "StartTime"
        Me.StartTime.Size = New System.Drawing.Size(40, 23)
        Me.StartTime.TabIndex = 1
        '
        'Display_on_CalendarCheckBox
        '
        Me.Display_on_CalendarCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "DisplayOnCalendar", True)
        Me.Display_on_CalendarCheckBox.Location = New System.Drawing.Point(542, 124)
        Me.Display_on_CalendarCheckBox.Name = "Display_on_CalendarCheckBox"
        Me.Display_on_CalendarCheckBox.Size = New System.Drawing.Size(141, 24)
        Me.Display_on_CalendarCheckBox.TabIndex = 5
        Me.Display_on_CalendarCheckBox.Text = "Display on Calendar"
        Me.Display_on_CalendarCheckBox.UseVisualStyleBackColor = True
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(121, 171)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(601, 80)
        Me.NotesTextBox.TabIndex = 6
        '
        'EditEventList
        '
        Me.EditEventList.Image = My.Resources.Resources.edit5
        Me.EditEventList.Location = New System.Drawing.Point(698, 56)
        Me.EditEventList.Name = "EditEventList"
        Me.EditEventList.Size = New System.Drawing.Size(24, 23)
        Me.EditEventList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditEventList.TabIndex = 145
        Me.EditEventList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.EditEventList, "Edit Description List")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(4, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 116
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save and Exit")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(33, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 115
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Event and Exit")
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(698, 90)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 421
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Location List")
        '
        'RecurringPic
        '
        Me.RecurringPic.Image = CType(resources.GetObject("RecurringPic.Image"), System.Drawing.Image)
        Me.RecurringPic.Location = New System.Drawing.Point(234, 53)
        Me.RecurringPic.Name = "RecurringPic"
        Me.RecurringPic.Size = New System.Drawing.Size(24, 23)
        Me.RecurringPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RecurringPic.TabIndex = 423
        Me.RecurringPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RecurringPic, "Add Recurring Events")
        '
        'ReminderPic
        '
        Me.ReminderPic.Image = CType(resources.GetObject("ReminderPic.Image"), System.Drawing.Image)
        Me.ReminderPic.Location = New System.Drawing.Point(288, 124)
        Me.ReminderPic.Name = "ReminderPic"
        Me.ReminderPic.Size = New System.Drawing.Size(24, 23)
        Me.ReminderPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReminderPic.TabIndex = 422
        Me.ReminderPic.TabStop = False
        '
        'LocationPic
        '
        Me.LocationPic.Image = CType(resources.GetObject("LocationPic.Image"), System.Drawing.Image)
        Me.LocationPic.Location = New System.Drawing.Point(288, 90)
        Me.LocationPic.Name = "LocationPic"
        Me.LocationPic.Size = New System.Drawing.Size(24, 23)
        Me.LocationPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LocationPic.TabIndex = 423
        Me.LocationPic.TabStop = False
        '
        'LOSAP_PointsNumericUpDown
        '
        Me.LOSAP_PointsNumericUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.LOSAP_PointsNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "LosapPoints", True)
        Me.LOSAP_PointsNumericUpDown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LOSAP_PointsNumericUpDown.Location = New System.Drawing.Point(544, 728)
        Me.LOSAP_PointsNumericUpDown.Name = "LOSAP_PointsNumericUpDown"
        Me.LOSAP_PointsNumericUpDown.Size = New System.Drawing.Size(100, 23)
        Me.LOSAP_PointsNumericUpDown.TabIndex = 146
        Me.LOSAP_PointsNumericUpDown.TabStop = False
        '
        'LabelNote
        '
        Me.LabelNote.AutoSize = True
        Me.LabelNote.Location = New System.Drawing.Point(178, 282)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(209, 16)
        Me.LabelNote.TabIndex = 148
        Me.LabelNote.Text = "Change the date to move an event."
        '
        'CalendarLabel
        '
        Me.CalendarLabel.AutoSize = True
        Me.CalendarLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalendarLabel.Location = New System.Drawing.Point(329, 0)
        Me.CalendarLabel.Name = "CalendarLabel"
        Me.CalendarLabel.Size = New System.Drawing.Size(153, 29)
        Me.CalendarLabel.TabIndex = 400
        Me.CalendarLabel.Text = "Edit Calendar"
        '
        'LabelNotes1
        '
        Me.LabelNotes1.AutoSize = True
        Me.LabelNotes1.Location = New System.Drawing.Point(138, 266)
        Me.LabelNotes1.Name = "LabelNotes1"
        Me.LabelNotes1.Size = New System.Drawing.Size(491, 16)
        Me.LabelNotes1.TabIndex = 401
        Me.LabelNotes1.Text = "Help:  Insert an underscore in the description to force a second line on the cale" &
    "ndar."
        '
        'LocationComboBox
        '
        Me.LocationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LocationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Location", True))
        Me.LocationComboBox.FormattingEnabled = True
        Me.LocationComboBox.Location = New System.Drawing.Point(384, 89)
        Me.LocationComboBox.Name = "LocationComboBox"
        Me.LocationComboBox.Size = New System.Drawing.Size(299, 24)
        Me.LocationComboBox.TabIndex = 2
        '
        'ClockPic
        '
        Me.ClockPic.Image = CType(resources.GetObject("ClockPic.Image"), System.Drawing.Image)
        Me.ClockPic.Location = New System.Drawing.Point(11, 87)
        Me.ClockPic.Name = "ClockPic"
        Me.ClockPic.Size = New System.Drawing.Size(24, 23)
        Me.ClockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ClockPic.TabIndex = 424
        Me.ClockPic.TabStop = False
        '
        'Drill_Length__hrs_NumericUpDown
        '
        Me.Drill_Length__hrs_NumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "DrillLength", True)
        Me.Drill_Length__hrs_NumericUpDown.DecimalPlaces = 1
        Me.Drill_Length__hrs_NumericUpDown.Location = New System.Drawing.Point(121, 120)
        Me.Drill_Length__hrs_NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Drill_Length__hrs_NumericUpDown.Name = "Drill_Length__hrs_NumericUpDown"
        Me.Drill_Length__hrs_NumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.Drill_Length__hrs_NumericUpDown.TabIndex = 3
        '
        'HourglassPic
        '
        Me.HourglassPic.Image = CType(resources.GetObject("HourglassPic.Image"), System.Drawing.Image)
        Me.HourglassPic.Location = New System.Drawing.Point(11, 118)
        Me.HourglassPic.Name = "HourglassPic"
        Me.HourglassPic.Size = New System.Drawing.Size(24, 23)
        Me.HourglassPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HourglassPic.TabIndex = 427
        Me.HourglassPic.TabStop = False
        '
        'EventIDTextBox
        '
        Me.EventIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "EventID", True))
        Me.EventIDTextBox.Location = New System.Drawing.Point(212, 732)
        Me.EventIDTextBox.Name = "EventIDTextBox"
        Me.EventIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EventIDTextBox.TabIndex = 430
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(212, 759)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 431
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
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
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
        'ReminderComboBox
        '
        Me.ReminderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AttendanceBindingSource, "Reminder", True))
        Me.ReminderComboBox.FormattingEnabled = True
        Me.ReminderComboBox.Items.AddRange(New Object() {"None", "15 Minutes", "30 Minutes", "1 Hour", "2 Hours", "3 Hours", "1 Day", "2 Days", "3 Days"})
        Me.ReminderComboBox.Location = New System.Drawing.Point(384, 123)
        Me.ReminderComboBox.Name = "ReminderComboBox"
        Me.ReminderComboBox.Size = New System.Drawing.Size(121, 24)
        Me.ReminderComboBox.TabIndex = 4
        '
        'LocalTrainingCheckBox
        '
        Me.LocalTrainingCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "LocalTraining", True)
        Me.LocalTrainingCheckBox.Location = New System.Drawing.Point(334, 747)
        Me.LocalTrainingCheckBox.Name = "LocalTrainingCheckBox"
        Me.LocalTrainingCheckBox.Size = New System.Drawing.Size(109, 29)
        Me.LocalTrainingCheckBox.TabIndex = 437
        Me.LocalTrainingCheckBox.Text = "Local Training"
        Me.LocalTrainingCheckBox.UseVisualStyleBackColor = True
        '
        'Fundraiser_CreditCheckBox
        '
        Me.Fundraiser_CreditCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "FundraiserCredit", True)
        Me.Fundraiser_CreditCheckBox.Location = New System.Drawing.Point(511, 747)
        Me.Fundraiser_CreditCheckBox.Name = "Fundraiser_CreditCheckBox"
        Me.Fundraiser_CreditCheckBox.Size = New System.Drawing.Size(133, 29)
        Me.Fundraiser_CreditCheckBox.TabIndex = 435
        Me.Fundraiser_CreditCheckBox.Text = "Fundraiser Credit"
        Me.Fundraiser_CreditCheckBox.UseVisualStyleBackColor = True
        '
        'ISO_CreditCheckBox
        '
        Me.ISO_CreditCheckBox.DataBindings.Add("Checked", Me.AttendanceBindingSource, "ISOCredit", True)
        Me.ISO_CreditCheckBox.Location = New System.Drawing.Point(334, 727)
        Me.ISO_CreditCheckBox.Name = "ISO_CreditCheckBox"
        Me.ISO_CreditCheckBox.Size = New System.Drawing.Size(95, 28)
        Me.ISO_CreditCheckBox.TabIndex = 436
        Me.ISO_CreditCheckBox.Text = "ISO Credit"
        Me.ISO_CreditCheckBox.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(626, 618)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(106, 30)
        Me.CancelButton.TabIndex = 438
        Me.CancelButton.TabStop = False
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OccurancesNumericUpDown
        '
        Me.OccurancesNumericUpDown.Location = New System.Drawing.Point(608, 340)
        Me.OccurancesNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.OccurancesNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OccurancesNumericUpDown.Name = "OccurancesNumericUpDown"
        Me.OccurancesNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.OccurancesNumericUpDown.TabIndex = 9
        Me.OccurancesNumericUpDown.TabStop = False
        Me.OccurancesNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OccurenceCheckedListBox
        '
        Me.OccurenceCheckedListBox.FormattingEnabled = True
        Me.OccurenceCheckedListBox.Location = New System.Drawing.Point(97, 410)
        Me.OccurenceCheckedListBox.Name = "OccurenceCheckedListBox"
        Me.OccurenceCheckedListBox.Size = New System.Drawing.Size(322, 238)
        Me.OccurenceCheckedListBox.TabIndex = 439
        '
        'okButton
        '
        Me.okButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okButton.Location = New System.Drawing.Point(511, 618)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(106, 30)
        Me.okButton.TabIndex = 438
        Me.okButton.TabStop = False
        Me.okButton.Text = "OK"
        Me.okButton.UseVisualStyleBackColor = True
        '
        'DayOfWeekTextBox
        '
        Me.DayOfWeekTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DayOfWeekTextBox.Location = New System.Drawing.Point(243, 340)
        Me.DayOfWeekTextBox.Name = "DayOfWeekTextBox"
        Me.DayOfWeekTextBox.ReadOnly = True
        Me.DayOfWeekTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DayOfWeekTextBox.TabIndex = 440
        '
        'WeekOfMonthTextBox
        '
        Me.WeekOfMonthTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.WeekOfMonthTextBox.Location = New System.Drawing.Point(128, 340)
        Me.WeekOfMonthTextBox.Name = "WeekOfMonthTextBox"
        Me.WeekOfMonthTextBox.ReadOnly = True
        Me.WeekOfMonthTextBox.Size = New System.Drawing.Size(100, 23)
        Me.WeekOfMonthTextBox.TabIndex = 440
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(97, 345)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 441
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(97, 374)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 441
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'DayTextBox
        '
        Me.DayTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DayTextBox.Location = New System.Drawing.Point(128, 368)
        Me.DayTextBox.Name = "DayTextBox"
        Me.DayTextBox.ReadOnly = True
        Me.DayTextBox.Size = New System.Drawing.Size(55, 23)
        Me.DayTextBox.TabIndex = 440
        '
        'TotalAttendanceLabel
        '
        TotalAttendanceLabel.AutoSize = True
        TotalAttendanceLabel.Location = New System.Drawing.Point(435, 782)
        TotalAttendanceLabel.Name = "TotalAttendanceLabel"
        TotalAttendanceLabel.Size = New System.Drawing.Size(110, 16)
        TotalAttendanceLabel.TabIndex = 441
        TotalAttendanceLabel.Text = "Total Attendance:"
        '
        'TotalAttendanceNumericUpDown
        '
        Me.TotalAttendanceNumericUpDown.DataBindings.Add("Value", Me.AttendanceBindingSource, "TotalAttendance", True)
        Me.TotalAttendanceNumericUpDown.Location = New System.Drawing.Point(551, 782)
        Me.TotalAttendanceNumericUpDown.Name = "TotalAttendanceNumericUpDown"
        Me.TotalAttendanceNumericUpDown.Size = New System.Drawing.Size(93, 23)
        Me.TotalAttendanceNumericUpDown.TabIndex = 442
        '
        'frmEditCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 675)
        Me.Controls.Add(TotalAttendanceLabel)
        Me.Controls.Add(Me.TotalAttendanceNumericUpDown)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.DayTextBox)
        Me.Controls.Add(Me.WeekOfMonthTextBox)
        Me.Controls.Add(Me.DayOfWeekTextBox)
        Me.Controls.Add(Me.OccurenceCheckedListBox)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.LocalTrainingCheckBox)
        Me.Controls.Add(Me.Fundraiser_CreditCheckBox)
        Me.Controls.Add(Me.ISO_CreditCheckBox)
        Me.Controls.Add(Me.ReminderPic)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label2)
        Me.Controls.Add(ReminderLabel1)
        Me.Controls.Add(Me.ReminderComboBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Display_on_CalendarCheckBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(EventIDLabel)
        Me.Controls.Add(Me.EventIDTextBox)
        Me.Controls.Add(Me.HourglassPic)
        Me.Controls.Add(Me.OccurancesNumericUpDown)
        Me.Controls.Add(Me.Drill_Length__hrs_NumericUpDown)
        Me.Controls.Add(Drill_Length__hrs_Label)
        Me.Controls.Add(Me.ClockPic)
        Me.Controls.Add(Me.RecurringPic)
        Me.Controls.Add(Me.LocationPic)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationComboBox)
        Me.Controls.Add(Me.LabelNotes1)
        Me.Controls.Add(Me.CalendarLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.LabelNote)
        Me.Controls.Add(Me.EditEventList)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.StartTime)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionComboBox)
        Me.Controls.Add(Start_TimeLabel)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.LOSAP_PointsNumericUpDown)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditCalendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Calendar"
        CType(Me.AttendanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditEventList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecurringPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOSAP_PointsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Drill_Length__hrs_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HourglassPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OccurancesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalAttendanceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DateDateTimePicker As DateTimePicker
    Friend WithEvents DescriptionComboBox As ComboBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents StartTime As MaskedTextBox
    Friend WithEvents Display_on_CalendarCheckBox As CheckBox
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents EditEventList As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents LOSAP_PointsNumericUpDown As NumericUpDown
    Friend WithEvents LabelNote As Label
    Friend WithEvents CalendarLabel As Label
    Friend WithEvents LabelNotes1 As Label
    Friend WithEvents LocationComboBox As ComboBox
    Friend WithEvents PicEditStationList As PictureBox
    Friend WithEvents ReminderPic As PictureBox
    Friend WithEvents LocationPic As PictureBox
    Friend WithEvents ClockPic As PictureBox
    Friend WithEvents Drill_Length__hrs_NumericUpDown As NumericUpDown
    Friend WithEvents HourglassPic As PictureBox
    Friend WithEvents AttendanceBindingSource As BindingSource
    Friend WithEvents AttendanceTableAdapter As DataDemonDataSetTableAdapters.AttendanceTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EventIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents ReminderComboBox As ComboBox
    Friend WithEvents LocalTrainingCheckBox As CheckBox
    Friend WithEvents Fundraiser_CreditCheckBox As CheckBox
    Friend WithEvents ISO_CreditCheckBox As CheckBox
    Friend WithEvents RecurringPic As PictureBox
    Friend WithEvents CancelButton As Button
    Friend WithEvents OccurancesNumericUpDown As NumericUpDown
    Friend WithEvents OccurenceCheckedListBox As CheckedListBox
    Friend WithEvents okButton As Button
    Friend WithEvents DayOfWeekTextBox As TextBox
    Friend WithEvents WeekOfMonthTextBox As TextBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents DayTextBox As TextBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents TotalAttendanceNumericUpDown As NumericUpDown
End Class
