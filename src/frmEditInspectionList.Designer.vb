<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditInspectionList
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
        Dim InspectionItemLabel As System.Windows.Forms.Label
        Dim InspectionIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim TemplateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditInspectionList))
        Me.lblSaveLocation = New System.Windows.Forms.Label()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.EquipmentInspectionTemplateListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentInspectionTemplateListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.InspectionItemTextBox = New System.Windows.Forms.TextBox()
        Me.InspectionIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.TemplateTextBox = New System.Windows.Forms.TextBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.lblAddInventory = New System.Windows.Forms.Label()
        InspectionItemLabel = New System.Windows.Forms.Label()
        InspectionIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        TemplateLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InspectionItemLabel
        '
        InspectionItemLabel.AutoSize = True
        InspectionItemLabel.Location = New System.Drawing.Point(47, 110)
        InspectionItemLabel.Name = "InspectionItemLabel"
        InspectionItemLabel.Size = New System.Drawing.Size(101, 16)
        InspectionItemLabel.TabIndex = 431
        InspectionItemLabel.Text = "Inspection Item:"
        '
        'InspectionIDLabel
        '
        InspectionIDLabel.AutoSize = True
        InspectionIDLabel.Location = New System.Drawing.Point(95, 255)
        InspectionIDLabel.Name = "InspectionIDLabel"
        InspectionIDLabel.Size = New System.Drawing.Size(87, 16)
        InspectionIDLabel.TabIndex = 432
        InspectionIDLabel.Text = "Inspection ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(33, 284)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 433
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'TemplateLabel
        '
        TemplateLabel.AutoSize = True
        TemplateLabel.Location = New System.Drawing.Point(115, 313)
        TemplateLabel.Name = "TemplateLabel"
        TemplateLabel.Size = New System.Drawing.Size(67, 16)
        TemplateLabel.TabIndex = 434
        TemplateLabel.Text = "Template:"
        '
        'lblSaveLocation
        '
        Me.lblSaveLocation.AutoSize = True
        Me.lblSaveLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveLocation.ForeColor = System.Drawing.Color.Black
        Me.lblSaveLocation.Location = New System.Drawing.Point(9, 41)
        Me.lblSaveLocation.Name = "lblSaveLocation"
        Me.lblSaveLocation.Size = New System.Drawing.Size(31, 13)
        Me.lblSaveLocation.TabIndex = 429
        Me.lblSaveLocation.Text = "Save"
        Me.lblSaveLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(12, 12)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(28, 28)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 426
        Me.PicSave.TabStop = False
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EquipmentInspectionTemplateListBindingSource
        '
        Me.EquipmentInspectionTemplateListBindingSource.DataMember = "EquipmentInspectionTemplateList"
        Me.EquipmentInspectionTemplateListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'EquipmentInspectionTemplateListTableAdapter
        '
        Me.EquipmentInspectionTemplateListTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CompletedChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionTemplateListTableAdapter = Me.EquipmentInspectionTemplateListTableAdapter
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
        'InspectionItemTextBox
        '
        Me.InspectionItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionTemplateListBindingSource, "InspectionItem", True))
        Me.InspectionItemTextBox.Location = New System.Drawing.Point(154, 107)
        Me.InspectionItemTextBox.Name = "InspectionItemTextBox"
        Me.InspectionItemTextBox.Size = New System.Drawing.Size(337, 23)
        Me.InspectionItemTextBox.TabIndex = 432
        '
        'InspectionIDTextBox
        '
        Me.InspectionIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionTemplateListBindingSource, "InspectionID", True))
        Me.InspectionIDTextBox.Location = New System.Drawing.Point(188, 252)
        Me.InspectionIDTextBox.Name = "InspectionIDTextBox"
        Me.InspectionIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.InspectionIDTextBox.TabIndex = 433
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionTemplateListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(188, 281)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 434
        '
        'TemplateTextBox
        '
        Me.TemplateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionTemplateListBindingSource, "Template", True))
        Me.TemplateTextBox.Location = New System.Drawing.Point(188, 310)
        Me.TemplateTextBox.Name = "TemplateTextBox"
        Me.TemplateTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TemplateTextBox.TabIndex = 435
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(50, 13)
        Me.PicAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(29, 28)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 436
        Me.PicAdd.TabStop = False
        '
        'lblAddInventory
        '
        Me.lblAddInventory.AutoSize = True
        Me.lblAddInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblAddInventory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddInventory.ForeColor = System.Drawing.Color.Black
        Me.lblAddInventory.Location = New System.Drawing.Point(50, 42)
        Me.lblAddInventory.Name = "lblAddInventory"
        Me.lblAddInventory.Size = New System.Drawing.Size(26, 13)
        Me.lblAddInventory.TabIndex = 437
        Me.lblAddInventory.Text = "Add"
        Me.lblAddInventory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmEditInspectionList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 188)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.lblAddInventory)
        Me.Controls.Add(TemplateLabel)
        Me.Controls.Add(Me.TemplateTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(InspectionIDLabel)
        Me.Controls.Add(Me.InspectionIDTextBox)
        Me.Controls.Add(InspectionItemLabel)
        Me.Controls.Add(Me.InspectionItemTextBox)
        Me.Controls.Add(Me.lblSaveLocation)
        Me.Controls.Add(Me.PicSave)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditInspectionList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Inspection List"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSaveLocation As Label
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents EquipmentInspectionTemplateListBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionTemplateListTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InspectionItemTextBox As TextBox
    Friend WithEvents InspectionIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents TemplateTextBox As TextBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents lblAddInventory As Label
End Class
