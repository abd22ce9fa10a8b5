<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompartmentList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompartmentList))
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Me.TblCompartmentListDataGridView = New System.Windows.Forms.DataGridView()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.CompartmentListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompartmentListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.CompartmentListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.CompartmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.TblCompartmentListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompartmentListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblCompartmentListDataGridView
        '
        Me.TblCompartmentListDataGridView.AllowUserToAddRows = False
        Me.TblCompartmentListDataGridView.AllowUserToDeleteRows = False
        Me.TblCompartmentListDataGridView.AllowUserToResizeColumns = False
        Me.TblCompartmentListDataGridView.AutoGenerateColumns = False
        Me.TblCompartmentListDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblCompartmentListDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblCompartmentListDataGridView.ColumnHeadersHeight = 25
        Me.TblCompartmentListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblCompartmentListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompartmentDataGridViewTextBoxColumn})
        Me.TblCompartmentListDataGridView.DataSource = Me.CompartmentListBindingSource
        Me.TblCompartmentListDataGridView.Location = New System.Drawing.Point(7, 35)
        Me.TblCompartmentListDataGridView.Name = "TblCompartmentListDataGridView"
        Me.TblCompartmentListDataGridView.RowHeadersWidth = 25
        Me.TblCompartmentListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblCompartmentListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblCompartmentListDataGridView.Size = New System.Drawing.Size(270, 516)
        Me.TblCompartmentListDataGridView.TabIndex = 0
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(39, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 130
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Compartment")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(73, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 129
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Compartment")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(7, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 128
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompartmentListBindingSource
        '
        Me.CompartmentListBindingSource.DataMember = "CompartmentList"
        Me.CompartmentListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'CompartmentListTableAdapter
        '
        Me.CompartmentListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Me.CompartmentListTableAdapter
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.JournalListTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.SizeListTableAdapter = Nothing
        Me.TableAdapterManager.StationListTableAdapter = Nothing
        Me.TableAdapterManager.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(16, 526)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 132
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompartmentListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(142, 523)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 133
        '
        'CompartmentDataGridViewTextBoxColumn
        '
        Me.CompartmentDataGridViewTextBoxColumn.DataPropertyName = "Compartment"
        Me.CompartmentDataGridViewTextBoxColumn.HeaderText = "Compartment"
        Me.CompartmentDataGridViewTextBoxColumn.Name = "CompartmentDataGridViewTextBoxColumn"
        Me.CompartmentDataGridViewTextBoxColumn.Width = 250
        '
        'frmCompartmentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(284, 563)
        Me.Controls.Add(Me.TblCompartmentListDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCompartmentList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compartment List"
        CType(Me.TblCompartmentListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompartmentListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblCompartmentListDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents CompartmentListBindingSource As BindingSource
    Friend WithEvents CompartmentListTableAdapter As DataDemonDataSetTableAdapters.CompartmentListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents CompartmentDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
