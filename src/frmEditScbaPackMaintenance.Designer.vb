<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEditScbaPackMaintenance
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
        Dim Maint_ItemLabel As System.Windows.Forms.Label
        Dim Work_Completed_ByLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim ScbaPackLogIDLabel As System.Windows.Forms.Label
        Dim ScbaPackInventory_ScbaPackIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditScbaPackMaintenance))
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Maint_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.Work_Completed_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsComboBox = New System.Windows.Forms.ComboBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditCommetsList = New System.Windows.Forms.PictureBox()
        Me.PicEditWorkCompletedByList = New System.Windows.Forms.PictureBox()
        Me.PicEditMaintenanceList = New System.Windows.Forms.PictureBox()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ScbaPackMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScbaPackMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaPackMaintTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaPackLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaPackInventory_ScbaPackIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        DateLabel = New System.Windows.Forms.Label()
        Maint_ItemLabel = New System.Windows.Forms.Label()
        Work_Completed_ByLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        ScbaPackLogIDLabel = New System.Windows.Forms.Label()
        ScbaPackInventory_ScbaPackIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaPackMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(97, 63)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 4
        DateLabel.Text = "Date:"
        '
        'Maint_ItemLabel
        '
        Maint_ItemLabel.AutoSize = True
        Maint_ItemLabel.Location = New System.Drawing.Point(62, 91)
        Maint_ItemLabel.Name = "Maint_ItemLabel"
        Maint_ItemLabel.Size = New System.Drawing.Size(74, 16)
        Maint_ItemLabel.TabIndex = 6
        Maint_ItemLabel.Text = "Maint Item:"
        '
        'Work_Completed_ByLabel
        '
        Work_Completed_ByLabel.AutoSize = True
        Work_Completed_ByLabel.Location = New System.Drawing.Point(11, 121)
        Work_Completed_ByLabel.Name = "Work_Completed_ByLabel"
        Work_Completed_ByLabel.Size = New System.Drawing.Size(125, 16)
        Work_Completed_ByLabel.TabIndex = 8
        Work_Completed_ByLabel.Text = "Work Completed By:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(62, 151)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 10
        CommentsLabel.Text = "Comments:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(98, 178)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 12
        CostLabel.Text = "Cost:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.ScbaPackMaintBindingSource, "LogDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(142, 59)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(105, 23)
        Me.DateDateTimePicker.TabIndex = 0
        '
        'Maint_ItemComboBox
        '
        Me.Maint_ItemComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Maint_ItemComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Maint_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "MaintItem", True))
        Me.Maint_ItemComboBox.FormattingEnabled = True
        Me.Maint_ItemComboBox.Location = New System.Drawing.Point(142, 88)
        Me.Maint_ItemComboBox.Name = "Maint_ItemComboBox"
        Me.Maint_ItemComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Maint_ItemComboBox.TabIndex = 1
        '
        'Work_Completed_ByComboBox
        '
        Me.Work_Completed_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Work_Completed_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Work_Completed_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "WorkCompletedBy", True))
        Me.Work_Completed_ByComboBox.FormattingEnabled = True
        Me.Work_Completed_ByComboBox.Location = New System.Drawing.Point(142, 118)
        Me.Work_Completed_ByComboBox.Name = "Work_Completed_ByComboBox"
        Me.Work_Completed_ByComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Work_Completed_ByComboBox.TabIndex = 2
        '
        'CommentsComboBox
        '
        Me.CommentsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CommentsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommentsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "Comments", True))
        Me.CommentsComboBox.FormattingEnabled = True
        Me.CommentsComboBox.Location = New System.Drawing.Point(142, 148)
        Me.CommentsComboBox.Name = "CommentsComboBox"
        Me.CommentsComboBox.Size = New System.Drawing.Size(263, 24)
        Me.CommentsComboBox.TabIndex = 3
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.ScbaPackMaintBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Location = New System.Drawing.Point(142, 178)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(79, 23)
        Me.CostNumericUpDown.TabIndex = 4
        '
        'PicSave
        '
        Me.PicSave.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(5, 5)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 315
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save")
        '
        'PicEditCommetsList
        '
        Me.PicEditCommetsList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditCommetsList.Location = New System.Drawing.Point(411, 148)
        Me.PicEditCommetsList.Name = "PicEditCommetsList"
        Me.PicEditCommetsList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCommetsList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCommetsList.TabIndex = 314
        Me.PicEditCommetsList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditCommetsList, "Edit comments list")
        '
        'PicEditWorkCompletedByList
        '
        Me.PicEditWorkCompletedByList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditWorkCompletedByList.Location = New System.Drawing.Point(411, 118)
        Me.PicEditWorkCompletedByList.Name = "PicEditWorkCompletedByList"
        Me.PicEditWorkCompletedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditWorkCompletedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditWorkCompletedByList.TabIndex = 313
        Me.PicEditWorkCompletedByList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditWorkCompletedByList, "Edit work completed by list")
        '
        'PicEditMaintenanceList
        '
        Me.PicEditMaintenanceList.Image = Global.Data_Demon.My.Resources.Resources.edit5
        Me.PicEditMaintenanceList.Location = New System.Drawing.Point(411, 88)
        Me.PicEditMaintenanceList.Name = "PicEditMaintenanceList"
        Me.PicEditMaintenanceList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditMaintenanceList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMaintenanceList.TabIndex = 312
        Me.PicEditMaintenanceList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditMaintenanceList, "Edit maintenance item list")
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScbaPackMaintBindingSource
        '
        Me.ScbaPackMaintBindingSource.DataMember = "ScbaPackMaint"
        Me.ScbaPackMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'ScbaPackMaintTableAdapter
        '
        Me.ScbaPackMaintTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Me.ScbaPackMaintTableAdapter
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
        'ScbaPackLogIDLabel
        '
        ScbaPackLogIDLabel.AutoSize = True
        ScbaPackLogIDLabel.Location = New System.Drawing.Point(150, 399)
        ScbaPackLogIDLabel.Name = "ScbaPackLogIDLabel"
        ScbaPackLogIDLabel.Size = New System.Drawing.Size(111, 16)
        ScbaPackLogIDLabel.TabIndex = 317
        ScbaPackLogIDLabel.Text = "Scba Pack Log ID:"
        '
        'ScbaPackLogIDTextBox
        '
        Me.ScbaPackLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "ScbaPackLogID", True))
        Me.ScbaPackLogIDTextBox.Location = New System.Drawing.Point(267, 396)
        Me.ScbaPackLogIDTextBox.Name = "ScbaPackLogIDTextBox"
        Me.ScbaPackLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaPackLogIDTextBox.TabIndex = 318
        '
        'ScbaPackInventory_ScbaPackIDLabel
        '
        ScbaPackInventory_ScbaPackIDLabel.AutoSize = True
        ScbaPackInventory_ScbaPackIDLabel.Location = New System.Drawing.Point(55, 428)
        ScbaPackInventory_ScbaPackIDLabel.Name = "ScbaPackInventory_ScbaPackIDLabel"
        ScbaPackInventory_ScbaPackIDLabel.Size = New System.Drawing.Size(206, 16)
        ScbaPackInventory_ScbaPackIDLabel.TabIndex = 318
        ScbaPackInventory_ScbaPackIDLabel.Text = "Scba Pack Inventory Scba Pack ID:"
        '
        'ScbaPackInventory_ScbaPackIDTextBox
        '
        Me.ScbaPackInventory_ScbaPackIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "ScbaPackInventory_ScbaPackID", True))
        Me.ScbaPackInventory_ScbaPackIDTextBox.Location = New System.Drawing.Point(267, 425)
        Me.ScbaPackInventory_ScbaPackIDTextBox.Name = "ScbaPackInventory_ScbaPackIDTextBox"
        Me.ScbaPackInventory_ScbaPackIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaPackInventory_ScbaPackIDTextBox.TabIndex = 319
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(112, 457)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 319
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaPackMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(267, 454)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 320
        '
        'frmEditScbaPackMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(480, 240)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaPackInventory_ScbaPackIDLabel)
        Me.Controls.Add(Me.ScbaPackInventory_ScbaPackIDTextBox)
        Me.Controls.Add(ScbaPackLogIDLabel)
        Me.Controls.Add(Me.ScbaPackLogIDTextBox)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicEditCommetsList)
        Me.Controls.Add(Me.PicEditWorkCompletedByList)
        Me.Controls.Add(Me.PicEditMaintenanceList)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(Me.CostNumericUpDown)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(Me.CommentsComboBox)
        Me.Controls.Add(Work_Completed_ByLabel)
        Me.Controls.Add(Me.Work_Completed_ByComboBox)
        Me.Controls.Add(Maint_ItemLabel)
        Me.Controls.Add(Me.Maint_ItemComboBox)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditScbaPackMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SCBA Pack Maintenance"
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaPackMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateDateTimePicker As DateTimePicker
    Friend WithEvents Maint_ItemComboBox As ComboBox
    Friend WithEvents Work_Completed_ByComboBox As ComboBox
    Friend WithEvents CommentsComboBox As ComboBox
    Friend WithEvents CostNumericUpDown As NumericUpDown
    Friend WithEvents PicEditMaintenanceList As PictureBox
    Friend WithEvents PicEditWorkCompletedByList As PictureBox
    Friend WithEvents PicEditCommetsList As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ScbaPackMaintBindingSource As BindingSource
    Friend WithEvents ScbaPackMaintTableAdapter As DataDemonDataSetTableAdapters.ScbaPackMaintTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaPackLogIDTextBox As TextBox
    Friend WithEvents ScbaPackInventory_ScbaPackIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
End Class
