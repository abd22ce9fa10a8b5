<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncidentImporter_ADI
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
        Dim ADI_PathLabel As System.Windows.Forms.Label
        Dim AdiPathLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncidentImporter_ADI))
        Me.ADI_PathComboBox = New System.Windows.Forms.ComboBox()
        Me.RegisteredComputersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.BrowseADIButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ImportIncidentDataGridView = New System.Windows.Forms.DataGridView()
        Me.IncidentNumber1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncidentDescription1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Post1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreetPrefix1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreetName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreetType1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreetSuffix1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apt1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Town1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DispatchDate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DispatchTime1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnrouteDate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnrouteTime1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OnsceneDate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OnsceneTime1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseDate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseTime1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocalIncidentNumber1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallersName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallersNumber1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.IncidentListBox = New System.Windows.Forms.ListBox()
        Me.AdiPathTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TestConnectionButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RegisteredComputersTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.RegisteredComputersTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        ADI_PathLabel = New System.Windows.Forms.Label()
        AdiPathLabel = New System.Windows.Forms.Label()
        CType(Me.RegisteredComputersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportIncidentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ADI_PathLabel
        '
        ADI_PathLabel.AutoSize = True
        ADI_PathLabel.Location = New System.Drawing.Point(32, 532)
        ADI_PathLabel.Name = "ADI_PathLabel"
        ADI_PathLabel.Size = New System.Drawing.Size(62, 16)
        ADI_PathLabel.TabIndex = 3
        ADI_PathLabel.Text = "ADI Path:"
        '
        'AdiPathLabel
        '
        AdiPathLabel.AutoSize = True
        AdiPathLabel.Location = New System.Drawing.Point(615, 436)
        AdiPathLabel.Name = "AdiPathLabel"
        AdiPathLabel.Size = New System.Drawing.Size(60, 16)
        AdiPathLabel.TabIndex = 37
        AdiPathLabel.Text = "Adi Path:"
        '
        'ADI_PathComboBox
        '
        Me.ADI_PathComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegisteredComputersBindingSource, "AdiPath", True))
        Me.ADI_PathComboBox.FormattingEnabled = True
        Me.ADI_PathComboBox.Items.AddRange(New Object() {"C:\FDCMS\Logs\adilog21.mdb", "C:\FDCMS\Logs\adilog20.mdb", "C:\FDCMS\Logs\adilog22.mdb", "Z:\adilog21.mdb", "Z:\adilog20.mdb", "Z:\adilog22.mdb"})
        Me.ADI_PathComboBox.Location = New System.Drawing.Point(100, 529)
        Me.ADI_PathComboBox.Name = "ADI_PathComboBox"
        Me.ADI_PathComboBox.Size = New System.Drawing.Size(493, 24)
        Me.ADI_PathComboBox.TabIndex = 4
        '
        'RegisteredComputersBindingSource
        '
        Me.RegisteredComputersBindingSource.DataMember = "RegisteredComputers"
        Me.RegisteredComputersBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BrowseADIButton
        '
        Me.BrowseADIButton.Location = New System.Drawing.Point(599, 529)
        Me.BrowseADIButton.Name = "BrowseADIButton"
        Me.BrowseADIButton.Size = New System.Drawing.Size(75, 23)
        Me.BrowseADIButton.TabIndex = 5
        Me.BrowseADIButton.TabStop = False
        Me.BrowseADIButton.Text = "Browse"
        Me.BrowseADIButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "adilog (*.mdb) | *.mdb"
        Me.OpenFileDialog.InitialDirectory = "C:\FDCMS"
        Me.OpenFileDialog.ShowReadOnly = True
        Me.OpenFileDialog.Title = "Link to ADI"
        '
        'ImportIncidentDataGridView
        '
        Me.ImportIncidentDataGridView.AllowUserToAddRows = False
        Me.ImportIncidentDataGridView.AllowUserToDeleteRows = False
        Me.ImportIncidentDataGridView.ColumnHeadersHeight = 25
        Me.ImportIncidentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ImportIncidentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IncidentNumber1, Me.IncidentDescription1, Me.Post1, Me.StreetPrefix1, Me.StreetName1, Me.StreetType1, Me.StreetSuffix1, Me.Apt1, Me.Town1, Me.DispatchDate1, Me.DispatchTime1, Me.EnrouteDate1, Me.EnrouteTime1, Me.OnsceneDate1, Me.OnsceneTime1, Me.CloseDate1, Me.CloseTime1, Me.LocalIncidentNumber1, Me.CallersName1, Me.CallersNumber1})
        Me.ImportIncidentDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.ImportIncidentDataGridView.Name = "ImportIncidentDataGridView"
        Me.ImportIncidentDataGridView.ReadOnly = True
        Me.ImportIncidentDataGridView.RowHeadersWidth = 25
        Me.ImportIncidentDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ImportIncidentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ImportIncidentDataGridView.Size = New System.Drawing.Size(1189, 492)
        Me.ImportIncidentDataGridView.TabIndex = 6
        '
        'IncidentNumber1
        '
        Me.IncidentNumber1.HeaderText = "Incident"
        Me.IncidentNumber1.Name = "IncidentNumber1"
        Me.IncidentNumber1.ReadOnly = True
        '
        'IncidentDescription1
        '
        Me.IncidentDescription1.HeaderText = "Description"
        Me.IncidentDescription1.Name = "IncidentDescription1"
        Me.IncidentDescription1.ReadOnly = True
        Me.IncidentDescription1.Width = 300
        '
        'Post1
        '
        Me.Post1.HeaderText = "Post"
        Me.Post1.Name = "Post1"
        Me.Post1.ReadOnly = True
        '
        'StreetPrefix1
        '
        Me.StreetPrefix1.HeaderText = "Prefix"
        Me.StreetPrefix1.Name = "StreetPrefix1"
        Me.StreetPrefix1.ReadOnly = True
        '
        'StreetName1
        '
        Me.StreetName1.HeaderText = "Street Name"
        Me.StreetName1.Name = "StreetName1"
        Me.StreetName1.ReadOnly = True
        Me.StreetName1.Width = 150
        '
        'StreetType1
        '
        Me.StreetType1.HeaderText = "Type"
        Me.StreetType1.Name = "StreetType1"
        Me.StreetType1.ReadOnly = True
        '
        'StreetSuffix1
        '
        Me.StreetSuffix1.HeaderText = "Suffix"
        Me.StreetSuffix1.Name = "StreetSuffix1"
        Me.StreetSuffix1.ReadOnly = True
        '
        'Apt1
        '
        Me.Apt1.HeaderText = "Apt."
        Me.Apt1.Name = "Apt1"
        Me.Apt1.ReadOnly = True
        '
        'Town1
        '
        Me.Town1.HeaderText = "Municipality"
        Me.Town1.Name = "Town1"
        Me.Town1.ReadOnly = True
        '
        'DispatchDate1
        '
        Me.DispatchDate1.HeaderText = "Dispatch Date"
        Me.DispatchDate1.Name = "DispatchDate1"
        Me.DispatchDate1.ReadOnly = True
        '
        'DispatchTime1
        '
        Me.DispatchTime1.HeaderText = "Dispatch Time"
        Me.DispatchTime1.Name = "DispatchTime1"
        Me.DispatchTime1.ReadOnly = True
        '
        'EnrouteDate1
        '
        Me.EnrouteDate1.HeaderText = "Enroute Date"
        Me.EnrouteDate1.Name = "EnrouteDate1"
        Me.EnrouteDate1.ReadOnly = True
        '
        'EnrouteTime1
        '
        Me.EnrouteTime1.HeaderText = "Enroute Time"
        Me.EnrouteTime1.Name = "EnrouteTime1"
        Me.EnrouteTime1.ReadOnly = True
        '
        'OnsceneDate1
        '
        Me.OnsceneDate1.HeaderText = "Onscene Date"
        Me.OnsceneDate1.Name = "OnsceneDate1"
        Me.OnsceneDate1.ReadOnly = True
        '
        'OnsceneTime1
        '
        Me.OnsceneTime1.HeaderText = "Onscene Time"
        Me.OnsceneTime1.Name = "OnsceneTime1"
        Me.OnsceneTime1.ReadOnly = True
        '
        'CloseDate1
        '
        Me.CloseDate1.HeaderText = "Close Date"
        Me.CloseDate1.Name = "CloseDate1"
        Me.CloseDate1.ReadOnly = True
        '
        'CloseTime1
        '
        Me.CloseTime1.HeaderText = "Close Time"
        Me.CloseTime1.Name = "CloseTime1"
        Me.CloseTime1.ReadOnly = True
        '
        'LocalIncidentNumber1
        '
        Me.LocalIncidentNumber1.HeaderText = "Local Incident"
        Me.LocalIncidentNumber1.Name = "LocalIncidentNumber1"
        Me.LocalIncidentNumber1.ReadOnly = True
        Me.LocalIncidentNumber1.Width = 150
        '
        'CallersName1
        '
        Me.CallersName1.HeaderText = "Callers Name"
        Me.CallersName1.Name = "CallersName1"
        Me.CallersName1.ReadOnly = True
        Me.CallersName1.Width = 150
        '
        'CallersNumber1
        '
        Me.CallersNumber1.HeaderText = "Callers Number"
        Me.CallersNumber1.Name = "CallersNumber1"
        Me.CallersNumber1.ReadOnly = True
        Me.CallersNumber1.Width = 150
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1209, 598)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.IncidentListBox)
        Me.TabPage1.Controls.Add(AdiPathLabel)
        Me.TabPage1.Controls.Add(Me.AdiPathTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.LogListBox)
        Me.TabPage1.Controls.Add(Me.ImportButton)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1201, 569)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Import Incidents"
        '
        'IncidentListBox
        '
        Me.IncidentListBox.FormattingEnabled = True
        Me.IncidentListBox.HorizontalScrollbar = True
        Me.IncidentListBox.ItemHeight = 16
        Me.IncidentListBox.Location = New System.Drawing.Point(441, 39)
        Me.IncidentListBox.Name = "IncidentListBox"
        Me.IncidentListBox.Size = New System.Drawing.Size(493, 500)
        Me.IncidentListBox.TabIndex = 13
        Me.IncidentListBox.TabStop = False
        '
        'AdiPathTextBox
        '
        Me.AdiPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegisteredComputersBindingSource, "AdiPath", True))
        Me.AdiPathTextBox.Location = New System.Drawing.Point(681, 433)
        Me.AdiPathTextBox.Name = "AdiPathTextBox"
        Me.AdiPathTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AdiPathTextBox.TabIndex = 38
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(438, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 15)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Incident Import Log"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Progress Log"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(955, 91)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(222, 121)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'LogListBox
        '
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.HorizontalScrollbar = True
        Me.LogListBox.ItemHeight = 16
        Me.LogListBox.Location = New System.Drawing.Point(23, 39)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.Size = New System.Drawing.Size(400, 500)
        Me.LogListBox.TabIndex = 15
        Me.LogListBox.TabStop = False
        '
        'ImportButton
        '
        Me.ImportButton.BackColor = System.Drawing.Color.Lime
        Me.ImportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Location = New System.Drawing.Point(955, 39)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ImportButton.Size = New System.Drawing.Size(222, 26)
        Me.ImportButton.TabIndex = 0
        Me.ImportButton.Text = "&Import Incidents"
        Me.ToolTip1.SetToolTip(Me.ImportButton, "Import Incidents from ADI")
        Me.ImportButton.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.TestConnectionButton)
        Me.TabPage2.Controls.Add(Me.ImportIncidentDataGridView)
        Me.TabPage2.Controls.Add(Me.BrowseADIButton)
        Me.TabPage2.Controls.Add(Me.ADI_PathComboBox)
        Me.TabPage2.Controls.Add(ADI_PathLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1201, 569)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setup"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TestConnectionButton
        '
        Me.TestConnectionButton.Location = New System.Drawing.Point(787, 529)
        Me.TestConnectionButton.Name = "TestConnectionButton"
        Me.TestConnectionButton.Size = New System.Drawing.Size(133, 23)
        Me.TestConnectionButton.TabIndex = 7
        Me.TestConnectionButton.TabStop = False
        Me.TestConnectionButton.Text = "Test ADI Connection"
        Me.TestConnectionButton.UseVisualStyleBackColor = True
        '
        'RegisteredComputersTableAdapter
        '
        Me.RegisteredComputersTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.NERIS_CloseReportTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_entity_fdTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_incidentTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_dispatch_commentsTableAdapter = Nothing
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
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Me.RegisteredComputersTableAdapter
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
        'frmIncidentImporter_ADI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1241, 713)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIncidentImporter_ADI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ADI    Incident Importer"
        CType(Me.RegisteredComputersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportIncidentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ADI_PathComboBox As ComboBox
    Friend WithEvents BrowseADIButton As Button
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents ImportIncidentDataGridView As DataGridView
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TestConnectionButton As Button
    Friend WithEvents IncidentNumber As DataGridViewTextBoxColumn
    Friend WithEvents StreetPrefix As DataGridViewTextBoxColumn
    Friend WithEvents StreetName As DataGridViewTextBoxColumn
    Friend WithEvents StreetType As DataGridViewTextBoxColumn
    Friend WithEvents StreetSuffix As DataGridViewTextBoxColumn
    Friend WithEvents DispatchDate As DataGridViewTextBoxColumn
    Friend WithEvents DispatchTime As DataGridViewTextBoxColumn
    Friend WithEvents EnrouteDate As DataGridViewTextBoxColumn
    Friend WithEvents EnrouteTime As DataGridViewTextBoxColumn
    Friend WithEvents OnsceneDate As DataGridViewTextBoxColumn
    Friend WithEvents OnsceneTime As DataGridViewTextBoxColumn
    Friend WithEvents CloseDate As DataGridViewTextBoxColumn
    Friend WithEvents CloseTime As DataGridViewTextBoxColumn
    Friend WithEvents LocalIncidentNumber As DataGridViewTextBoxColumn
    Friend WithEvents IncidentListBox As ListBox
    Friend WithEvents ImportButton As Button
    Friend WithEvents LogListBox As ListBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents RegisteredComputersBindingSource As BindingSource
    Friend WithEvents RegisteredComputersTableAdapter As DataDemonDataSetTableAdapters.RegisteredComputersTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AdiPathTextBox As TextBox
    Friend WithEvents IncidentNumber1 As DataGridViewTextBoxColumn
    Friend WithEvents IncidentDescription1 As DataGridViewTextBoxColumn
    Friend WithEvents Post1 As DataGridViewTextBoxColumn
    Friend WithEvents StreetPrefix1 As DataGridViewTextBoxColumn
    Friend WithEvents StreetName1 As DataGridViewTextBoxColumn
    Friend WithEvents StreetType1 As DataGridViewTextBoxColumn
    Friend WithEvents StreetSuffix1 As DataGridViewTextBoxColumn
    Friend WithEvents Apt1 As DataGridViewTextBoxColumn
    Friend WithEvents Town1 As DataGridViewTextBoxColumn
    Friend WithEvents DispatchDate1 As DataGridViewTextBoxColumn
    Friend WithEvents DispatchTime1 As DataGridViewTextBoxColumn
    Friend WithEvents EnrouteDate1 As DataGridViewTextBoxColumn
    Friend WithEvents EnrouteTime1 As DataGridViewTextBoxColumn
    Friend WithEvents OnsceneDate1 As DataGridViewTextBoxColumn
    Friend WithEvents OnsceneTime1 As DataGridViewTextBoxColumn
    Friend WithEvents CloseDate1 As DataGridViewTextBoxColumn
    Friend WithEvents CloseTime1 As DataGridViewTextBoxColumn
    Friend WithEvents LocalIncidentNumber1 As DataGridViewTextBoxColumn
    Friend WithEvents CallersName1 As DataGridViewTextBoxColumn
    Friend WithEvents CallersNumber1 As DataGridViewTextBoxColumn
End Class
