<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCity_ZipCodeList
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.City_ZipCodeListDataGridView = New System.Windows.Forms.DataGridView()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZipCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City_ZipCodeListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.City_ZipCodeListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.City_ZipCodeListTableAdapter()
        Me.TableAdapterManager1 = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        CType(Me.City_ZipCodeListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.City_ZipCodeListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'City_ZipCodeListDataGridView
        '
        Me.City_ZipCodeListDataGridView.AllowUserToAddRows = False
        Me.City_ZipCodeListDataGridView.AllowUserToDeleteRows = False
        Me.City_ZipCodeListDataGridView.AllowUserToResizeColumns = False
        Me.City_ZipCodeListDataGridView.AllowUserToResizeRows = False
        Me.City_ZipCodeListDataGridView.AutoGenerateColumns = False
        Me.City_ZipCodeListDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.City_ZipCodeListDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.City_ZipCodeListDataGridView.ColumnHeadersHeight = 25
        Me.City_ZipCodeListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.City_ZipCodeListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZipCodeDataGridViewTextBoxColumn})
        Me.City_ZipCodeListDataGridView.DataSource = Me.City_ZipCodeListBindingSource
        Me.City_ZipCodeListDataGridView.Location = New System.Drawing.Point(7, 35)
        Me.City_ZipCodeListDataGridView.MultiSelect = False
        Me.City_ZipCodeListDataGridView.Name = "City_ZipCodeListDataGridView"
        Me.City_ZipCodeListDataGridView.RowHeadersWidth = 25
        Me.City_ZipCodeListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.City_ZipCodeListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.City_ZipCodeListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.City_ZipCodeListDataGridView.Size = New System.Drawing.Size(371, 514)
        Me.City_ZipCodeListDataGridView.StandardTab = True
        Me.City_ZipCodeListDataGridView.TabIndex = 1
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "Town"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.Width = 180
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        Me.StateDataGridViewTextBoxColumn.Width = 70
        '
        'ZipCodeDataGridViewTextBoxColumn
        '
        Me.ZipCodeDataGridViewTextBoxColumn.DataPropertyName = "ZipCode"
        Me.ZipCodeDataGridViewTextBoxColumn.HeaderText = "Zip Code"
        Me.ZipCodeDataGridViewTextBoxColumn.Name = "ZipCodeDataGridViewTextBoxColumn"
        Me.ZipCodeDataGridViewTextBoxColumn.Width = 100
        '
        'City_ZipCodeListBindingSource
        '
        Me.City_ZipCodeListBindingSource.DataMember = "City_ZipCodeList"
        Me.City_ZipCodeListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicAdd
        '
        Me.PicAdd.Image = My.Resources.Resources.Add
        Me.PicAdd.Location = New System.Drawing.Point(39, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 114
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Town")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(7, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 68
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(73, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 65
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Town")
        '
        'City_ZipCodeListTableAdapter
        '
        Me.City_ZipCodeListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager1.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.City_ZipCodeListTableAdapter = Me.City_ZipCodeListTableAdapter
        Me.TableAdapterManager1.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager1.ContactsTableAdapter = Nothing
        Me.TableAdapterManager1.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager1.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager1.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager1.FireStationTableAdapter = Nothing
        Me.TableAdapterManager1.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager1.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager1.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryTableAdapter = Nothing
        Me.TableAdapterManager1.JournalListTableAdapter = Nothing
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager1.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager1.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager1.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager1.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager1.ModelListTableAdapter = Nothing
        Me.TableAdapterManager1.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager1.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager1.RankListTableAdapter = Nothing
        Me.TableAdapterManager1.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager1.SizeListTableAdapter = Nothing
        Me.TableAdapterManager1.StationListTableAdapter = Nothing
        Me.TableAdapterManager1.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.UsersTableAdapter = Nothing
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.City_ZipCodeListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(100, 476)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 116
        '
        'frmCity_ZipCodeList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 561)
        Me.Controls.Add(Me.City_ZipCodeListDataGridView)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCity_ZipCodeList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Town / Zip Code List"
        CType(Me.City_ZipCodeListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.City_ZipCodeListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents City_ZipCodeListDataGridView As DataGridView
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents City_ZipCodeListBindingSource As BindingSource
    Friend WithEvents City_ZipCodeListTableAdapter As DataDemonDataSetTableAdapters.City_ZipCodeListTableAdapter
    Friend WithEvents TableAdapterManager1 As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents CityDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZipCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
