<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJournalEntryList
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJournalEntryList))
        Me.TblMemberEventListDataGridView = New System.Windows.Forms.DataGridView()
        Me.JournalEventDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JournalListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.JournalListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.JournalListTableAdapter()
        Me.TableAdapterManager1 = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.TblMemberEventListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(12, 508)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 120
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'TblMemberEventListDataGridView
        '
        Me.TblMemberEventListDataGridView.AllowUserToAddRows = False
        Me.TblMemberEventListDataGridView.AllowUserToDeleteRows = False
        Me.TblMemberEventListDataGridView.AllowUserToResizeColumns = False
        Me.TblMemberEventListDataGridView.AllowUserToResizeRows = False
        Me.TblMemberEventListDataGridView.AutoGenerateColumns = False
        Me.TblMemberEventListDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblMemberEventListDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TblMemberEventListDataGridView.ColumnHeadersHeight = 25
        Me.TblMemberEventListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblMemberEventListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JournalEventDataGridViewTextBoxColumn})
        Me.TblMemberEventListDataGridView.DataSource = Me.JournalListBindingSource
        Me.TblMemberEventListDataGridView.Location = New System.Drawing.Point(7, 36)
        Me.TblMemberEventListDataGridView.Name = "TblMemberEventListDataGridView"
        Me.TblMemberEventListDataGridView.RowHeadersWidth = 25
        Me.TblMemberEventListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblMemberEventListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblMemberEventListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblMemberEventListDataGridView.ShowCellToolTips = False
        Me.TblMemberEventListDataGridView.Size = New System.Drawing.Size(270, 514)
        Me.TblMemberEventListDataGridView.TabIndex = 0
        '
        'JournalEventDataGridViewTextBoxColumn
        '
        Me.JournalEventDataGridViewTextBoxColumn.DataPropertyName = "JournalEvent"
        Me.JournalEventDataGridViewTextBoxColumn.HeaderText = "Journal Event"
        Me.JournalEventDataGridViewTextBoxColumn.Name = "JournalEventDataGridViewTextBoxColumn"
        Me.JournalEventDataGridViewTextBoxColumn.Width = 250
        '
        'JournalListBindingSource
        '
        Me.JournalListBindingSource.DataMember = "JournalList"
        Me.JournalListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(39, 4)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 120
        Me.PicAdd.TabStop = False
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(7, 4)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 119
        Me.PicSave.TabStop = False
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(73, 4)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 118
        Me.PicDelete.TabStop = False
        '
        'JournalListTableAdapter
        '
        Me.JournalListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager1.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager1.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager1.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager1.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager1.FireStationTableAdapter = Nothing
        Me.TableAdapterManager1.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager1.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager1.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryTableAdapter = Nothing
        Me.TableAdapterManager1.JournalListTableAdapter = Me.JournalListTableAdapter
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager1.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager1.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager1.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager1.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager1.ModelListTableAdapter = Nothing
        Me.TableAdapterManager1.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager1.RankListTableAdapter = Nothing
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
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(138, 505)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 121
        '
        'frmJournalEntryList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 555)
        Me.Controls.Add(Me.TblMemberEventListDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJournalEntryList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journal Entry List"
        CType(Me.TblMemberEventListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblMemberEventListDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents JournalListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalListTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.JournalListTableAdapter
    Friend WithEvents TableAdapterManager1 As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JournalEventDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
