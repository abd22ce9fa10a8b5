<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstructorList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInstructorList))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.TblInstructorListDataGridView = New System.Windows.Forms.DataGridView()
        Me.InstructorListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.InstructorListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.InstructorListTableAdapter()
        Me.TableAdapterManager1 = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.InstructorNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInstructorListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstructorListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(17, 507)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 117
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(39, 5)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 117
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Instructor")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(7, 5)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 116
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(73, 5)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 115
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Instructor")
        '
        'TblInstructorListDataGridView
        '
        Me.TblInstructorListDataGridView.AllowUserToAddRows = False
        Me.TblInstructorListDataGridView.AllowUserToDeleteRows = False
        Me.TblInstructorListDataGridView.AllowUserToResizeColumns = False
        Me.TblInstructorListDataGridView.AllowUserToResizeRows = False
        Me.TblInstructorListDataGridView.AutoGenerateColumns = False
        Me.TblInstructorListDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblInstructorListDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.TblInstructorListDataGridView.ColumnHeadersHeight = 25
        Me.TblInstructorListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblInstructorListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InstructorNameDataGridViewTextBoxColumn})
        Me.TblInstructorListDataGridView.DataSource = Me.InstructorListBindingSource
        Me.TblInstructorListDataGridView.Location = New System.Drawing.Point(7, 36)
        Me.TblInstructorListDataGridView.MultiSelect = False
        Me.TblInstructorListDataGridView.Name = "TblInstructorListDataGridView"
        Me.TblInstructorListDataGridView.RowHeadersWidth = 25
        Me.TblInstructorListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblInstructorListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblInstructorListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInstructorListDataGridView.Size = New System.Drawing.Size(377, 517)
        Me.TblInstructorListDataGridView.TabIndex = 0
        '
        'InstructorListBindingSource
        '
        Me.InstructorListBindingSource.DataMember = "InstructorList"
        Me.InstructorListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InstructorListTableAdapter
        '
        Me.InstructorListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager1.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager1.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager1.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager1.AttendanceTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager1.CivillianFireCasualtyTableAdapter = Nothing
        Me.TableAdapterManager1.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager1.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager1.ContactsTableAdapter = Nothing
        Me.TableAdapterManager1.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager1.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager1.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager1.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager1.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager1.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager1.FireServiceCasualtyTableAdapter = Nothing
        Me.TableAdapterManager1.FireStationTableAdapter = Nothing
        Me.TableAdapterManager1.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager1.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager1.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager1.IncidentDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager1.IncidentsTableAdapter = Nothing
        Me.TableAdapterManager1.InstructorListTableAdapter = Me.InstructorListTableAdapter
        Me.TableAdapterManager1.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryTableAdapter = Nothing
        Me.TableAdapterManager1.JournalListTableAdapter = Nothing
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.LosapReportCappedTableAdapter = Nothing
        Me.TableAdapterManager1.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager1.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager1.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager1.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager1.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager1.MemberPointsReportTableAdapter = Nothing
        Me.TableAdapterManager1.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager1.ModelListTableAdapter = Nothing
        Me.TableAdapterManager1.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager1.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager1.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager1.PossitionListTableAdapter = Nothing
        Me.TableAdapterManager1.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager1.RankListTableAdapter = Nothing
        Me.TableAdapterManager1.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager1.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager1.SizeListTableAdapter = Nothing
        Me.TableAdapterManager1.StationListTableAdapter = Nothing
        Me.TableAdapterManager1.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.UsersTableAdapter = Nothing
        Me.TableAdapterManager1.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager1.WorkCompletedByListTableAdapter = Nothing
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InstructorListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(143, 504)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 118
        '
        'InstructorNameDataGridViewTextBoxColumn
        '
        Me.InstructorNameDataGridViewTextBoxColumn.DataPropertyName = "InstructorName"
        Me.InstructorNameDataGridViewTextBoxColumn.HeaderText = "Instructor Name"
        Me.InstructorNameDataGridViewTextBoxColumn.Name = "InstructorNameDataGridViewTextBoxColumn"
        Me.InstructorNameDataGridViewTextBoxColumn.Width = 350
        '
        'frmInstructorList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 565)
        Me.Controls.Add(Me.TblInstructorListDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInstructorList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Instructor List"
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInstructorListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstructorListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents TblInstructorListDataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents InstructorListBindingSource As BindingSource
    Friend WithEvents InstructorListTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.InstructorListTableAdapter
    Friend WithEvents TableAdapterManager1 As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents InstructorNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
