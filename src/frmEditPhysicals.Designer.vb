<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditPhysicals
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
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim Event_DateLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim PhysicalsIDLabel As System.Windows.Forms.Label
        Dim PhysicianLabel1 As System.Windows.Forms.Label
        Dim LevelLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditPhysicals))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSavePhysical = New System.Windows.Forms.PictureBox()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.PhysicalDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicalsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.PhysicalsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.PhysicalsIDTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicianComboBox = New System.Windows.Forms.ComboBox()
        Me.PicEditPhysicianList = New System.Windows.Forms.PictureBox()
        Me.LevelComboBox = New System.Windows.Forms.ComboBox()
        CommentsLabel = New System.Windows.Forms.Label()
        Event_DateLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        PhysicalsIDLabel = New System.Windows.Forms.Label()
        PhysicianLabel1 = New System.Windows.Forms.Label()
        LevelLabel = New System.Windows.Forms.Label()
        CType(Me.PicSavePhysical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhysicalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditPhysicianList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(12, 184)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(153, 16)
        CommentsLabel.TabIndex = 2
        CommentsLabel.Text = "Restrictions / Comments:"
        '
        'Event_DateLabel
        '
        Event_DateLabel.AutoSize = True
        Event_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Event_DateLabel.Location = New System.Drawing.Point(77, 76)
        Event_DateLabel.Name = "Event_DateLabel"
        Event_DateLabel.Size = New System.Drawing.Size(88, 16)
        Event_DateLabel.TabIndex = 309
        Event_DateLabel.Text = "Physical Date:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(83, 350)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(84, 16)
        Customers_CustomerIDLabel.TabIndex = 405
        Customers_CustomerIDLabel.Text = "Customer ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(83, 379)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(76, 16)
        MemberInformation_MemberIDLabel.TabIndex = 406
        MemberInformation_MemberIDLabel.Text = "Member ID:"
        '
        'PhysicalsIDLabel
        '
        PhysicalsIDLabel.AutoSize = True
        PhysicalsIDLabel.Location = New System.Drawing.Point(85, 321)
        PhysicalsIDLabel.Name = "PhysicalsIDLabel"
        PhysicalsIDLabel.Size = New System.Drawing.Size(80, 16)
        PhysicalsIDLabel.TabIndex = 407
        PhysicalsIDLabel.Text = "Physicals ID:"
        '
        'PhysicianLabel1
        '
        PhysicianLabel1.AutoSize = True
        PhysicianLabel1.Location = New System.Drawing.Point(100, 103)
        PhysicianLabel1.Name = "PhysicianLabel1"
        PhysicianLabel1.Size = New System.Drawing.Size(65, 16)
        PhysicianLabel1.TabIndex = 408
        PhysicianLabel1.Text = "Physician:"
        '
        'LevelLabel
        '
        LevelLabel.AutoSize = True
        LevelLabel.Location = New System.Drawing.Point(70, 133)
        LevelLabel.Name = "LevelLabel"
        LevelLabel.Size = New System.Drawing.Size(100, 16)
        LevelLabel.TabIndex = 420
        LevelLabel.Text = "Approved Level:"
        '
        'PicSavePhysical
        '
        Me.PicSavePhysical.Image = My.Resources.Resources.FloppyDisk
        Me.PicSavePhysical.Location = New System.Drawing.Point(3, 3)
        Me.PicSavePhysical.Name = "PicSavePhysical"
        Me.PicSavePhysical.Size = New System.Drawing.Size(26, 26)
        Me.PicSavePhysical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSavePhysical.TabIndex = 311
        Me.PicSavePhysical.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSavePhysical, "Save Changes")
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "Comments", True))
        Me.CommentsTextBox.Location = New System.Drawing.Point(171, 184)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(465, 76)
        Me.CommentsTextBox.TabIndex = 3
        '
        'PhysicalsBindingSource
        '
        Me.PhysicalsBindingSource.DataMember = "Physicals"
        Me.PhysicalsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PhysicalDateTimePicker
        '
        Me.PhysicalDateTimePicker.DataBindings.Add("Value", Me.PhysicalsBindingSource, "PhysicalDate", True)
        Me.PhysicalDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhysicalDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PhysicalDateTimePicker.Location = New System.Drawing.Point(171, 71)
        Me.PhysicalDateTimePicker.Name = "PhysicalDateTimePicker"
        Me.PhysicalDateTimePicker.Size = New System.Drawing.Size(124, 23)
        Me.PhysicalDateTimePicker.TabIndex = 0
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(171, 347)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 406
        Me.Customers_CustomerIDTextBox.TabStop = False
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(171, 376)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 407
        Me.MemberInformation_MemberIDTextBox.TabStop = False
        '
        'PhysicalsTableAdapter
        '
        Me.PhysicalsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.PhysicalsTableAdapter = Me.PhysicalsTableAdapter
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
        'PhysicalsIDTextBox
        '
        Me.PhysicalsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "PhysicalsID", True))
        Me.PhysicalsIDTextBox.Location = New System.Drawing.Point(171, 318)
        Me.PhysicalsIDTextBox.Name = "PhysicalsIDTextBox"
        Me.PhysicalsIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PhysicalsIDTextBox.TabIndex = 408
        Me.PhysicalsIDTextBox.TabStop = False
        '
        'PhysicianComboBox
        '
        Me.PhysicianComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PhysicianComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PhysicianComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "Physician", True))
        Me.PhysicianComboBox.FormattingEnabled = True
        Me.PhysicianComboBox.Location = New System.Drawing.Point(171, 100)
        Me.PhysicianComboBox.Name = "PhysicianComboBox"
        Me.PhysicianComboBox.Size = New System.Drawing.Size(254, 24)
        Me.PhysicianComboBox.TabIndex = 409
        '
        'PicEditPhysicianList
        '
        Me.PicEditPhysicianList.Image = My.Resources.Resources.edit5
        Me.PicEditPhysicianList.Location = New System.Drawing.Point(431, 100)
        Me.PicEditPhysicianList.Name = "PicEditPhysicianList"
        Me.PicEditPhysicianList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditPhysicianList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditPhysicianList.TabIndex = 420
        Me.PicEditPhysicianList.TabStop = False
        '
        'LevelComboBox
        '
        Me.LevelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LevelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LevelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalsBindingSource, "Level", True))
        Me.LevelComboBox.FormattingEnabled = True
        Me.LevelComboBox.Items.AddRange(New Object() {"Level-1  Interior FF with SCBA", "Level-2  Exterior FF with SCBA", "Level-3  Exterior FF without SCBA", "Level-4  Restricted from all FF duties", "Level-5  Driver or Fire Police Only", "RAMS/Junior FF with SCBA", "RAMS/Junior FF without SCBA"})
        Me.LevelComboBox.Location = New System.Drawing.Point(171, 130)
        Me.LevelComboBox.Name = "LevelComboBox"
        Me.LevelComboBox.Size = New System.Drawing.Size(254, 24)
        Me.LevelComboBox.TabIndex = 421
        '
        'frmEditPhysicals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(656, 286)
        Me.Controls.Add(LevelLabel)
        Me.Controls.Add(Me.LevelComboBox)
        Me.Controls.Add(Me.PicEditPhysicianList)
        Me.Controls.Add(PhysicianLabel1)
        Me.Controls.Add(Me.PhysicianComboBox)
        Me.Controls.Add(PhysicalsIDLabel)
        Me.Controls.Add(Me.PhysicalsIDTextBox)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicSavePhysical)
        Me.Controls.Add(Event_DateLabel)
        Me.Controls.Add(Me.PhysicalDateTimePicker)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditPhysicals"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Physicals"
        CType(Me.PicSavePhysical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhysicalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditPhysicianList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PicSavePhysical As System.Windows.Forms.PictureBox
    Friend WithEvents PhysicalDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents PhysicalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PhysicalsTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.PhysicalsTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhysicalsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhysicianComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PicEditPhysicianList As System.Windows.Forms.PictureBox
    Friend WithEvents LevelComboBox As System.Windows.Forms.ComboBox
End Class
