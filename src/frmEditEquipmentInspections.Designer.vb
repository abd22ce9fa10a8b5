<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditEquipmentInspections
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
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim EquipmentTypeLabel As System.Windows.Forms.Label
        Dim TemplateLabel As System.Windows.Forms.Label
        Dim EquipmentDescriptionLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim StationLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditEquipmentInspections))
        Me.lblSaveLocation = New System.Windows.Forms.Label()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentInspectionListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.EquipmentTypeTextBox = New System.Windows.Forms.TextBox()
        Me.TemplateTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.EquipmentInspectionListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.EquipmentInspectionTemplateListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentInspectionTemplateListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter()
        Me.StationTextBox = New System.Windows.Forms.TextBox()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        EquipmentTypeLabel = New System.Windows.Forms.Label()
        TemplateLabel = New System.Windows.Forms.Label()
        EquipmentDescriptionLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        StationLabel = New System.Windows.Forms.Label()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(23, 262)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 431
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'EquipmentTypeLabel
        '
        EquipmentTypeLabel.AutoSize = True
        EquipmentTypeLabel.Location = New System.Drawing.Point(67, 291)
        EquipmentTypeLabel.Name = "EquipmentTypeLabel"
        EquipmentTypeLabel.Size = New System.Drawing.Size(105, 16)
        EquipmentTypeLabel.TabIndex = 432
        EquipmentTypeLabel.Text = "Equipment Type:"
        '
        'TemplateLabel
        '
        TemplateLabel.AutoSize = True
        TemplateLabel.Location = New System.Drawing.Point(105, 166)
        TemplateLabel.Name = "TemplateLabel"
        TemplateLabel.Size = New System.Drawing.Size(129, 16)
        TemplateLabel.TabIndex = 433
        TemplateLabel.Text = "Inspection Template:"
        '
        'EquipmentDescriptionLabel
        '
        EquipmentDescriptionLabel.AutoSize = True
        EquipmentDescriptionLabel.Location = New System.Drawing.Point(21, 80)
        EquipmentDescriptionLabel.Name = "EquipmentDescriptionLabel"
        EquipmentDescriptionLabel.Size = New System.Drawing.Size(213, 16)
        EquipmentDescriptionLabel.TabIndex = 434
        EquipmentDescriptionLabel.Text = "Apparatus/Equipment Identification:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(241, 103)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(258, 13)
        Label1.TabIndex = 434
        Label1.Text = "Example:  Engine-1, Ladder-3,  Air Pack-1, Mask-18."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(241, 185)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(193, 13)
        Label2.TabIndex = 434
        Label2.Text = "Example:  Pumper, Ladder, Pack, Mask"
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
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(178, 259)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 432
        '
        'EquipmentInspectionListBindingSource
        '
        Me.EquipmentInspectionListBindingSource.DataMember = "EquipmentInspectionList"
        Me.EquipmentInspectionListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EquipmentTypeTextBox
        '
        Me.EquipmentTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionListBindingSource, "EquipmentType", True))
        Me.EquipmentTypeTextBox.Location = New System.Drawing.Point(178, 288)
        Me.EquipmentTypeTextBox.Name = "EquipmentTypeTextBox"
        Me.EquipmentTypeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipmentTypeTextBox.TabIndex = 433
        '
        'TemplateTextBox
        '
        Me.TemplateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionListBindingSource, "Template", True))
        Me.TemplateTextBox.Location = New System.Drawing.Point(244, 159)
        Me.TemplateTextBox.Name = "TemplateTextBox"
        Me.TemplateTextBox.Size = New System.Drawing.Size(255, 23)
        Me.TemplateTextBox.TabIndex = 434
        '
        'EquipmentDescriptionTextBox
        '
        Me.EquipmentDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionListBindingSource, "EquipmentDescription", True))
        Me.EquipmentDescriptionTextBox.Location = New System.Drawing.Point(244, 77)
        Me.EquipmentDescriptionTextBox.Name = "EquipmentDescriptionTextBox"
        Me.EquipmentDescriptionTextBox.Size = New System.Drawing.Size(255, 23)
        Me.EquipmentDescriptionTextBox.TabIndex = 435
        '
        'EquipmentInspectionListTableAdapter
        '
        Me.EquipmentInspectionListTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CompletedEquipmentCkecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeficientEquipmentChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Me.EquipmentInspectionListTableAdapter
        Me.TableAdapterManager.EquipmentInspectionsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionTemplateListTableAdapter = Nothing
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
        'EquipmentInspectionTemplateListBindingSource
        '
        Me.EquipmentInspectionTemplateListBindingSource.DataMember = "EquipmentInspectionTemplateList"
        Me.EquipmentInspectionTemplateListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'EquipmentInspectionTemplateListTableAdapter
        '
        Me.EquipmentInspectionTemplateListTableAdapter.ClearBeforeFill = True
        '
        'StationLabel
        '
        StationLabel.AutoSize = True
        StationLabel.Location = New System.Drawing.Point(119, 320)
        StationLabel.Name = "StationLabel"
        StationLabel.Size = New System.Drawing.Size(53, 16)
        StationLabel.TabIndex = 436
        StationLabel.Text = "Station:"
        '
        'StationTextBox
        '
        Me.StationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentInspectionTemplateListBindingSource, "Station", True))
        Me.StationTextBox.Location = New System.Drawing.Point(178, 317)
        Me.StationTextBox.Name = "StationTextBox"
        Me.StationTextBox.Size = New System.Drawing.Size(100, 23)
        Me.StationTextBox.TabIndex = 437
        '
        'frmEditEquipmentInspections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 235)
        Me.Controls.Add(StationLabel)
        Me.Controls.Add(Me.StationTextBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(EquipmentDescriptionLabel)
        Me.Controls.Add(Me.EquipmentDescriptionTextBox)
        Me.Controls.Add(TemplateLabel)
        Me.Controls.Add(Me.TemplateTextBox)
        Me.Controls.Add(EquipmentTypeLabel)
        Me.Controls.Add(Me.EquipmentTypeTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.lblSaveLocation)
        Me.Controls.Add(Me.PicSave)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditEquipmentInspections"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Equipment Inspections"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentInspectionTemplateListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSaveLocation As Label
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents EquipmentInspectionListBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionListTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents EquipmentTypeTextBox As TextBox
    Friend WithEvents TemplateTextBox As TextBox
    Friend WithEvents EquipmentDescriptionTextBox As TextBox
    Friend WithEvents EquipmentInspectionTemplateListBindingSource As BindingSource
    Friend WithEvents EquipmentInspectionTemplateListTableAdapter As DataDemonDataSetTableAdapters.EquipmentInspectionTemplateListTableAdapter
    Friend WithEvents StationTextBox As TextBox
End Class
