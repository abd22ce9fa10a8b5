<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEditScbaMaskMaintenance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditScbaMaskMaintenance))
        Dim ScbaMaskLogIDLabel As System.Windows.Forms.Label
        Dim ScbaMaskInventory_ScbaMaskIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditCommetsList = New System.Windows.Forms.PictureBox()
        Me.PicEditWorkCompletedByList = New System.Windows.Forms.PictureBox()
        Me.PicEditMaintenanceList = New System.Windows.Forms.PictureBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ScbaMaskMaintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Maint_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.Work_Completed_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsComboBox = New System.Windows.Forms.ComboBox()
        Me.CostNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ScbaMaskMaintTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ScbaMaskMaintTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.ScbaMaskLogIDTextBox = New System.Windows.Forms.TextBox()
        Me.ScbaMaskInventory_ScbaMaskIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        DateLabel = New System.Windows.Forms.Label()
        Maint_ItemLabel = New System.Windows.Forms.Label()
        Work_Completed_ByLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        ScbaMaskLogIDLabel = New System.Windows.Forms.Label()
        ScbaMaskInventory_ScbaMaskIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScbaMaskMaintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(99, 62)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 16)
        DateLabel.TabIndex = 318
        DateLabel.Text = "Date:"
        '
        'Maint_ItemLabel
        '
        Maint_ItemLabel.AutoSize = True
        Maint_ItemLabel.Location = New System.Drawing.Point(64, 90)
        Maint_ItemLabel.Name = "Maint_ItemLabel"
        Maint_ItemLabel.Size = New System.Drawing.Size(74, 16)
        Maint_ItemLabel.TabIndex = 319
        Maint_ItemLabel.Text = "Maint Item:"
        '
        'Work_Completed_ByLabel
        '
        Work_Completed_ByLabel.AutoSize = True
        Work_Completed_ByLabel.Location = New System.Drawing.Point(13, 121)
        Work_Completed_ByLabel.Name = "Work_Completed_ByLabel"
        Work_Completed_ByLabel.Size = New System.Drawing.Size(125, 16)
        Work_Completed_ByLabel.TabIndex = 320
        Work_Completed_ByLabel.Text = "Work Completed By:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(64, 151)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 321
        CommentsLabel.Text = "Comments:"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(100, 178)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(38, 16)
        CostLabel.TabIndex = 322
        CostLabel.Text = "Cost:"
        '
        'ScbaMaskLogIDLabel
        '
        ScbaMaskLogIDLabel.AutoSize = True
        ScbaMaskLogIDLabel.Location = New System.Drawing.Point(143, 290)
        ScbaMaskLogIDLabel.Name = "ScbaMaskLogIDLabel"
        ScbaMaskLogIDLabel.Size = New System.Drawing.Size(114, 16)
        ScbaMaskLogIDLabel.TabIndex = 328
        ScbaMaskLogIDLabel.Text = "Scba Mask Log ID:"
        '
        'ScbaMaskInventory_ScbaMaskIDLabel
        '
        ScbaMaskInventory_ScbaMaskIDLabel.AutoSize = True
        ScbaMaskInventory_ScbaMaskIDLabel.Location = New System.Drawing.Point(45, 319)
        ScbaMaskInventory_ScbaMaskIDLabel.Name = "ScbaMaskInventory_ScbaMaskIDLabel"
        ScbaMaskInventory_ScbaMaskIDLabel.Size = New System.Drawing.Size(212, 16)
        ScbaMaskInventory_ScbaMaskIDLabel.TabIndex = 329
        ScbaMaskInventory_ScbaMaskIDLabel.Text = "Scba Mask Inventory Scba Mask ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(108, 348)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 330
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(5, 5)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 317
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save")
        '
        'PicEditCommetsList
        '
        Me.PicEditCommetsList.Image = My.Resources.Resources.edit5
        Me.PicEditCommetsList.Location = New System.Drawing.Point(413, 147)
        Me.PicEditCommetsList.Name = "PicEditCommetsList"
        Me.PicEditCommetsList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditCommetsList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditCommetsList.TabIndex = 326
        Me.PicEditCommetsList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditCommetsList, "Edit comments list")
        '
        'PicEditWorkCompletedByList
        '
        Me.PicEditWorkCompletedByList.Image = My.Resources.Resources.edit5
        Me.PicEditWorkCompletedByList.Location = New System.Drawing.Point(413, 117)
        Me.PicEditWorkCompletedByList.Name = "PicEditWorkCompletedByList"
        Me.PicEditWorkCompletedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditWorkCompletedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditWorkCompletedByList.TabIndex = 325
        Me.PicEditWorkCompletedByList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditWorkCompletedByList, "Edit work completed by list")
        '
        'PicEditMaintenanceList
        '
        Me.PicEditMaintenanceList.Image = My.Resources.Resources.edit5
        Me.PicEditMaintenanceList.Location = New System.Drawing.Point(413, 87)
        Me.PicEditMaintenanceList.Name = "PicEditMaintenanceList"
        Me.PicEditMaintenanceList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditMaintenanceList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditMaintenanceList.TabIndex = 324
        Me.PicEditMaintenanceList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditMaintenanceList, "Edit maintenance item list")
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add("Value", Me.ScbaMaskMaintBindingSource, "LogDate", True)
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(144, 58)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(103, 23)
        Me.DateDateTimePicker.TabIndex = 319
        '
        'ScbaMaskMaintBindingSource
        '
        Me.ScbaMaskMaintBindingSource.DataMember = "ScbaMaskMaint"
        Me.ScbaMaskMaintBindingSource.DataSource = Me.DataDemonDataSet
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
        Me.Maint_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "MaintItem", True))
        Me.Maint_ItemComboBox.FormattingEnabled = True
        Me.Maint_ItemComboBox.Location = New System.Drawing.Point(144, 87)
        Me.Maint_ItemComboBox.Name = "Maint_ItemComboBox"
        Me.Maint_ItemComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Maint_ItemComboBox.TabIndex = 320
        '
        'Work_Completed_ByComboBox
        '
        Me.Work_Completed_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Work_Completed_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Work_Completed_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "WorkCompletedBy", True))
        Me.Work_Completed_ByComboBox.FormattingEnabled = True
        Me.Work_Completed_ByComboBox.Location = New System.Drawing.Point(144, 118)
        Me.Work_Completed_ByComboBox.Name = "Work_Completed_ByComboBox"
        Me.Work_Completed_ByComboBox.Size = New System.Drawing.Size(263, 24)
        Me.Work_Completed_ByComboBox.TabIndex = 321
        '
        'CommentsComboBox
        '
        Me.CommentsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CommentsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommentsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "Comments", True))
        Me.CommentsComboBox.FormattingEnabled = True
        Me.CommentsComboBox.Location = New System.Drawing.Point(144, 148)
        Me.CommentsComboBox.Name = "CommentsComboBox"
        Me.CommentsComboBox.Size = New System.Drawing.Size(263, 24)
        Me.CommentsComboBox.TabIndex = 322
        '
        'CostNumericUpDown
        '
        Me.CostNumericUpDown.DataBindings.Add("Value", Me.ScbaMaskMaintBindingSource, "Cost", True)
        Me.CostNumericUpDown.DecimalPlaces = 2
        Me.CostNumericUpDown.Location = New System.Drawing.Point(144, 178)
        Me.CostNumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.CostNumericUpDown.Name = "CostNumericUpDown"
        Me.CostNumericUpDown.Size = New System.Drawing.Size(76, 23)
        Me.CostNumericUpDown.TabIndex = 323
        '
        'ScbaMaskMaintTableAdapter
        '
        Me.ScbaMaskMaintTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Me.ScbaMaskMaintTableAdapter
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
        'ScbaMaskLogIDTextBox
        '
        Me.ScbaMaskLogIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "ScbaMaskLogID", True))
        Me.ScbaMaskLogIDTextBox.Location = New System.Drawing.Point(263, 287)
        Me.ScbaMaskLogIDTextBox.Name = "ScbaMaskLogIDTextBox"
        Me.ScbaMaskLogIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaMaskLogIDTextBox.TabIndex = 329
        '
        'ScbaMaskInventory_ScbaMaskIDTextBox
        '
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "ScbaMaskInventory_ScbaMaskID", True))
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.Location = New System.Drawing.Point(263, 316)
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.Name = "ScbaMaskInventory_ScbaMaskIDTextBox"
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ScbaMaskInventory_ScbaMaskIDTextBox.TabIndex = 330
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScbaMaskMaintBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(263, 345)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 331
        '
        'frmEditScbaMaskMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(459, 226)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(ScbaMaskInventory_ScbaMaskIDLabel)
        Me.Controls.Add(Me.ScbaMaskInventory_ScbaMaskIDTextBox)
        Me.Controls.Add(ScbaMaskLogIDLabel)
        Me.Controls.Add(Me.ScbaMaskLogIDTextBox)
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
        Me.Name = "frmEditScbaMaskMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Mask Maintenance"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditCommetsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditWorkCompletedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditMaintenanceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScbaMaskMaintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ScbaMaskMaintBindingSource As BindingSource
    Friend WithEvents ScbaMaskMaintTableAdapter As DataDemonDataSetTableAdapters.ScbaMaskMaintTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScbaMaskLogIDTextBox As TextBox
    Friend WithEvents ScbaMaskInventory_ScbaMaskIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
End Class
