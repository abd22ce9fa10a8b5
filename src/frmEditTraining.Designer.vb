<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditTraining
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
        Dim Course_NameLabel As System.Windows.Forms.Label
        Dim Completion_DateLabel As System.Windows.Forms.Label
        Dim lblCourseNumber As System.Windows.Forms.Label
        Dim Event_NumberLabel As System.Windows.Forms.Label
        Dim InstructorLabel As System.Windows.Forms.Label
        Dim TrainingIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Hours_of_TrainingLabel As System.Windows.Forms.Label
        Dim GradeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditTraining))
        Me.Completion_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TrainingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Event_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.PicSaveInventory = New System.Windows.Forms.PictureBox()
        Me.PicEditCourseList = New System.Windows.Forms.PictureBox()
        Me.PicEditInstructorList = New System.Windows.Forms.PictureBox()
        Me.Course_NameComboBox = New System.Windows.Forms.ComboBox()
        Me.InstructorComboBox = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditStationList = New System.Windows.Forms.PictureBox()
        Me.TrainingIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.TrainingTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.TrainingTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.CourseNumberTextBox = New System.Windows.Forms.TextBox()
        Me.LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.LocalTrainingCheckBox = New System.Windows.Forms.CheckBox()
        Me.Hours_of_TrainingNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.GradeTextBox = New System.Windows.Forms.TextBox()
        Course_NameLabel = New System.Windows.Forms.Label()
        Completion_DateLabel = New System.Windows.Forms.Label()
        lblCourseNumber = New System.Windows.Forms.Label()
        Event_NumberLabel = New System.Windows.Forms.Label()
        InstructorLabel = New System.Windows.Forms.Label()
        TrainingIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Hours_of_TrainingLabel = New System.Windows.Forms.Label()
        GradeLabel = New System.Windows.Forms.Label()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCourseList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditInstructorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours_of_TrainingNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Course_NameLabel
        '
        Course_NameLabel.AutoSize = True
        Course_NameLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Course_NameLabel.Location = New System.Drawing.Point(357, 76)
        Course_NameLabel.Name = "Course_NameLabel"
        Course_NameLabel.Size = New System.Drawing.Size(90, 16)
        Course_NameLabel.TabIndex = 5
        Course_NameLabel.Text = "Course Name:"
        '
        'Completion_DateLabel
        '
        Completion_DateLabel.AutoSize = True
        Completion_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Completion_DateLabel.Location = New System.Drawing.Point(33, 81)
        Completion_DateLabel.Name = "Completion_DateLabel"
        Completion_DateLabel.Size = New System.Drawing.Size(107, 16)
        Completion_DateLabel.TabIndex = 9
        Completion_DateLabel.Text = "Completion Date:"
        '
        'lblCourseNumber
        '
        lblCourseNumber.AutoSize = True
        lblCourseNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCourseNumber.Location = New System.Drawing.Point(34, 108)
        lblCourseNumber.Name = "lblCourseNumber"
        lblCourseNumber.Size = New System.Drawing.Size(102, 16)
        lblCourseNumber.TabIndex = 11
        lblCourseNumber.Text = "Course Number:"
        '
        'Event_NumberLabel
        '
        Event_NumberLabel.AutoSize = True
        Event_NumberLabel.Location = New System.Drawing.Point(216, 385)
        Event_NumberLabel.Name = "Event_NumberLabel"
        Event_NumberLabel.Size = New System.Drawing.Size(78, 13)
        Event_NumberLabel.TabIndex = 15
        Event_NumberLabel.Text = "Event Number:"
        '
        'InstructorLabel
        '
        InstructorLabel.AutoSize = True
        InstructorLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InstructorLabel.Location = New System.Drawing.Point(379, 106)
        InstructorLabel.Name = "InstructorLabel"
        InstructorLabel.Size = New System.Drawing.Size(68, 16)
        InstructorLabel.TabIndex = 17
        InstructorLabel.Text = "Instructor:"
        '
        'TrainingIDLabel
        '
        TrainingIDLabel.AutoSize = True
        TrainingIDLabel.Location = New System.Drawing.Point(232, 359)
        TrainingIDLabel.Name = "TrainingIDLabel"
        TrainingIDLabel.Size = New System.Drawing.Size(62, 13)
        TrainingIDLabel.TabIndex = 313
        TrainingIDLabel.Text = "Training ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(174, 333)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 314
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(136, 307)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(158, 13)
        MemberInformation_MemberIDLabel.TabIndex = 315
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocationLabel.Location = New System.Drawing.Point(387, 136)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(60, 16)
        LocationLabel.TabIndex = 316
        LocationLabel.Text = "Location:"
        '
        'Hours_of_TrainingLabel
        '
        Hours_of_TrainingLabel.AutoSize = True
        Hours_of_TrainingLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Hours_of_TrainingLabel.Location = New System.Drawing.Point(27, 136)
        Hours_of_TrainingLabel.Name = "Hours_of_TrainingLabel"
        Hours_of_TrainingLabel.Size = New System.Drawing.Size(112, 16)
        Hours_of_TrainingLabel.TabIndex = 305
        Hours_of_TrainingLabel.Text = "Hours of Training:"
        '
        'GradeLabel
        '
        GradeLabel.AutoSize = True
        GradeLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GradeLabel.Location = New System.Drawing.Point(89, 166)
        GradeLabel.Name = "GradeLabel"
        GradeLabel.Size = New System.Drawing.Size(47, 16)
        GradeLabel.TabIndex = 437
        GradeLabel.Text = "Grade:"
        '
        'Completion_DateDateTimePicker
        '
        Me.Completion_DateDateTimePicker.DataBindings.Add("Value", Me.TrainingBindingSource, "CompletionDate", True)
        Me.Completion_DateDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Completion_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Completion_DateDateTimePicker.Location = New System.Drawing.Point(142, 76)
        Me.Completion_DateDateTimePicker.Name = "Completion_DateDateTimePicker"
        Me.Completion_DateDateTimePicker.Size = New System.Drawing.Size(150, 23)
        Me.Completion_DateDateTimePicker.TabIndex = 0
        '
        'TrainingBindingSource
        '
        Me.TrainingBindingSource.DataMember = "Training"
        Me.TrainingBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Event_NumberTextBox
        '
        Me.Event_NumberTextBox.Location = New System.Drawing.Point(300, 382)
        Me.Event_NumberTextBox.Name = "Event_NumberTextBox"
        Me.Event_NumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Event_NumberTextBox.TabIndex = 300
        Me.Event_NumberTextBox.TabStop = False
        '
        'PicSaveInventory
        '
        Me.PicSaveInventory.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveInventory.Location = New System.Drawing.Point(16, 12)
        Me.PicSaveInventory.Name = "PicSaveInventory"
        Me.PicSaveInventory.Size = New System.Drawing.Size(31, 34)
        Me.PicSaveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveInventory.TabIndex = 305
        Me.PicSaveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveInventory, "Save Changes")
        '
        'PicEditCourseList
        '
        Me.PicEditCourseList.Image = My.Resources.Resources.edit5
        Me.PicEditCourseList.Location = New System.Drawing.Point(975, 71)
        Me.PicEditCourseList.Name = "PicEditCourseList"
        Me.PicEditCourseList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCourseList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCourseList.TabIndex = 310
        Me.PicEditCourseList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditCourseList, "Edit Training List")
        '
        'PicEditInstructorList
        '
        Me.PicEditInstructorList.Image = My.Resources.Resources.edit5
        Me.PicEditInstructorList.Location = New System.Drawing.Point(975, 100)
        Me.PicEditInstructorList.Name = "PicEditInstructorList"
        Me.PicEditInstructorList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditInstructorList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditInstructorList.TabIndex = 311
        Me.PicEditInstructorList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditInstructorList, "Edit Instructor List")
        '
        'Course_NameComboBox
        '
        Me.Course_NameComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Course_NameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Course_NameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "CourseName", True))
        Me.Course_NameComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Course_NameComboBox.FormattingEnabled = True
        Me.Course_NameComboBox.Location = New System.Drawing.Point(453, 73)
        Me.Course_NameComboBox.Name = "Course_NameComboBox"
        Me.Course_NameComboBox.Size = New System.Drawing.Size(516, 24)
        Me.Course_NameComboBox.TabIndex = 1
        '
        'InstructorComboBox
        '
        Me.InstructorComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.InstructorComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.InstructorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "Instructor", True))
        Me.InstructorComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstructorComboBox.FormattingEnabled = True
        Me.InstructorComboBox.Location = New System.Drawing.Point(453, 103)
        Me.InstructorComboBox.Name = "InstructorComboBox"
        Me.InstructorComboBox.Size = New System.Drawing.Size(516, 24)
        Me.InstructorComboBox.TabIndex = 3
        '
        'PicEditStationList
        '
        Me.PicEditStationList.Image = My.Resources.Resources.edit5
        Me.PicEditStationList.Location = New System.Drawing.Point(975, 130)
        Me.PicEditStationList.Name = "PicEditStationList"
        Me.PicEditStationList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditStationList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditStationList.TabIndex = 433
        Me.PicEditStationList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditStationList, "Edit Location List")
        '
        'TrainingIDTextBox
        '
        Me.TrainingIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TrainingID", True))
        Me.TrainingIDTextBox.Location = New System.Drawing.Point(300, 356)
        Me.TrainingIDTextBox.Name = "TrainingIDTextBox"
        Me.TrainingIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TrainingIDTextBox.TabIndex = 314
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(300, 330)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 315
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(300, 304)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 316
        '
        'TrainingTableAdapter
        '
        Me.TrainingTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TrainingTableAdapter = Me.TrainingTableAdapter
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'CourseNumberTextBox
        '
        Me.CourseNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "CourseNumber", True))
        Me.CourseNumberTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourseNumberTextBox.Location = New System.Drawing.Point(142, 105)
        Me.CourseNumberTextBox.Name = "CourseNumberTextBox"
        Me.CourseNumberTextBox.Size = New System.Drawing.Size(150, 23)
        Me.CourseNumberTextBox.TabIndex = 2
        '
        'LocationComboBox
        '
        Me.LocationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LocationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "Location", True))
        Me.LocationComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationComboBox.FormattingEnabled = True
        Me.LocationComboBox.Location = New System.Drawing.Point(453, 133)
        Me.LocationComboBox.Name = "LocationComboBox"
        Me.LocationComboBox.Size = New System.Drawing.Size(516, 24)
        Me.LocationComboBox.TabIndex = 5
        '
        'LocalTrainingCheckBox
        '
        Me.LocalTrainingCheckBox.DataBindings.Add("Checked", Me.TrainingBindingSource, "LocalTraining", True)
        Me.LocalTrainingCheckBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalTrainingCheckBox.Location = New System.Drawing.Point(841, 179)
        Me.LocalTrainingCheckBox.Name = "LocalTrainingCheckBox"
        Me.LocalTrainingCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LocalTrainingCheckBox.Size = New System.Drawing.Size(128, 24)
        Me.LocalTrainingCheckBox.TabIndex = 7
        Me.LocalTrainingCheckBox.Text = "Local Training"
        Me.LocalTrainingCheckBox.UseVisualStyleBackColor = True
        '
        'Hours_of_TrainingNumericUpDown
        '
        Me.Hours_of_TrainingNumericUpDown.DataBindings.Add("Value", Me.TrainingBindingSource, "HoursOfTraining", True)
        Me.Hours_of_TrainingNumericUpDown.DecimalPlaces = 1
        Me.Hours_of_TrainingNumericUpDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours_of_TrainingNumericUpDown.Location = New System.Drawing.Point(142, 134)
        Me.Hours_of_TrainingNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Hours_of_TrainingNumericUpDown.Name = "Hours_of_TrainingNumericUpDown"
        Me.Hours_of_TrainingNumericUpDown.Size = New System.Drawing.Size(83, 23)
        Me.Hours_of_TrainingNumericUpDown.TabIndex = 4
        '
        'GradeTextBox
        '
        Me.GradeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "Grade", True))
        Me.GradeTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradeTextBox.Location = New System.Drawing.Point(142, 163)
        Me.GradeTextBox.Name = "GradeTextBox"
        Me.GradeTextBox.Size = New System.Drawing.Size(83, 23)
        Me.GradeTextBox.TabIndex = 6
        '
        'frmEditTraining
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1028, 268)
        Me.Controls.Add(GradeLabel)
        Me.Controls.Add(Me.GradeTextBox)
        Me.Controls.Add(Me.PicEditStationList)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationComboBox)
        Me.Controls.Add(Me.CourseNumberTextBox)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(TrainingIDLabel)
        Me.Controls.Add(Me.TrainingIDTextBox)
        Me.Controls.Add(Me.InstructorComboBox)
        Me.Controls.Add(Me.Course_NameComboBox)
        Me.Controls.Add(Me.PicEditInstructorList)
        Me.Controls.Add(Me.PicEditCourseList)
        Me.Controls.Add(Hours_of_TrainingLabel)
        Me.Controls.Add(Me.Hours_of_TrainingNumericUpDown)
        Me.Controls.Add(Me.PicSaveInventory)
        Me.Controls.Add(Me.LocalTrainingCheckBox)
        Me.Controls.Add(InstructorLabel)
        Me.Controls.Add(Event_NumberLabel)
        Me.Controls.Add(Me.Event_NumberTextBox)
        Me.Controls.Add(lblCourseNumber)
        Me.Controls.Add(Completion_DateLabel)
        Me.Controls.Add(Me.Completion_DateDateTimePicker)
        Me.Controls.Add(Course_NameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditTraining"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Member Education"
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCourseList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditInstructorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditStationList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours_of_TrainingNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Completion_DateDateTimePicker As DateTimePicker
    Friend WithEvents Event_NumberTextBox As TextBox
    Friend WithEvents PicSaveInventory As PictureBox
    Friend WithEvents PicEditCourseList As PictureBox
    Friend WithEvents PicEditInstructorList As PictureBox
    Friend WithEvents Course_NameComboBox As ComboBox
    Friend WithEvents InstructorComboBox As ComboBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents TrainingBindingSource As BindingSource
    Friend WithEvents TrainingTableAdapter As DataDemonDataSetTableAdapters.TrainingTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TrainingIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
    Friend WithEvents CourseNumberTextBox As TextBox
    Friend WithEvents LocationComboBox As ComboBox
    Friend WithEvents PicEditStationList As PictureBox
    Friend WithEvents LocalTrainingCheckBox As CheckBox
    Friend WithEvents Hours_of_TrainingNumericUpDown As NumericUpDown
    Friend WithEvents GradeTextBox As TextBox
End Class
