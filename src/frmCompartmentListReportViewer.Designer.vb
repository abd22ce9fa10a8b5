<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompartmentListReportViewer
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompartmentListReportViewer))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lblEquipmentLocation = New System.Windows.Forms.Label()
        Me.EquipmentLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.InventoryByLocationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryByLocationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InventoryByLocationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryByLocationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.InventoryByLocationBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Data_Demon.rptCompartmentList.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1165, 411)
        Me.ReportViewer1.TabIndex = 0
        '
        'lblEquipmentLocation
        '
        Me.lblEquipmentLocation.AutoSize = True
        Me.lblEquipmentLocation.BackColor = System.Drawing.SystemColors.Control
        Me.lblEquipmentLocation.Location = New System.Drawing.Point(742, 6)
        Me.lblEquipmentLocation.Name = "lblEquipmentLocation"
        Me.lblEquipmentLocation.Size = New System.Drawing.Size(124, 16)
        Me.lblEquipmentLocation.TabIndex = 6
        Me.lblEquipmentLocation.Text = "Equipment Location:"
        Me.lblEquipmentLocation.Visible = False
        '
        'EquipmentLocationComboBox
        '
        Me.EquipmentLocationComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EquipmentLocationComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EquipmentLocationComboBox.FormattingEnabled = True
        Me.EquipmentLocationComboBox.Location = New System.Drawing.Point(871, 2)
        Me.EquipmentLocationComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.EquipmentLocationComboBox.Name = "EquipmentLocationComboBox"
        Me.EquipmentLocationComboBox.Size = New System.Drawing.Size(164, 24)
        Me.EquipmentLocationComboBox.TabIndex = 0
        Me.EquipmentLocationComboBox.Visible = False
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.BackColor = System.Drawing.SystemColors.Window
        Me.lblSelect.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect.ForeColor = System.Drawing.Color.Red
        Me.lblSelect.Location = New System.Drawing.Point(345, 149)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(386, 23)
        Me.lblSelect.TabIndex = 8
        Me.lblSelect.Text = "Select equipment location to generate report"
        Me.lblSelect.Visible = False
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryByLocationBindingSource
        '
        Me.InventoryByLocationBindingSource.DataMember = "InventoryByLocation"
        Me.InventoryByLocationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'InventoryByLocationTableAdapter
        '
        Me.InventoryByLocationTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Connection = Nothing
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
        'frmCompartmentListReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1165, 411)
        Me.Controls.Add(Me.lblSelect)
        Me.Controls.Add(Me.lblEquipmentLocation)
        Me.Controls.Add(Me.EquipmentLocationComboBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCompartmentListReportViewer"
        Me.Text = "Compartment List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryByLocationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lblEquipmentLocation As Label
    Friend WithEvents EquipmentLocationComboBox As ComboBox
    Friend WithEvents lblSelect As System.Windows.Forms.Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents InventoryByLocationBindingSource As BindingSource
    Friend WithEvents InventoryByLocationTableAdapter As DataDemonDataSetTableAdapters.InventoryByLocationTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
End Class
