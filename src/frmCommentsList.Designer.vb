<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")>
Partial Class frmCommentsList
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
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommentsList))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.TblScbaCommentsListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.CommentsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommentsListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.CommentsListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblScbaCommentsListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommentsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(21, 502)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 119
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(38, 7)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 117
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Comment")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(6, 7)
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
        Me.PicDelete.Location = New System.Drawing.Point(72, 7)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 115
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Coment")
        '
        'TblScbaCommentsListDataGridView
        '
        Me.TblScbaCommentsListDataGridView.AllowUserToAddRows = False
        Me.TblScbaCommentsListDataGridView.AllowUserToDeleteRows = False
        Me.TblScbaCommentsListDataGridView.AllowUserToResizeColumns = False
        Me.TblScbaCommentsListDataGridView.AllowUserToResizeRows = False
        Me.TblScbaCommentsListDataGridView.AutoGenerateColumns = False
        Me.TblScbaCommentsListDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblScbaCommentsListDataGridView.ColumnHeadersHeight = 25
        Me.TblScbaCommentsListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblScbaCommentsListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CommentsDataGridViewTextBoxColumn})
        Me.TblScbaCommentsListDataGridView.DataSource = Me.CommentsListBindingSource
        Me.TblScbaCommentsListDataGridView.Location = New System.Drawing.Point(6, 39)
        Me.TblScbaCommentsListDataGridView.MultiSelect = False
        Me.TblScbaCommentsListDataGridView.Name = "TblScbaCommentsListDataGridView"
        Me.TblScbaCommentsListDataGridView.RowHeadersWidth = 25
        Me.TblScbaCommentsListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblScbaCommentsListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblScbaCommentsListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblScbaCommentsListDataGridView.Size = New System.Drawing.Size(425, 510)
        Me.TblScbaCommentsListDataGridView.TabIndex = 0
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommentsListBindingSource
        '
        Me.CommentsListBindingSource.DataMember = "CommentsList"
        Me.CommentsListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'CommentsListTableAdapter
        '
        Me.CommentsListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Me.CommentsListTableAdapter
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
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CommentsListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(176, 499)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(64, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 120
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.Width = 400
        '
        'frmCommentsList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 561)
        Me.Controls.Add(Me.TblScbaCommentsListDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCommentsList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comments List"
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblScbaCommentsListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommentsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents TblScbaCommentsListDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents CommentsListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommentsListTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.CommentsListTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
