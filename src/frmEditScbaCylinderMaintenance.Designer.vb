<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditScbaCylinderMaintenance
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
        Dim DateLabel As System.Windows.Forms.Label
        Dim Maint_ItemLabel As System.Windows.Forms.Label
        Dim Work_Completed_ByLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim CylincerMaintLogIDLabel As System.Windows.Forms.Label
        Dim ScbaCylinderInventory_ScbaCylinderIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditScbaCylinderMaintenance))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditCommetsList = New System.Windows.Forms.PictureBox()
        Me.PicEditWorkCompletedByList = New System.Windows.Forms.PictureBox()
        Me.PicEditMaintenanceList = New System.Windows.Forms.PictureBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ScbaCylinderMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Maint_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.Work_Completed_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsComboBox = New System.Windows.Forms.ComboBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CylincerMaintLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaCylinderMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaCylinderMaintTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        DateLabel = New System.Windows.Forms.Label()
        Maint_ItemLabel = New System.Windows.Forms.Label()
        Work_Completed_ByLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        CylincerMaintLogIDLabel = New System.Windows.Forms.Label()
        ScbaCylinderInventory_ScbaCylinderIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaCylinderMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(97, 64)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 317
        DateLabel.Text = "Date:"
        '
        'Maint_ItemLabel
        '
        Maint_ItemLabel.AutoSize = True
        Maint_ItemLabel.Location = New System.Drawing.Point(62, 92)
        Maint_ItemLabel.Name = "Maint_ItemLabel"
        Maint_ItemLabel.Size = New System.Drawing.Size(74, 16)
        Maint_ItemLabel.TabIndex = 318
        Maint_ItemLabel.Text = "Maint Item:"
        '
        'Work_Completed_ByLabel
        '
        Work_Completed_ByLabel.AutoSize = True
        Work_Completed_ByLabel.Location = New System.Drawing.Point(11, 122)
        Work_Completed_ByLabel.Name = "Work_Completed_ByLabel"
        Work_Completed_ByLabel.Size = New System.Drawing.Size(125, 16)
        Work_Completed_ByLabel.TabIndex = 319
        Work_Completed_ByLabel.Text = "Work Completed By:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(62, 152)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 320
        CommentsLabel.Text = "Comments:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(98, 179)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 321
        CostLabel.Text = "Cost:"
        '
        'CylincerMaintLogIDLabel
        '
        CylincerMaintLogIDLabel.AutoSize = True
        CylincerMaintLogIDLabel.Location = New System.Drawing.Point(141, 306)
        CylincerMaintLogIDLabel.Name = "CylincerMaintLogIDLabel"
        CylincerMaintLogIDLabel.Size = New System.Drawing.Size(133, 16)
        CylincerMaintLogIDLabel.TabIndex = 326
        CylincerMaintLogIDLabel.Text = "Cylincer Maint Log ID:"
        '
        'ScbaCylinderInventory_ScbaCylinderIDLabel
        '
        ScbaCylinderInventory_ScbaCylinderIDLabel.AutoSize = True
        ScbaCylinderInventory_ScbaCylinderIDLabel.Location = New System.Drawing.Point(28, 335)
        ScbaCylinderInventory_ScbaCylinderIDLabel.Name = "ScbaCylinderInventory_ScbaCylinderIDLabel"
        ScbaCylinderInventory_ScbaCylinderIDLabel.Size = New System.Drawing.Size(246, 16)
        ScbaCylinderInventory_ScbaCylinderIDLabel.TabIndex = 327
        ScbaCylinderInventory_ScbaCylinderIDLabel.Text = "Scba Cylinder Inventory Scba Cylinder ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(125, 364)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 328
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(5, 5)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 316
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save")
        '
        'PicEditCommetsList
        '
        Me.PicEditCommetsList.Image = My.Resources.Resources.edit5
        Me.PicEditCommetsList.Location = New System.Drawing.Point(410, 149)
        Me.PicEditCommetsList.Name = "PicEditCommetsList"
        Me.PicEditCommetsList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCommetsList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCommetsList.TabIndex = 324
        Me.PicEditCommetsList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditCommetsList, "Edit comments list")
        '
        'PicEditWorkCompletedByList
        '
        Me.PicEditWorkCompletedByList.Image = My.Resources.Resources.edit5
        Me.PicEditWorkCompletedByList.Location = New System.Drawing.Point(410, 119)
        Me.PicEditWorkCompletedByList.Name = "PicEditWorkCompletedByList"
        Me.PicEditWorkCompletedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditWorkCompletedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditWorkCompletedByList.TabIndex = 323
        Me.PicEditWorkCompletedByList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditWorkCompletedByList, "Edit work completed by list")
        '
        'PicEditMaintenanceList
        '
        Me.PicEditMaintenanceList.Image = My.Resources.Resources.edit5
        Me.PicEditMaintenanceList.Location = New System.Drawing.Point(410, 89)
        Me.PicEditMaintenanceList.Name = "PicEditMaintenanceList"
        Me.PicEditMaintenanceList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditMaintenanceList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMaintenanceList.TabIndex = 322
        Me.PicEditMaintenanceList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditMaintenanceList, "Edit maintenance item list")
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.ScbaCylinderMaintBindingSource, "LogDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(142, 60)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(106, 23)
        Me.DateDateTimePicker.TabIndex = 0
        '
        'ScbaCylinderMaintBindingSource
        '
        Me.ScbaCylinderMaintBindingSource.DataMember = "ScbaCylinderMaint"
        Me.ScbaCylinderMaintBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Maint_ItemComboBox
        '
        Me.Maint_ItemComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Maint_ItemComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Maint_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "MaintItem", True))
        Me.Maint_ItemComboBox.FormattingEnabled = True
        Me.Maint_ItemComboBox.Location = New System.Drawing.Point(142, 89)
        Me.Maint_ItemComboBox.Name = "Maint_ItemComboBox"
        Me.Maint_ItemComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Maint_ItemComboBox.TabIndex = 1
        '
        'Work_Completed_ByComboBox
        '
        Me.Work_Completed_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Work_Completed_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Work_Completed_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "WorkCompletedBy", True))
        Me.Work_Completed_ByComboBox.FormattingEnabled = True
        Me.Work_Completed_ByComboBox.Location = New System.Drawing.Point(142, 119)
        Me.Work_Completed_ByComboBox.Name = "Work_Completed_ByComboBox"
        Me.Work_Completed_ByComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Work_Completed_ByComboBox.TabIndex = 2
        '
        'CommentsComboBox
        '
        Me.CommentsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CommentsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommentsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "Comments", True))
        Me.CommentsComboBox.FormattingEnabled = True
        Me.CommentsComboBox.Location = New System.Drawing.Point(142, 149)
        Me.CommentsComboBox.Name = "CommentsComboBox"
        Me.CommentsComboBox.Size = New System.Drawing.Size(263, 24)
        Me.CommentsComboBox.TabIndex = 3
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.ScbaCylinderMaintBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Location = New System.Drawing.Point(142, 179)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(79, 23)
        Me.CostNumericUpDown.TabIndex = 4
        '
        'CylincerMaintLogIDTextBox
        '
        Me.CylincerMaintLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "CylincerMaintLogID", True))
        Me.CylincerMaintLogIDTextBox.Location = New System.Drawing.Point(280, 303)
        Me.CylincerMaintLogIDTextBox.Name = "CylincerMaintLogIDTextBox"
        Me.CylincerMaintLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CylincerMaintLogIDTextBox.TabIndex = 327
        '
        'ScbaCylinderInventory_ScbaCylinderIDTextBox
        '
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "ScbaCylinderInventory_ScbaCylinderID", True))
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.Location = New System.Drawing.Point(280, 332)
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.Name = "ScbaCylinderInventory_ScbaCylinderIDTextBox"
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaCylinderInventory_ScbaCylinderIDTextBox.TabIndex = 328
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaCylinderMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(280, 361)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 329
        '
        'ScbaCylinderMaintTableAdapter
        '
        Me.ScbaCylinderMaintTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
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
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Me.ScbaCylinderMaintTableAdapter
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
        'frmEditScbaCylinderMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(458, 227)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaCylinderInventory_ScbaCylinderIDLabel)
        Me.Controls.Add(Me.ScbaCylinderInventory_ScbaCylinderIDTextBox)
        Me.Controls.Add(CylincerMaintLogIDLabel)
        Me.Controls.Add(Me.CylincerMaintLogIDTextBox)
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
        Me.Controls.Add(Me.PicSave)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditScbaCylinderMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Cylinder Maintenance"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaCylinderMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents DateDateTimePicker As DateTimePicker
    Friend WithEvents Maint_ItemComboBox As ComboBox
    Friend WithEvents Work_Completed_ByComboBox As ComboBox
    Friend WithEvents CommentsComboBox As ComboBox
    Friend WithEvents CostNumericUpDown As NumericUpDown
    Friend WithEvents PicEditCommetsList As PictureBox
    Friend WithEvents PicEditWorkCompletedByList As PictureBox
    Friend WithEvents PicEditMaintenanceList As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ScbaCylinderMaintBindingSource As BindingSource
    Friend WithEvents ScbaCylinderMaintTableAdapter As DataDemonDataSetTableAdapters.ScbaCylinderMaintTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CylincerMaintLogIDTextBox As TextBox
    Friend WithEvents ScbaCylinderInventory_ScbaCylinderIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
End Class
