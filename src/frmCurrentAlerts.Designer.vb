<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCurrentAlerts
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCurrentAlerts))
        Me.CurrentAlarmsDataGridView = New System.Windows.Forms.DataGridView()
        Me.AlarmDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpirationDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentAlertsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CurrentAlarmsProjectionNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl30daynotice = New System.Windows.Forms.Label()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.CurrentAlertsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.CurrentAlertsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CurrentAlarmsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentAlertsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentAlarmsProjectionNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CurrentAlarmsDataGridView
        '
        Me.CurrentAlarmsDataGridView.AllowUserToAddRows = False
        Me.CurrentAlarmsDataGridView.AllowUserToDeleteRows = False
        Me.CurrentAlarmsDataGridView.AllowUserToResizeColumns = False
        Me.CurrentAlarmsDataGridView.AllowUserToResizeRows = False
        Me.CurrentAlarmsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentAlarmsDataGridView.AutoGenerateColumns = False
        Me.CurrentAlarmsDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Red
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CurrentAlarmsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CurrentAlarmsDataGridView.ColumnHeadersHeight = 30
        Me.CurrentAlarmsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.CurrentAlarmsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AlarmDescriptionDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.MemberDataGridViewTextBoxColumn, Me.LocationDataGridViewTextBoxColumn, Me.ExpirationDateDataGridViewTextBoxColumn})
        Me.CurrentAlarmsDataGridView.DataSource = Me.CurrentAlertsBindingSource
        Me.CurrentAlarmsDataGridView.Location = New System.Drawing.Point(20, 56)
        Me.CurrentAlarmsDataGridView.Name = "CurrentAlarmsDataGridView"
        Me.CurrentAlarmsDataGridView.ReadOnly = True
        Me.CurrentAlarmsDataGridView.RowHeadersVisible = False
        Me.CurrentAlarmsDataGridView.RowHeadersWidth = 25
        Me.CurrentAlarmsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.CurrentAlarmsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CurrentAlarmsDataGridView.Size = New System.Drawing.Size(1255, 560)
        Me.CurrentAlarmsDataGridView.TabIndex = 0
        '
        'AlarmDescriptionDataGridViewTextBoxColumn
        '
        Me.AlarmDescriptionDataGridViewTextBoxColumn.DataPropertyName = "AlarmDescription"
        Me.AlarmDescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.AlarmDescriptionDataGridViewTextBoxColumn.Name = "AlarmDescriptionDataGridViewTextBoxColumn"
        Me.AlarmDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.AlarmDescriptionDataGridViewTextBoxColumn.Width = 400
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 150
        '
        'MemberDataGridViewTextBoxColumn
        '
        Me.MemberDataGridViewTextBoxColumn.DataPropertyName = "Member"
        Me.MemberDataGridViewTextBoxColumn.HeaderText = "Member"
        Me.MemberDataGridViewTextBoxColumn.Name = "MemberDataGridViewTextBoxColumn"
        Me.MemberDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemberDataGridViewTextBoxColumn.Width = 250
        '
        'LocationDataGridViewTextBoxColumn
        '
        Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "Location"
        Me.LocationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
        Me.LocationDataGridViewTextBoxColumn.ReadOnly = True
        Me.LocationDataGridViewTextBoxColumn.Width = 250
        '
        'ExpirationDateDataGridViewTextBoxColumn
        '
        Me.ExpirationDateDataGridViewTextBoxColumn.DataPropertyName = "ExpirationDate"
        Me.ExpirationDateDataGridViewTextBoxColumn.HeaderText = "Expiration Date"
        Me.ExpirationDateDataGridViewTextBoxColumn.Name = "ExpirationDateDataGridViewTextBoxColumn"
        Me.ExpirationDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.ExpirationDateDataGridViewTextBoxColumn.Width = 175
        '
        'CurrentAlertsBindingSource
        '
        Me.CurrentAlertsBindingSource.DataMember = "CurrentAlerts"
        Me.CurrentAlertsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(12, 2)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 408
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Alarm Log")
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(17, 36)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 409
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CurrentAlarmsProjectionNumericUpDown
        '
        Me.CurrentAlarmsProjectionNumericUpDown.BackColor = System.Drawing.Color.Yellow
        Me.CurrentAlarmsProjectionNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentAlarmsProjectionNumericUpDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentAlarmsProjectionNumericUpDown.Location = New System.Drawing.Point(1023, 16)
        Me.CurrentAlarmsProjectionNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CurrentAlarmsProjectionNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CurrentAlarmsProjectionNumericUpDown.Name = "CurrentAlarmsProjectionNumericUpDown"
        Me.CurrentAlarmsProjectionNumericUpDown.Size = New System.Drawing.Size(42, 23)
        Me.CurrentAlarmsProjectionNumericUpDown.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CurrentAlarmsProjectionNumericUpDown, "Click <ENTER> to complete changes")
        Me.CurrentAlarmsProjectionNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(436, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(301, 19)
        Me.Label1.TabIndex = 410
        Me.Label1.Text = "Select column header to sort the alert log"
        '
        'lbl30daynotice
        '
        Me.lbl30daynotice.AutoSize = True
        Me.lbl30daynotice.BackColor = System.Drawing.Color.Yellow
        Me.lbl30daynotice.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30daynotice.Location = New System.Drawing.Point(864, 18)
        Me.lbl30daynotice.Name = "lbl30daynotice"
        Me.lbl30daynotice.Size = New System.Drawing.Size(275, 19)
        Me.lbl30daynotice.TabIndex = 411
        Me.lbl30daynotice.Text = "Yellow-expires within          month(s)"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        Me.RefreshTimer.Interval = 1000
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(1154, 16)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 412
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'CurrentAlertsTableAdapter
        '
        Me.CurrentAlertsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Me.CurrentAlertsTableAdapter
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
        'LoadTimer
        '
        '
        'frmCurrentAlerts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 636)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.CurrentAlarmsProjectionNumericUpDown)
        Me.Controls.Add(Me.lbl30daynotice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.CurrentAlarmsDataGridView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCurrentAlerts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Current Alert Log"
        CType(Me.CurrentAlarmsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentAlertsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentAlarmsProjectionNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CurrentAlarmsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PicPrint As System.Windows.Forms.PictureBox
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl30daynotice As System.Windows.Forms.Label
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents CurrentAlarmsProjectionNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents CurrentAlertsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrentAlertsTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.CurrentAlertsTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AlarmDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpirationDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
End Class
