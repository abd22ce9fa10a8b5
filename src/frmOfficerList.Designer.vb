<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOfficerList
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
        Dim PositionIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim EventTypeLabel As System.Windows.Forms.Label
        Dim TermLengthLabel As System.Windows.Forms.Label
        Dim ElectedApointedLabel As System.Windows.Forms.Label
        Dim PositionLabel As System.Windows.Forms.Label
        Dim LOSAPpointsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOfficerList))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.TblOfficersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.OfficerListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OfficerListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.OfficerListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.PositionIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.EventTypeTextBox = New System.Windows.Forms.TextBox()
        Me.TermLengthTextBox = New System.Windows.Forms.TextBox()
        Me.ElectedApointedTextBox = New System.Windows.Forms.TextBox()
        Me.PositionTextBox = New System.Windows.Forms.TextBox()
        Me.LOSAPpointsTextBox = New System.Windows.Forms.TextBox()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOSAPpointsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermLengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElectedApointedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        PositionIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        EventTypeLabel = New System.Windows.Forms.Label()
        TermLengthLabel = New System.Windows.Forms.Label()
        ElectedApointedLabel = New System.Windows.Forms.Label()
        PositionLabel = New System.Windows.Forms.Label()
        LOSAPpointsLabel = New System.Windows.Forms.Label()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOfficersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficerListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(42, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 117
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Position")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(10, 3)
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
        Me.PicDelete.Location = New System.Drawing.Point(76, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 115
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Position")
        '
        'TblOfficersDataGridView
        '
        Me.TblOfficersDataGridView.AllowUserToAddRows = False
        Me.TblOfficersDataGridView.AllowUserToDeleteRows = False
        Me.TblOfficersDataGridView.AllowUserToResizeColumns = False
        Me.TblOfficersDataGridView.AllowUserToResizeRows = False
        Me.TblOfficersDataGridView.AutoGenerateColumns = False
        Me.TblOfficersDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblOfficersDataGridView.ColumnHeadersHeight = 25
        Me.TblOfficersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblOfficersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PositionDataGridViewTextBoxColumn, Me.LOSAPpointsDataGridViewTextBoxColumn, Me.TermLengthDataGridViewTextBoxColumn, Me.ElectedApointedDataGridViewTextBoxColumn})
        Me.TblOfficersDataGridView.DataSource = Me.OfficerListBindingSource
        Me.TblOfficersDataGridView.Location = New System.Drawing.Point(10, 35)
        Me.TblOfficersDataGridView.Name = "TblOfficersDataGridView"
        Me.TblOfficersDataGridView.RowHeadersWidth = 25
        Me.TblOfficersDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblOfficersDataGridView.Size = New System.Drawing.Size(631, 603)
        Me.TblOfficersDataGridView.TabIndex = 1
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OfficerListBindingSource
        '
        Me.OfficerListBindingSource.DataMember = "OfficerList"
        Me.OfficerListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'OfficerListTableAdapter
        '
        Me.OfficerListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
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
        Me.TableAdapterManager.OfficerListTableAdapter = Me.OfficerListTableAdapter
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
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
        'PositionIDLabel
        '
        PositionIDLabel.AutoSize = True
        PositionIDLabel.Location = New System.Drawing.Point(104, 394)
        PositionIDLabel.Name = "PositionIDLabel"
        PositionIDLabel.Size = New System.Drawing.Size(73, 16)
        PositionIDLabel.TabIndex = 119
        PositionIDLabel.Text = "Position ID:"
        '
        'PositionIDTextBox
        '
        Me.PositionIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "PositionID", True))
        Me.PositionIDTextBox.Location = New System.Drawing.Point(183, 391)
        Me.PositionIDTextBox.Name = "PositionIDTextBox"
        Me.PositionIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PositionIDTextBox.TabIndex = 120
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(28, 423)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 120
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(183, 420)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 121
        '
        'EventTypeLabel
        '
        EventTypeLabel.AutoSize = True
        EventTypeLabel.Location = New System.Drawing.Point(101, 483)
        EventTypeLabel.Name = "EventTypeLabel"
        EventTypeLabel.Size = New System.Drawing.Size(76, 16)
        EventTypeLabel.TabIndex = 121
        EventTypeLabel.Text = "Event Type:"
        '
        'EventTypeTextBox
        '
        Me.EventTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "EventType", True))
        Me.EventTypeTextBox.Location = New System.Drawing.Point(183, 480)
        Me.EventTypeTextBox.Name = "EventTypeTextBox"
        Me.EventTypeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EventTypeTextBox.TabIndex = 122
        '
        'TermLengthLabel
        '
        TermLengthLabel.AutoSize = True
        TermLengthLabel.Location = New System.Drawing.Point(91, 542)
        TermLengthLabel.Name = "TermLengthLabel"
        TermLengthLabel.Size = New System.Drawing.Size(86, 16)
        TermLengthLabel.TabIndex = 122
        TermLengthLabel.Text = "Term Length:"
        '
        'TermLengthTextBox
        '
        Me.TermLengthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "TermLength", True))
        Me.TermLengthTextBox.Location = New System.Drawing.Point(183, 539)
        Me.TermLengthTextBox.Name = "TermLengthTextBox"
        Me.TermLengthTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TermLengthTextBox.TabIndex = 123
        '
        'ElectedApointedLabel
        '
        ElectedApointedLabel.AutoSize = True
        ElectedApointedLabel.Location = New System.Drawing.Point(69, 571)
        ElectedApointedLabel.Name = "ElectedApointedLabel"
        ElectedApointedLabel.Size = New System.Drawing.Size(108, 16)
        ElectedApointedLabel.TabIndex = 123
        ElectedApointedLabel.Text = "Elected Apointed:"
        '
        'ElectedApointedTextBox
        '
        Me.ElectedApointedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "ElectedApointed", True))
        Me.ElectedApointedTextBox.Location = New System.Drawing.Point(183, 568)
        Me.ElectedApointedTextBox.Name = "ElectedApointedTextBox"
        Me.ElectedApointedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ElectedApointedTextBox.TabIndex = 124
        '
        'PositionLabel
        '
        PositionLabel.AutoSize = True
        PositionLabel.Location = New System.Drawing.Point(120, 454)
        PositionLabel.Name = "PositionLabel"
        PositionLabel.Size = New System.Drawing.Size(57, 16)
        PositionLabel.TabIndex = 124
        PositionLabel.Text = "Position:"
        '
        'PositionTextBox
        '
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "Position", True))
        Me.PositionTextBox.Location = New System.Drawing.Point(183, 451)
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PositionTextBox.TabIndex = 125
        '
        'LOSAPpointsLabel
        '
        LOSAPpointsLabel.AutoSize = True
        LOSAPpointsLabel.Location = New System.Drawing.Point(92, 513)
        LOSAPpointsLabel.Name = "LOSAPpointsLabel"
        LOSAPpointsLabel.Size = New System.Drawing.Size(85, 16)
        LOSAPpointsLabel.TabIndex = 125
        LOSAPpointsLabel.Text = "LOSAPpoints:"
        '
        'LOSAPpointsTextBox
        '
        Me.LOSAPpointsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerListBindingSource, "LOSAPpoints", True))
        Me.LOSAPpointsTextBox.Location = New System.Drawing.Point(183, 510)
        Me.LOSAPpointsTextBox.Name = "LOSAPpointsTextBox"
        Me.LOSAPpointsTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LOSAPpointsTextBox.TabIndex = 126
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        Me.PositionDataGridViewTextBoxColumn.Width = 200
        '
        'LOSAPpointsDataGridViewTextBoxColumn
        '
        Me.LOSAPpointsDataGridViewTextBoxColumn.DataPropertyName = "LOSAPpoints"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = "0"
        Me.LOSAPpointsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.LOSAPpointsDataGridViewTextBoxColumn.HeaderText = "LOSAP Points"
        Me.LOSAPpointsDataGridViewTextBoxColumn.Name = "LOSAPpointsDataGridViewTextBoxColumn"
        '
        'TermLengthDataGridViewTextBoxColumn
        '
        Me.TermLengthDataGridViewTextBoxColumn.DataPropertyName = "TermLength"
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = "0"
        Me.TermLengthDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TermLengthDataGridViewTextBoxColumn.HeaderText = "Term Length (yrs)"
        Me.TermLengthDataGridViewTextBoxColumn.Name = "TermLengthDataGridViewTextBoxColumn"
        Me.TermLengthDataGridViewTextBoxColumn.Width = 120
        '
        'ElectedApointedDataGridViewTextBoxColumn
        '
        Me.ElectedApointedDataGridViewTextBoxColumn.DataPropertyName = "ElectedApointed"
        Me.ElectedApointedDataGridViewTextBoxColumn.HeaderText = "Elected / Appointed"
        Me.ElectedApointedDataGridViewTextBoxColumn.Items.AddRange(New Object() {"ELECTED", "APPOINTED"})
        Me.ElectedApointedDataGridViewTextBoxColumn.Name = "ElectedApointedDataGridViewTextBoxColumn"
        Me.ElectedApointedDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ElectedApointedDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ElectedApointedDataGridViewTextBoxColumn.Width = 150
        '
        'frmOfficerList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(653, 650)
        Me.Controls.Add(Me.TblOfficersDataGridView)
        Me.Controls.Add(LOSAPpointsLabel)
        Me.Controls.Add(Me.LOSAPpointsTextBox)
        Me.Controls.Add(PositionLabel)
        Me.Controls.Add(Me.PositionTextBox)
        Me.Controls.Add(ElectedApointedLabel)
        Me.Controls.Add(Me.ElectedApointedTextBox)
        Me.Controls.Add(TermLengthLabel)
        Me.Controls.Add(Me.TermLengthTextBox)
        Me.Controls.Add(EventTypeLabel)
        Me.Controls.Add(Me.EventTypeTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(PositionIDLabel)
        Me.Controls.Add(Me.PositionIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOfficerList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Officer List"
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOfficersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficerListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TblOfficersDataGridView As DataGridView
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents OfficerListBindingSource As BindingSource
    Friend WithEvents OfficerListTableAdapter As DataDemonDataSetTableAdapters.OfficerListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PositionIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents EventTypeTextBox As TextBox
    Friend WithEvents TermLengthTextBox As TextBox
    Friend WithEvents ElectedApointedTextBox As TextBox
    Friend WithEvents PositionTextBox As TextBox
    Friend WithEvents LOSAPpointsTextBox As TextBox
    Friend WithEvents PositionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LOSAPpointsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TermLengthDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ElectedApointedDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
End Class
