<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditDrivingHours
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
        Dim TrainingDateLabel As System.Windows.Forms.Label
        Dim HoursOfTrainingLabel As System.Windows.Forms.Label
        Dim InstructorLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim DrivingHoursIDLabel As System.Windows.Forms.Label
        Dim ApparatusLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditDrivingHours))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSaveDrivingHours = New System.Windows.Forms.PictureBox()
        Me.PicEditApparatusList = New System.Windows.Forms.PictureBox()
        Me.PicEditInstructorList = New System.Windows.Forms.PictureBox()
        Me.TrainingDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DrivingHoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.HoursOfTrainingNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.InstructorComboBox = New System.Windows.Forms.ComboBox()
        Me.DrivingHoursTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.DrivingHoursTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.DrivingHoursIDTextBox = New System.Windows.Forms.TextBox()
        Me.ApparatusComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        TrainingDateLabel = New System.Windows.Forms.Label()
        HoursOfTrainingLabel = New System.Windows.Forms.Label()
        InstructorLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        DrivingHoursIDLabel = New System.Windows.Forms.Label()
        ApparatusLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        CType(Me.PicSaveDrivingHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditApparatusList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditInstructorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrivingHoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoursOfTrainingNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrainingDateLabel
        '
        TrainingDateLabel.AutoSize = True
        TrainingDateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TrainingDateLabel.Location = New System.Drawing.Point(92, 68)
        TrainingDateLabel.Name = "TrainingDateLabel"
        TrainingDateLabel.Size = New System.Drawing.Size(39, 16)
        TrainingDateLabel.TabIndex = 4
        TrainingDateLabel.Text = "Date:"
        '
        'HoursOfTrainingLabel
        '
        HoursOfTrainingLabel.AutoSize = True
        HoursOfTrainingLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HoursOfTrainingLabel.Location = New System.Drawing.Point(19, 96)
        HoursOfTrainingLabel.Name = "HoursOfTrainingLabel"
        HoursOfTrainingLabel.Size = New System.Drawing.Size(112, 16)
        HoursOfTrainingLabel.TabIndex = 8
        HoursOfTrainingLabel.Text = "Hours of Training:"
        '
        'InstructorLabel
        '
        InstructorLabel.AutoSize = True
        InstructorLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InstructorLabel.Location = New System.Drawing.Point(63, 160)
        InstructorLabel.Name = "InstructorLabel"
        InstructorLabel.Size = New System.Drawing.Size(68, 16)
        InstructorLabel.TabIndex = 10
        InstructorLabel.Text = "Instructor:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(72, 469)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 315
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(127, 438)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 316
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'DrivingHoursIDLabel
        '
        DrivingHoursIDLabel.AutoSize = True
        DrivingHoursIDLabel.Location = New System.Drawing.Point(164, 406)
        DrivingHoursIDLabel.Name = "DrivingHoursIDLabel"
        DrivingHoursIDLabel.Size = New System.Drawing.Size(105, 16)
        DrivingHoursIDLabel.TabIndex = 317
        DrivingHoursIDLabel.Text = "Driving Hours ID:"
        '
        'ApparatusLabel
        '
        ApparatusLabel.AutoSize = True
        ApparatusLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ApparatusLabel.Location = New System.Drawing.Point(63, 128)
        ApparatusLabel.Name = "ApparatusLabel"
        ApparatusLabel.Size = New System.Drawing.Size(71, 16)
        ApparatusLabel.TabIndex = 318
        ApparatusLabel.Text = "Apparatus:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(57, 198)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 319
        CommentsLabel.Text = "Comments:"
        '
        'PicSaveDrivingHours
        '
        Me.PicSaveDrivingHours.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveDrivingHours.Location = New System.Drawing.Point(3, 4)
        Me.PicSaveDrivingHours.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicSaveDrivingHours.Name = "PicSaveDrivingHours"
        Me.PicSaveDrivingHours.Size = New System.Drawing.Size(30, 32)
        Me.PicSaveDrivingHours.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveDrivingHours.TabIndex = 307
        Me.PicSaveDrivingHours.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveDrivingHours, "Save Changes")
        '
        'PicEditApparatusList
        '
        Me.PicEditApparatusList.Image = My.Resources.Resources.edit5
        Me.PicEditApparatusList.Location = New System.Drawing.Point(362, 125)
        Me.PicEditApparatusList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicEditApparatusList.Name = "PicEditApparatusList"
        Me.PicEditApparatusList.Size = New System.Drawing.Size(28, 24)
        Me.PicEditApparatusList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditApparatusList.TabIndex = 312
        Me.PicEditApparatusList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditApparatusList, "Edit List")
        '
        'PicEditInstructorList
        '
        Me.PicEditInstructorList.Image = My.Resources.Resources.edit5
        Me.PicEditInstructorList.Location = New System.Drawing.Point(362, 157)
        Me.PicEditInstructorList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicEditInstructorList.Name = "PicEditInstructorList"
        Me.PicEditInstructorList.Size = New System.Drawing.Size(28, 24)
        Me.PicEditInstructorList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditInstructorList.TabIndex = 313
        Me.PicEditInstructorList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditInstructorList, "Edit Instructor List")
        '
        'TrainingDateDateTimePicker
        '
        Me.TrainingDateDateTimePicker.CustomFormat = ""
        Me.TrainingDateDateTimePicker.DataBindings.Add("Value", Me.DrivingHoursBindingSource, "DrivingDate", True)
        Me.TrainingDateDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrainingDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TrainingDateDateTimePicker.Location = New System.Drawing.Point(146, 63)
        Me.TrainingDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrainingDateDateTimePicker.Name = "TrainingDateDateTimePicker"
        Me.TrainingDateDateTimePicker.Size = New System.Drawing.Size(150, 23)
        Me.TrainingDateDateTimePicker.TabIndex = 1
        '
        'DrivingHoursBindingSource
        '
        Me.DrivingHoursBindingSource.DataMember = "DrivingHours"
        Me.DrivingHoursBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HoursOfTrainingNumericUpDown
        '
        Me.HoursOfTrainingNumericUpDown.DataBindings.Add("Value", Me.DrivingHoursBindingSource, "DrivingHours", True)
        Me.HoursOfTrainingNumericUpDown.DecimalPlaces = 2
        Me.HoursOfTrainingNumericUpDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursOfTrainingNumericUpDown.Location = New System.Drawing.Point(146, 94)
        Me.HoursOfTrainingNumericUpDown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HoursOfTrainingNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HoursOfTrainingNumericUpDown.Name = "HoursOfTrainingNumericUpDown"
        Me.HoursOfTrainingNumericUpDown.Size = New System.Drawing.Size(91, 23)
        Me.HoursOfTrainingNumericUpDown.TabIndex = 2
        '
        'InstructorComboBox
        '
        Me.InstructorComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.InstructorComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.InstructorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "Instructor", True))
        Me.InstructorComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstructorComboBox.FormattingEnabled = True
        Me.InstructorComboBox.Location = New System.Drawing.Point(146, 157)
        Me.InstructorComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.InstructorComboBox.Name = "InstructorComboBox"
        Me.InstructorComboBox.Size = New System.Drawing.Size(208, 24)
        Me.InstructorComboBox.TabIndex = 3
        '
        'DrivingHoursTableAdapter
        '
        Me.DrivingHoursTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Me.DrivingHoursTableAdapter
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.JournalListTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager.SizeListTableAdapter = Nothing
        Me.TableAdapterManager.StationListTableAdapter = Nothing
        Me.TableAdapterManager.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(274, 466)
        Me.MemberInformation_MemberIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(116, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 316
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(274, 434)
        Me.Customers_CustomerIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(116, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 317
        '
        'DrivingHoursIDTextBox
        '
        Me.DrivingHoursIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "DrivingHoursID", True))
        Me.DrivingHoursIDTextBox.Location = New System.Drawing.Point(274, 402)
        Me.DrivingHoursIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DrivingHoursIDTextBox.Name = "DrivingHoursIDTextBox"
        Me.DrivingHoursIDTextBox.Size = New System.Drawing.Size(116, 23)
        Me.DrivingHoursIDTextBox.TabIndex = 318
        '
        'ApparatusComboBox
        '
        Me.ApparatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "Apparatus", True))
        Me.ApparatusComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApparatusComboBox.FormattingEnabled = True
        Me.ApparatusComboBox.Location = New System.Drawing.Point(146, 125)
        Me.ApparatusComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ApparatusComboBox.Name = "ApparatusComboBox"
        Me.ApparatusComboBox.Size = New System.Drawing.Size(210, 24)
        Me.ApparatusComboBox.TabIndex = 319
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivingHoursBindingSource, "Comments", True))
        Me.CommentsTextBox.Location = New System.Drawing.Point(146, 195)
        Me.CommentsTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(378, 100)
        Me.CommentsTextBox.TabIndex = 320
        '
        'frmEditDrivingHours
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(562, 339)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(ApparatusLabel)
        Me.Controls.Add(Me.ApparatusComboBox)
        Me.Controls.Add(DrivingHoursIDLabel)
        Me.Controls.Add(Me.DrivingHoursIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Me.PicEditInstructorList)
        Me.Controls.Add(Me.PicEditApparatusList)
        Me.Controls.Add(Me.PicSaveDrivingHours)
        Me.Controls.Add(InstructorLabel)
        Me.Controls.Add(Me.InstructorComboBox)
        Me.Controls.Add(HoursOfTrainingLabel)
        Me.Controls.Add(Me.HoursOfTrainingNumericUpDown)
        Me.Controls.Add(TrainingDateLabel)
        Me.Controls.Add(Me.TrainingDateDateTimePicker)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditDrivingHours"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Driving Hours"
        CType(Me.PicSaveDrivingHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditApparatusList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditInstructorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrivingHoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoursOfTrainingNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TrainingDateDateTimePicker As DateTimePicker
    Friend WithEvents HoursOfTrainingNumericUpDown As NumericUpDown
    Friend WithEvents InstructorComboBox As ComboBox
    Friend WithEvents PicSaveDrivingHours As PictureBox
    Friend WithEvents PicEditApparatusList As PictureBox
    Friend WithEvents PicEditInstructorList As PictureBox
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents DrivingHoursBindingSource As BindingSource
    Friend WithEvents DrivingHoursTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.DrivingHoursTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents DrivingHoursIDTextBox As TextBox
    Friend WithEvents ApparatusComboBox As ComboBox
    Friend WithEvents CommentsTextBox As TextBox
End Class
