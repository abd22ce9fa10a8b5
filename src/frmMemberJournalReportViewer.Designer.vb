<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberJournalReportViewer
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
        components = New ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMemberJournalReportViewer))
        ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        lblSelect = New Label()
        DataDemonDataSet = New DataDemonDataSet()
        JournalBindingSource = New BindingSource(components)
        JournalTableAdapter = New DataDemonDataSetTableAdapters.JournalTableAdapter()
        TableAdapterManager = New DataDemonDataSetTableAdapters.TableAdapterManager()
        CType(DataDemonDataSet, ComponentModel.ISupportInitialize).BeginInit()
        CType(JournalBindingSource, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' ReportViewer1
        ' 
        ReportViewer1.Dock = DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = JournalBindingSource
        ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        ReportViewer1.LocalReport.ReportEmbeddedResource = "Data_Demon.rptMemberJournal.rdlc"
        ReportViewer1.Location = New Point(0, 0)
        ReportViewer1.Name = "ReportViewer1"
        ReportViewer1.ServerReport.BearerToken = Nothing
        ReportViewer1.Size = New Size(1112, 490)
        ReportViewer1.TabIndex = 0
        ' 
        ' lblSelect
        ' 
        lblSelect.AutoSize = True
        lblSelect.BackColor = SystemColors.Window
        lblSelect.Font = New Font("Tahoma", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblSelect.ForeColor = Color.Red
        lblSelect.Location = New Point(332, 125)
        lblSelect.Name = "lblSelect"
        lblSelect.Size = New Size(296, 23)
        lblSelect.TabIndex = 30
        lblSelect.Text = "Select member to generate report"
        lblSelect.Visible = False
        ' 
        ' DataDemonDataSet
        ' 
        DataDemonDataSet.DataSetName = "DataDemonDataSet"
        DataDemonDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' 
        ' JournalBindingSource
        ' 
        JournalBindingSource.DataMember = "Journal"
        JournalBindingSource.DataSource = DataDemonDataSet
        ' 
        ' JournalTableAdapter
        ' 
        JournalTableAdapter.ClearBeforeFill = True
        ' 
        ' TableAdapterManager
        ' 
        TableAdapterManager.ApparatusListTableAdapter = Nothing
        TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        TableAdapterManager.ApparatusTableAdapter = Nothing
        TableAdapterManager.ApprovedByListTableAdapter = Nothing
        TableAdapterManager.AttendanceTableAdapter = Nothing
        TableAdapterManager.BackupDataSetBeforeUpdate = False
        TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        TableAdapterManager.CivillianFireCasualtyTableAdapter = Nothing
        TableAdapterManager.CommentsListTableAdapter = Nothing
        TableAdapterManager.CompartmentListTableAdapter = Nothing
        TableAdapterManager.ContactsTableAdapter = Nothing
        TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        TableAdapterManager.DrivingHoursTableAdapter = Nothing
        TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        TableAdapterManager.FireServiceCasualtyTableAdapter = Nothing
        TableAdapterManager.FireStationTableAdapter = Nothing
        TableAdapterManager.FuelUsageTableAdapter = Nothing
        TableAdapterManager.Global_MessagesTableAdapter = Nothing
        TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        TableAdapterManager.IncidentDescriptionListTableAdapter = Nothing
        TableAdapterManager.IncidentsTableAdapter = Nothing
        TableAdapterManager.InstructorListTableAdapter = Nothing
        TableAdapterManager.InventoryListTableAdapter = Nothing
        TableAdapterManager.InventoryTableAdapter = Nothing
        TableAdapterManager.JournalListTableAdapter = Nothing
        TableAdapterManager.JournalTableAdapter = JournalTableAdapter
        TableAdapterManager.MaintenanceListTableAdapter = Nothing
        TableAdapterManager.ManufacturerListTableAdapter = Nothing
        TableAdapterManager.MaskFitTestTableAdapter = Nothing
        TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        TableAdapterManager.MemberInformationTableAdapter = Nothing
        TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        TableAdapterManager.ModelListTableAdapter = Nothing
        TableAdapterManager.MutualAidListTableAdapter = Nothing
        TableAdapterManager.OfficerListTableAdapter = Nothing
        TableAdapterManager.PhysicalsTableAdapter = Nothing
        TableAdapterManager.PossitionListTableAdapter = Nothing
        TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        TableAdapterManager.RankListTableAdapter = Nothing
        TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
        TableAdapterManager.SizeListTableAdapter = Nothing
        TableAdapterManager.StationListTableAdapter = Nothing
        TableAdapterManager.StreetNameListTableAdapter = Nothing
        TableAdapterManager.TrainingListTableAdapter = Nothing
        TableAdapterManager.TrainingTableAdapter = Nothing
        TableAdapterManager.UpdateOrder = DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        TableAdapterManager.UsersTableAdapter = Nothing
        TableAdapterManager.WaterUsageTableAdapter = Nothing
        TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        ' 
        ' frmMemberJournalReportViewer
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1112, 490)
        Controls.Add(lblSelect)
        Controls.Add(ReportViewer1)
        Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmMemberJournalReportViewer"
        Text = "Member Journal"
        WindowState = FormWindowState.Maximized
        CType(DataDemonDataSet, ComponentModel.ISupportInitialize).EndInit()
        CType(JournalBindingSource, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lblSelect As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents JournalBindingSource As BindingSource
    Friend WithEvents JournalTableAdapter As DataDemonDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
End Class
