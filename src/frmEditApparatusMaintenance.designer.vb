<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditApparatusMaintenance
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
        Dim ScheduledDateLabel As System.Windows.Forms.Label
        Dim CompletedDateLabel As System.Windows.Forms.Label
        Dim Work_Completed_ByLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim MaintItemLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim OdometerLabel As System.Windows.Forms.Label
        Dim ApparatusMaintIDLabel As System.Windows.Forms.Label
        Dim Apparatus_ApparatusIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim CompletedDateLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditApparatusMaintenance))
        Me.ScheduledDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ApparatusMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.CompletedDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Work_Completed_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.MaintItemComboBox = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSaveInventory = New System.Windows.Forms.PictureBox()
        Me.DeleteCompletedDate = New System.Windows.Forms.PictureBox()
        Me.PicEditMaintItemList = New System.Windows.Forms.PictureBox()
        Me.PicEditWorkCompletedByList = New System.Windows.Forms.PictureBox()
        Me.PicEditCommentsList = New System.Windows.Forms.PictureBox()
        Me.CommentsComboBox = New System.Windows.Forms.ComboBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OdometerTextBox = New System.Windows.Forms.TextBox()
        Me.ApparatusMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ApparatusMaintTableAdapter()
        Me.ApparatusMaintIDTextBox = New System.Windows.Forms.TextBox()
        Me.Apparatus_ApparatusIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.CompletedDateTextBox = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        ScheduledDateLabel = New System.Windows.Forms.Label()
        CompletedDateLabel = New System.Windows.Forms.Label()
        Work_Completed_ByLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        MaintItemLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        OdometerLabel = New System.Windows.Forms.Label()
        ApparatusMaintIDLabel = New System.Windows.Forms.Label()
        Apparatus_ApparatusIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CompletedDateLabel1 = New System.Windows.Forms.Label()
        CType(Me.ApparatusMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteCompletedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMaintItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCommentsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ScheduledDateLabel
        '
        ScheduledDateLabel.AutoSize = True
        ScheduledDateLabel.Location = New System.Drawing.Point(36, 90)
        ScheduledDateLabel.Name = "ScheduledDateLabel"
        ScheduledDateLabel.Size = New System.Drawing.Size(102, 16)
        ScheduledDateLabel.TabIndex = 6
        ScheduledDateLabel.Text = "Scheduled Date:"
        '
        'CompletedDateLabel
        '
        CompletedDateLabel.AutoSize = True
        CompletedDateLabel.Location = New System.Drawing.Point(34, 120)
        CompletedDateLabel.Name = "CompletedDateLabel"
        CompletedDateLabel.Size = New System.Drawing.Size(104, 16)
        CompletedDateLabel.TabIndex = 8
        CompletedDateLabel.Text = "Completed Date:"
        '
        'Work_Completed_ByLabel
        '
        Work_Completed_ByLabel.AutoSize = True
        Work_Completed_ByLabel.Location = New System.Drawing.Point(13, 177)
        Work_Completed_ByLabel.Name = "Work_Completed_ByLabel"
        Work_Completed_ByLabel.Size = New System.Drawing.Size(125, 16)
        Work_Completed_ByLabel.TabIndex = 10
        Work_Completed_ByLabel.Text = "Work Completed By:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(94, 236)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(53, 16)
        CostLabel.TabIndex = 12
        CostLabel.Text = "Cost:  $"
        '
        'MaintItemLabel
        '
        MaintItemLabel.AutoSize = True
        MaintItemLabel.Location = New System.Drawing.Point(23, 60)
        MaintItemLabel.Name = "MaintItemLabel"
        MaintItemLabel.Size = New System.Drawing.Size(115, 16)
        MaintItemLabel.TabIndex = 15
        MaintItemLabel.Text = "Maintenance Item:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(64, 206)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 390
        CommentsLabel.Text = "Comments:"
        '
        'OdometerLabel
        '
        OdometerLabel.AutoSize = True
        OdometerLabel.Location = New System.Drawing.Point(68, 148)
        OdometerLabel.Name = "OdometerLabel"
        OdometerLabel.Size = New System.Drawing.Size(70, 16)
        OdometerLabel.TabIndex = 395
        OdometerLabel.Text = "Odometer:"
        '
        'ApparatusMaintIDLabel
        '
        ApparatusMaintIDLabel.AutoSize = True
        ApparatusMaintIDLabel.Location = New System.Drawing.Point(104, 332)
        ApparatusMaintIDLabel.Name = "ApparatusMaintIDLabel"
        ApparatusMaintIDLabel.Size = New System.Drawing.Size(122, 16)
        ApparatusMaintIDLabel.TabIndex = 397
        ApparatusMaintIDLabel.Text = "Apparatus Maint ID:"
        '
        'Apparatus_ApparatusIDLabel
        '
        Apparatus_ApparatusIDLabel.AutoSize = True
        Apparatus_ApparatusIDLabel.Location = New System.Drawing.Point(77, 361)
        Apparatus_ApparatusIDLabel.Name = "Apparatus_ApparatusIDLabel"
        Apparatus_ApparatusIDLabel.Size = New System.Drawing.Size(149, 16)
        Apparatus_ApparatusIDLabel.TabIndex = 398
        Apparatus_ApparatusIDLabel.Text = "Apparatus Apparatus ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(77, 390)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 399
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'CompletedDateLabel1
        '
        CompletedDateLabel1.AutoSize = True
        CompletedDateLabel1.Location = New System.Drawing.Point(122, 419)
        CompletedDateLabel1.Name = "CompletedDateLabel1"
        CompletedDateLabel1.Size = New System.Drawing.Size(104, 16)
        CompletedDateLabel1.TabIndex = 400
        CompletedDateLabel1.Text = "Completed Date:"
        '
        'ScheduledDateDateTimePicker
        '
        Me.ScheduledDateDateTimePicker.DataBindings.Add("Value", Me.ApparatusMaintBindingSource, "ScheduledDate", True)
        Me.ScheduledDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ScheduledDateDateTimePicker.Location = New System.Drawing.Point(144, 87)
        Me.ScheduledDateDateTimePicker.Name = "ScheduledDateDateTimePicker"
        Me.ScheduledDateDateTimePicker.Size = New System.Drawing.Size(112, 23)
        Me.ScheduledDateDateTimePicker.TabIndex = 1
        '
        'ApparatusMaintBindingSource
        '
        Me.ApparatusMaintBindingSource.DataMember = "ApparatusMaint"
        Me.ApparatusMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompletedDateDateTimePicker
        '
        Me.CompletedDateDateTimePicker.DataBindings.Add("Value", Me.ApparatusMaintBindingSource, "CompletedDate", True)
        Me.CompletedDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CompletedDateDateTimePicker.Location = New System.Drawing.Point(144, 116)
        Me.CompletedDateDateTimePicker.Name = "CompletedDateDateTimePicker"
        Me.CompletedDateDateTimePicker.Size = New System.Drawing.Size(112, 23)
        Me.CompletedDateDateTimePicker.TabIndex = 2
        '
        'Work_Completed_ByComboBox
        '
        Me.Work_Completed_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Work_Completed_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Work_Completed_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "WorkCompletedBy", True))
        Me.Work_Completed_ByComboBox.FormattingEnabled = True
        Me.Work_Completed_ByComboBox.Location = New System.Drawing.Point(144, 174)
        Me.Work_Completed_ByComboBox.Name = "Work_Completed_ByComboBox"
        Me.Work_Completed_ByComboBox.Size = New System.Drawing.Size(271, 24)
        Me.Work_Completed_ByComboBox.TabIndex = 4
        '
        'MaintItemComboBox
        '
        Me.MaintItemComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaintItemComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaintItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "MaintItem", True))
        Me.MaintItemComboBox.FormattingEnabled = True
        Me.MaintItemComboBox.Location = New System.Drawing.Point(144, 57)
        Me.MaintItemComboBox.Name = "MaintItemComboBox"
        Me.MaintItemComboBox.Size = New System.Drawing.Size(271, 24)
        Me.MaintItemComboBox.TabIndex = 0
        '
        'PicSaveInventory
        '
        Me.PicSaveInventory.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveInventory.Location = New System.Drawing.Point(5, 4)
        Me.PicSaveInventory.Name = "PicSaveInventory"
        Me.PicSaveInventory.Size = New System.Drawing.Size(26, 26)
        Me.PicSaveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveInventory.TabIndex = 305
        Me.PicSaveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveInventory, "Save Changes")
        '
        'DeleteCompletedDate
        '
        Me.DeleteCompletedDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeleteCompletedDate.Image = CType(resources.GetObject("DeleteCompletedDate.Image"), System.Drawing.Image)
        Me.DeleteCompletedDate.Location = New System.Drawing.Point(262, 118)
        Me.DeleteCompletedDate.Name = "DeleteCompletedDate"
        Me.DeleteCompletedDate.Size = New System.Drawing.Size(20, 21)
        Me.DeleteCompletedDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteCompletedDate.TabIndex = 387
        Me.DeleteCompletedDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DeleteCompletedDate, "Delete Completed Date")
        '
        'PicEditMaintItemList
        '
        Me.PicEditMaintItemList.Image = My.Resources.Resources.edit5
        Me.PicEditMaintItemList.Location = New System.Drawing.Point(421, 57)
        Me.PicEditMaintItemList.Name = "PicEditMaintItemList"
        Me.PicEditMaintItemList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditMaintItemList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMaintItemList.TabIndex = 388
        Me.PicEditMaintItemList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditMaintItemList, "Edit Compartment List")
        '
        'PicEditWorkCompletedByList
        '
        Me.PicEditWorkCompletedByList.Image = My.Resources.Resources.edit5
        Me.PicEditWorkCompletedByList.Location = New System.Drawing.Point(421, 174)
        Me.PicEditWorkCompletedByList.Name = "PicEditWorkCompletedByList"
        Me.PicEditWorkCompletedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditWorkCompletedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditWorkCompletedByList.TabIndex = 389
        Me.PicEditWorkCompletedByList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditWorkCompletedByList, "Edit Compartment List")
        '
        'PicEditCommentsList
        '
        Me.PicEditCommentsList.Image = My.Resources.Resources.edit5
        Me.PicEditCommentsList.Location = New System.Drawing.Point(421, 204)
        Me.PicEditCommentsList.Name = "PicEditCommentsList"
        Me.PicEditCommentsList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCommentsList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCommentsList.TabIndex = 390
        Me.PicEditCommentsList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditCommentsList, "Edit Compartment List")
        '
        'CommentsComboBox
        '
        Me.CommentsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CommentsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommentsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "Comments", True))
        Me.CommentsComboBox.FormattingEnabled = True
        Me.CommentsComboBox.Location = New System.Drawing.Point(144, 203)
        Me.CommentsComboBox.Name = "CommentsComboBox"
        Me.CommentsComboBox.Size = New System.Drawing.Size(271, 24)
        Me.CommentsComboBox.TabIndex = 5
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.ApparatusMaintBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Location = New System.Drawing.Point(144, 233)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(112, 23)
        Me.CostNumericUpDown.TabIndex = 6
        '
        'OdometerTextBox
        '
        Me.OdometerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "Odometer", True))
        Me.OdometerTextBox.Location = New System.Drawing.Point(144, 145)
        Me.OdometerTextBox.Name = "OdometerTextBox"
        Me.OdometerTextBox.Size = New System.Drawing.Size(112, 23)
        Me.OdometerTextBox.TabIndex = 3
        '
        'ApparatusMaintTableAdapter
        '
        Me.ApparatusMaintTableAdapter.ClearBeforeFill = True
        '
        'ApparatusMaintIDTextBox
        '
        Me.ApparatusMaintIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "ApparatusMaintID", True))
        Me.ApparatusMaintIDTextBox.Location = New System.Drawing.Point(232, 329)
        Me.ApparatusMaintIDTextBox.Name = "ApparatusMaintIDTextBox"
        Me.ApparatusMaintIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ApparatusMaintIDTextBox.TabIndex = 398
        '
        'Apparatus_ApparatusIDTextBox
        '
        Me.Apparatus_ApparatusIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "Apparatus_ApparatusID", True))
        Me.Apparatus_ApparatusIDTextBox.Location = New System.Drawing.Point(232, 358)
        Me.Apparatus_ApparatusIDTextBox.Name = "Apparatus_ApparatusIDTextBox"
        Me.Apparatus_ApparatusIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Apparatus_ApparatusIDTextBox.TabIndex = 399
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(232, 387)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 400
        '
        'CompletedDateTextBox
        '
        Me.CompletedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApparatusMaintBindingSource, "CompletedDate", True))
        Me.CompletedDateTextBox.Location = New System.Drawing.Point(232, 416)
        Me.CompletedDateTextBox.Name = "CompletedDateTextBox"
        Me.CompletedDateTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CompletedDateTextBox.TabIndex = 401
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Me.ApparatusMaintTableAdapter
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.AttendanceTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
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
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.PossitionListTableAdapter = Nothing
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
        'frmEditApparatusMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(473, 299)
        Me.Controls.Add(CompletedDateLabel1)
        Me.Controls.Add(Me.CompletedDateTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Apparatus_ApparatusIDLabel)
        Me.Controls.Add(Me.Apparatus_ApparatusIDTextBox)
        Me.Controls.Add(ApparatusMaintIDLabel)
        Me.Controls.Add(Me.ApparatusMaintIDTextBox)
        Me.Controls.Add(OdometerLabel)
        Me.Controls.Add(Me.OdometerTextBox)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(Me.CommentsComboBox)
        Me.Controls.Add(Me.PicEditCommentsList)
        Me.Controls.Add(Me.PicEditWorkCompletedByList)
        Me.Controls.Add(Me.PicEditMaintItemList)
        Me.Controls.Add(Me.DeleteCompletedDate)
        Me.Controls.Add(Me.PicSaveInventory)
        Me.Controls.Add(MaintItemLabel)
        Me.Controls.Add(Me.MaintItemComboBox)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(Work_Completed_ByLabel)
        Me.Controls.Add(Me.Work_Completed_ByComboBox)
        Me.Controls.Add(CompletedDateLabel)
        Me.Controls.Add(Me.CompletedDateDateTimePicker)
        Me.Controls.Add(ScheduledDateLabel)
        Me.Controls.Add(Me.ScheduledDateDateTimePicker)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditApparatusMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Apparatus Maintenance"
        CType(Me.ApparatusMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteCompletedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMaintItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCommentsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ScheduledDateDateTimePicker As DateTimePicker
    Friend WithEvents CompletedDateDateTimePicker As DateTimePicker
    Friend WithEvents Work_Completed_ByComboBox As ComboBox
    Friend WithEvents MaintItemComboBox As ComboBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicSaveInventory As PictureBox
    Friend WithEvents DeleteCompletedDate As PictureBox
    Friend WithEvents PicEditMaintItemList As PictureBox
    Friend WithEvents PicEditWorkCompletedByList As PictureBox
    Friend WithEvents PicEditCommentsList As PictureBox
    Friend WithEvents CommentsComboBox As ComboBox
    Friend WithEvents CostTextBox As TextBox
    Friend WithEvents CostNumericUpDown As NumericUpDown
    Friend WithEvents OdometerTextBox As TextBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ApparatusMaintBindingSource As BindingSource
    Friend WithEvents ApparatusMaintTableAdapter As DataDemonDataSetTableAdapters.ApparatusMaintTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ApparatusMaintIDTextBox As TextBox
    Friend WithEvents Apparatus_ApparatusIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents CompletedDateTextBox As TextBox
End Class
