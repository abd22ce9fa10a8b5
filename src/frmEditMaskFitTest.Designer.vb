<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditMaskFitTest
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
        Dim Event_DateLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim Phisical_DateLabel As System.Windows.Forms.Label
        Dim MaskFitTestIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim TestResultLabel As System.Windows.Forms.Label
        Dim MaskManufactureLabel As System.Windows.Forms.Label
        Dim MaskModelLabel As System.Windows.Forms.Label
        Dim MaskSizeLabel As System.Windows.Forms.Label
        Dim TestPerformedByLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditMaskFitTest))
        Me.PicSaveFitTest = New System.Windows.Forms.PictureBox()
        Me.FitTestDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MaskFitTestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.FitTestDateTextBox = New System.Windows.Forms.TextBox()
        Me.MaskFitTestTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MaskFitTestTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.MaskFitTestIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.TestResultComboBox = New System.Windows.Forms.ComboBox()
        Me.MaskManufactureComboBox = New System.Windows.Forms.ComboBox()
        Me.MaskModelComboBox = New System.Windows.Forms.ComboBox()
        Me.MaskSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.TestPerformedByComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditManufactureList = New System.Windows.Forms.PictureBox()
        Me.PicEditModelList = New System.Windows.Forms.PictureBox()
        Me.PicEditSizeList = New System.Windows.Forms.PictureBox()
        Me.PicEditApprovedByList = New System.Windows.Forms.PictureBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Event_DateLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        Phisical_DateLabel = New System.Windows.Forms.Label()
        MaskFitTestIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        TestResultLabel = New System.Windows.Forms.Label()
        MaskManufactureLabel = New System.Windows.Forms.Label()
        MaskModelLabel = New System.Windows.Forms.Label()
        MaskSizeLabel = New System.Windows.Forms.Label()
        TestPerformedByLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicSaveFitTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaskFitTestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditManufactureList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditSizeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditApprovedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Event_DateLabel
        '
        Event_DateLabel.AutoSize = True
        Event_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Event_DateLabel.Location = New System.Drawing.Point(128, 55)
        Event_DateLabel.Name = "Event_DateLabel"
        Event_DateLabel.Size = New System.Drawing.Size(39, 16)
        Event_DateLabel.TabIndex = 313
        Event_DateLabel.Text = "Date:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(14, 232)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(153, 16)
        CommentsLabel.TabIndex = 314
        CommentsLabel.Text = "Restrictions / Comments:"
        '
        'Phisical_DateLabel
        '
        Phisical_DateLabel.AutoSize = True
        Phisical_DateLabel.Location = New System.Drawing.Point(169, 514)
        Phisical_DateLabel.Name = "PhisicalDateLabel1"
        Phisical_DateLabel.Size = New System.Drawing.Size(39, 16)
        Phisical_DateLabel.TabIndex = 405
        Phisical_DateLabel.Text = "Date:"
        '
        'MaskFitTestIDLabel
        '
        MaskFitTestIDLabel.AutoSize = True
        MaskFitTestIDLabel.Location = New System.Drawing.Point(103, 423)
        MaskFitTestIDLabel.Name = "MaskFitTestIDLabel"
        MaskFitTestIDLabel.Size = New System.Drawing.Size(105, 16)
        MaskFitTestIDLabel.TabIndex = 408
        MaskFitTestIDLabel.Text = "Mask Fit Test ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(59, 452)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 409
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'TestResultLabel
        '
        TestResultLabel.AutoSize = True
        TestResultLabel.Location = New System.Drawing.Point(90, 172)
        TestResultLabel.Name = "TestResultLabel"
        TestResultLabel.Size = New System.Drawing.Size(77, 16)
        TestResultLabel.TabIndex = 413
        TestResultLabel.Text = "Test Result:"
        '
        'MaskManufactureLabel
        '
        MaskManufactureLabel.AutoSize = True
        MaskManufactureLabel.Location = New System.Drawing.Point(83, 82)
        MaskManufactureLabel.Name = "MaskManufactureLabel"
        MaskManufactureLabel.Size = New System.Drawing.Size(84, 16)
        MaskManufactureLabel.TabIndex = 414
        MaskManufactureLabel.Text = "Manufacture:"
        '
        'MaskModelLabel
        '
        MaskModelLabel.AutoSize = True
        MaskModelLabel.Location = New System.Drawing.Point(120, 112)
        MaskModelLabel.Name = "MaskModelLabel"
        MaskModelLabel.Size = New System.Drawing.Size(47, 16)
        MaskModelLabel.TabIndex = 415
        MaskModelLabel.Text = "Model:"
        '
        'MaskSizeLabel
        '
        MaskSizeLabel.AutoSize = True
        MaskSizeLabel.Location = New System.Drawing.Point(130, 142)
        MaskSizeLabel.Name = "MaskSizeLabel"
        MaskSizeLabel.Size = New System.Drawing.Size(37, 16)
        MaskSizeLabel.TabIndex = 416
        MaskSizeLabel.Text = "Size:"
        '
        'TestPerformedByLabel
        '
        TestPerformedByLabel.AutoSize = True
        TestPerformedByLabel.Location = New System.Drawing.Point(48, 202)
        TestPerformedByLabel.Name = "TestPerformedByLabel"
        TestPerformedByLabel.Size = New System.Drawing.Size(119, 16)
        TestPerformedByLabel.TabIndex = 417
        TestPerformedByLabel.Text = "Test Performed By:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(11, 481)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 423
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'PicSaveFitTest
        '
        Me.PicSaveFitTest.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveFitTest.Location = New System.Drawing.Point(3, 2)
        Me.PicSaveFitTest.Name = "PicSaveFitTest"
        Me.PicSaveFitTest.Size = New System.Drawing.Size(26, 26)
        Me.PicSaveFitTest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveFitTest.TabIndex = 314
        Me.PicSaveFitTest.TabStop = False
        '
        'FitTestDateTimePicker
        '
        Me.FitTestDateTimePicker.DataBindings.Add("Value", Me.MaskFitTestBindingSource, "TestDate", True)
        Me.FitTestDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FitTestDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FitTestDateTimePicker.Location = New System.Drawing.Point(173, 50)
        Me.FitTestDateTimePicker.Name = "FitTestDateTimePicker"
        Me.FitTestDateTimePicker.Size = New System.Drawing.Size(111, 23)
        Me.FitTestDateTimePicker.TabIndex = 0
        '
        'MaskFitTestBindingSource
        '
        Me.MaskFitTestBindingSource.DataMember = "MaskFitTest"
        Me.MaskFitTestBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "Comments", True))
        Me.CommentsTextBox.Location = New System.Drawing.Point(173, 232)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(465, 91)
        Me.CommentsTextBox.TabIndex = 6
        '
        'FitTestDateTextBox
        '
        Me.FitTestDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "TestDate", True))
        Me.FitTestDateTextBox.Location = New System.Drawing.Point(214, 511)
        Me.FitTestDateTextBox.Name = "FitTestDateTextBox"
        Me.FitTestDateTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FitTestDateTextBox.TabIndex = 406
        Me.FitTestDateTextBox.TabStop = False
        '
        'MaskFitTestTableAdapter
        '
        Me.MaskFitTestTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MaskFitTestTableAdapter = Me.MaskFitTestTableAdapter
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
        'MaskFitTestIDTextBox
        '
        Me.MaskFitTestIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "MaskFitTestID", True))
        Me.MaskFitTestIDTextBox.Location = New System.Drawing.Point(214, 420)
        Me.MaskFitTestIDTextBox.Name = "MaskFitTestIDTextBox"
        Me.MaskFitTestIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MaskFitTestIDTextBox.TabIndex = 409
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(214, 449)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 410
        '
        'TestResultComboBox
        '
        Me.TestResultComboBox.AutoCompleteCustomSource.AddRange(New String() {"PASSED", "FAILED"})
        Me.TestResultComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TestResultComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TestResultComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "TestResult", True))
        Me.TestResultComboBox.FormattingEnabled = True
        Me.TestResultComboBox.Items.AddRange(New Object() {"PASSED", "FAILED"})
        Me.TestResultComboBox.Location = New System.Drawing.Point(173, 169)
        Me.TestResultComboBox.Name = "TestResultComboBox"
        Me.TestResultComboBox.Size = New System.Drawing.Size(186, 24)
        Me.TestResultComboBox.TabIndex = 4
        '
        'MaskManufactureComboBox
        '
        Me.MaskManufactureComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaskManufactureComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaskManufactureComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "MaskManufacture", True))
        Me.MaskManufactureComboBox.FormattingEnabled = True
        Me.MaskManufactureComboBox.Location = New System.Drawing.Point(173, 79)
        Me.MaskManufactureComboBox.Name = "MaskManufactureComboBox"
        Me.MaskManufactureComboBox.Size = New System.Drawing.Size(186, 24)
        Me.MaskManufactureComboBox.TabIndex = 1
        '
        'MaskModelComboBox
        '
        Me.MaskModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaskModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaskModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "MaskModel", True))
        Me.MaskModelComboBox.FormattingEnabled = True
        Me.MaskModelComboBox.Location = New System.Drawing.Point(173, 109)
        Me.MaskModelComboBox.Name = "MaskModelComboBox"
        Me.MaskModelComboBox.Size = New System.Drawing.Size(186, 24)
        Me.MaskModelComboBox.TabIndex = 2
        '
        'MaskSizeComboBox
        '
        Me.MaskSizeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaskSizeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaskSizeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "MaskSize", True))
        Me.MaskSizeComboBox.FormattingEnabled = True
        Me.MaskSizeComboBox.Location = New System.Drawing.Point(173, 139)
        Me.MaskSizeComboBox.Name = "MaskSizeComboBox"
        Me.MaskSizeComboBox.Size = New System.Drawing.Size(186, 24)
        Me.MaskSizeComboBox.TabIndex = 3
        '
        'TestPerformedByComboBox
        '
        Me.TestPerformedByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TestPerformedByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TestPerformedByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "TestPerformedBy", True))
        Me.TestPerformedByComboBox.FormattingEnabled = True
        Me.TestPerformedByComboBox.Location = New System.Drawing.Point(173, 199)
        Me.TestPerformedByComboBox.Name = "TestPerformedByComboBox"
        Me.TestPerformedByComboBox.Size = New System.Drawing.Size(186, 24)
        Me.TestPerformedByComboBox.TabIndex = 5
        '
        'PicEditManufactureList
        '
        Me.PicEditManufactureList.Image = My.Resources.Resources.edit5
        Me.PicEditManufactureList.Location = New System.Drawing.Point(365, 79)
        Me.PicEditManufactureList.Name = "PicEditManufactureList"
        Me.PicEditManufactureList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditManufactureList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditManufactureList.TabIndex = 419
        Me.PicEditManufactureList.TabStop = False
        '
        'PicEditModelList
        '
        Me.PicEditModelList.Image = My.Resources.Resources.edit5
        Me.PicEditModelList.Location = New System.Drawing.Point(365, 109)
        Me.PicEditModelList.Name = "PicEditModelList"
        Me.PicEditModelList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditModelList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditModelList.TabIndex = 420
        Me.PicEditModelList.TabStop = False
        '
        'PicEditSizeList
        '
        Me.PicEditSizeList.Image = My.Resources.Resources.edit5
        Me.PicEditSizeList.Location = New System.Drawing.Point(365, 142)
        Me.PicEditSizeList.Name = "PicEditSizeList"
        Me.PicEditSizeList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditSizeList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditSizeList.TabIndex = 421
        Me.PicEditSizeList.TabStop = False
        '
        'PicEditApprovedByList
        '
        Me.PicEditApprovedByList.Image = My.Resources.Resources.edit5
        Me.PicEditApprovedByList.Location = New System.Drawing.Point(365, 202)
        Me.PicEditApprovedByList.Name = "PicEditApprovedByList"
        Me.PicEditApprovedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditApprovedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditApprovedByList.TabIndex = 423
        Me.PicEditApprovedByList.TabStop = False
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaskFitTestBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(214, 478)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 424
        '
        'frmEditMaskFitTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(660, 349)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Me.PicEditApprovedByList)
        Me.Controls.Add(Me.PicEditSizeList)
        Me.Controls.Add(Me.PicEditModelList)
        Me.Controls.Add(Me.PicEditManufactureList)
        Me.Controls.Add(TestPerformedByLabel)
        Me.Controls.Add(Me.TestPerformedByComboBox)
        Me.Controls.Add(MaskSizeLabel)
        Me.Controls.Add(Me.MaskSizeComboBox)
        Me.Controls.Add(MaskModelLabel)
        Me.Controls.Add(Me.MaskModelComboBox)
        Me.Controls.Add(MaskManufactureLabel)
        Me.Controls.Add(Me.MaskManufactureComboBox)
        Me.Controls.Add(TestResultLabel)
        Me.Controls.Add(Me.TestResultComboBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(MaskFitTestIDLabel)
        Me.Controls.Add(Me.MaskFitTestIDTextBox)
        Me.Controls.Add(Phisical_DateLabel)
        Me.Controls.Add(Me.FitTestDateTextBox)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(Me.PicSaveFitTest)
        Me.Controls.Add(Event_DateLabel)
        Me.Controls.Add(Me.FitTestDateTimePicker)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditMaskFitTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Mask Fit Test"
        CType(Me.PicSaveFitTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaskFitTestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditManufactureList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditModelList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditSizeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditApprovedByList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PicSaveFitTest As PictureBox
    Friend WithEvents FitTestDateTimePicker As DateTimePicker
    Friend WithEvents CommentsTextBox As TextBox
    Friend WithEvents FitTestDateTextBox As TextBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents MaskFitTestBindingSource As BindingSource
    Friend WithEvents MaskFitTestTableAdapter As DataDemonDataSetTableAdapters.MaskFitTestTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MaskFitTestIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents TestResultComboBox As ComboBox
    Friend WithEvents MaskManufactureComboBox As ComboBox
    Friend WithEvents MaskModelComboBox As ComboBox
    Friend WithEvents MaskSizeComboBox As ComboBox
    Friend WithEvents TestPerformedByComboBox As ComboBox
    Friend WithEvents PicEditManufactureList As PictureBox
    Friend WithEvents PicEditModelList As PictureBox
    Friend WithEvents PicEditSizeList As PictureBox
    Friend WithEvents PicEditApprovedByList As PictureBox
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
End Class
