<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDailyIncidentReportViewer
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
        components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDailyIncidentReportViewer))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.NERIS_Incident_ReportsBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.NERIS_Incident_ReportsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_Incident_ReportsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        CType(Me.NERIS_Incident_ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        Me.ReportViewer1.Name = "ReportViewer1"
        ReportDataSource1.Value = Me.NERIS_Incident_ReportsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Data_Demon.rptDailyIncidentList.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1305, 400)
        Me.ReportViewer1.TabIndex = 1
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(995, 2)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(105, 23)
        Me.RefreshButton.TabIndex = 13
        Me.RefreshButton.Text = "Get Report"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(760, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Report Date:"
        '
        'StartDateTimePicker
        '
        Me.StartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDateTimePicker.Location = New System.Drawing.Point(847, 2)
        Me.StartDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.StartDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.StartDateTimePicker.Name = "StartDateTimePicker"
        Me.StartDateTimePicker.Size = New System.Drawing.Size(97, 23)
        Me.StartDateTimePicker.TabIndex = 11
        Me.StartDateTimePicker.TabStop = False
        Me.StartDateTimePicker.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.BackColor = System.Drawing.SystemColors.Window
        Me.lblSelect.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect.ForeColor = System.Drawing.Color.Red
        Me.lblSelect.Location = New System.Drawing.Point(477, 87)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(320, 23)
        Me.lblSelect.TabIndex = 23
        Me.lblSelect.Text = "Select report date to generate report"
        Me.lblSelect.Visible = False
        '
        'NERIS_Incident_ReportsBindingSource
        '
        Me.NERIS_Incident_ReportsBindingSource.DataMember = "NERIS_Incident_Reports"
        Me.NERIS_Incident_ReportsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NERIS_Incident_ReportsTableAdapter
        '
        Me.NERIS_Incident_ReportsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeficientEquipmentChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Nothing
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
        Me.TableAdapterManager.NERIS_core_mod_entity_fdTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_incidentTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_civic_locationTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_emerging_hazardTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_fireTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_hazardTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_location_useTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_medicalTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_parcelTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_rescue_ffTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_rescue_nonffTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_risk_reductionTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_tactic_timestampsTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_unit_responseTableAdapter = Nothing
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
        'frmDailyIncidentReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1305, 400)
        Me.Controls.Add(Me.lblSelect)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StartDateTimePicker)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDailyIncidentReportViewer"
        Me.Text = "Daily Incident Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NERIS_Incident_ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents RefreshButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents StartDateTimePicker As DateTimePicker
    Friend WithEvents lblSelect As Label
    Friend WithEvents NERIS_Incident_ReportsBindingSource As BindingSource
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents NERIS_Incident_ReportsTableAdapter As DataDemonDataSetTableAdapters.NERIS_Incident_ReportsTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
End Class
