<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeficientEquipmentChecklistReportViewer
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeficientEquipmentChecklistReportViewer))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EndDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.StartDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.lblselect = New System.Windows.Forms.Label
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet
        Me.DeficientEquipmentChecklistReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeficientEquipmentChecklistReportTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.DeficientEquipmentChecklistReportTableAdapter
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeficientEquipmentChecklistReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeficientEquipmentChecklistReportBindingSource
        '
        Me.DeficientEquipmentChecklistReportBindingSource.DataMember = "DeficientEquipmentChecklistReport"
        Me.DeficientEquipmentChecklistReportBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DeficientEquipmentChecklistReportTableAdapter
        '
        Me.DeficientEquipmentChecklistReportTableAdapter.ClearBeforeFill = True
        '
        'ReportDataSource1
        '
        ReportDataSource1.Name = "DataSet1"
        Me.ReportViewer1.Name = "ReportViewer1"
        ReportDataSource1.Value = Me.DeficientEquipmentChecklistReportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Data_Demon.rptDeficientEquipmentChecklist.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1406, 583)
        Me.ReportViewer1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(934, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "End Date:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(722, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 16)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Start Date:"
        '
        'EndDateTimePicker
        '
        Me.EndDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDateTimePicker.Location = New System.Drawing.Point(1004, 2)
        Me.EndDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.EndDateTimePicker.MinDate = New Date(1901, 1, 1, 0, 0, 0, 0)
        Me.EndDateTimePicker.Name = "EndDateTimePicker"
        Me.EndDateTimePicker.Size = New System.Drawing.Size(96, 23)
        Me.EndDateTimePicker.TabIndex = 39
        Me.EndDateTimePicker.TabStop = False
        Me.EndDateTimePicker.Value = New Date(2000, 12, 31, 0, 0, 0, 0)
        '
        'StartDateTimePicker
        '
        Me.StartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDateTimePicker.Location = New System.Drawing.Point(799, 2)
        Me.StartDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.StartDateTimePicker.MinDate = New Date(1901, 1, 1, 0, 0, 0, 0)
        Me.StartDateTimePicker.Name = "StartDateTimePicker"
        Me.StartDateTimePicker.Size = New System.Drawing.Size(97, 23)
        Me.StartDateTimePicker.TabIndex = 38
        Me.StartDateTimePicker.TabStop = False
        Me.StartDateTimePicker.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'lblselect
        '
        Me.lblselect.AutoSize = True
        Me.lblselect.BackColor = System.Drawing.SystemColors.Window
        Me.lblselect.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblselect.ForeColor = System.Drawing.Color.Red
        Me.lblselect.Location = New System.Drawing.Point(429, 117)
        Me.lblselect.Name = "lblselect"
        Me.lblselect.Size = New System.Drawing.Size(390, 23)
        Me.lblselect.TabIndex = 43
        Me.lblselect.Text = "Select start and end dates to generate report"
        Me.lblselect.Visible = False
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(1146, 1)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(105, 26)
        Me.RefreshButton.TabIndex = 42
        Me.RefreshButton.Text = "Get Report"
        Me.RefreshButton.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.DeficientEquipmentChecklistReportTableAdapter = Me.DeficientEquipmentChecklistReportTableAdapter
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
        'frmDeficientEquipmentChecklistReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1406, 583)
        Me.Controls.Add(Me.lblselect)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EndDateTimePicker)
        Me.Controls.Add(Me.StartDateTimePicker)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDeficientEquipmentChecklistReportViewer"
        Me.Text = "Deficient Inventory Checklist"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeficientEquipmentChecklistReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EndDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblselect As System.Windows.Forms.Label
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents DeficientEquipmentChecklistReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeficientEquipmentChecklistReportTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.DeficientEquipmentChecklistReportTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
End Class
