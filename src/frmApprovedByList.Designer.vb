<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApprovedByList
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApprovedByList))
        Me.TblMemberQualificationAprovedByListDataGridView = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ApprovedByListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApprovedByListTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ApprovedByListTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.ApprovedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.TblMemberQualificationAprovedByListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApprovedByListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(20, 522)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 125
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'TblMemberQualificationAprovedByListDataGridView
        '
        Me.TblMemberQualificationAprovedByListDataGridView.AllowUserToAddRows = False
        Me.TblMemberQualificationAprovedByListDataGridView.AllowUserToDeleteRows = False
        Me.TblMemberQualificationAprovedByListDataGridView.AllowUserToResizeColumns = False
        Me.TblMemberQualificationAprovedByListDataGridView.AllowUserToResizeRows = False
        Me.TblMemberQualificationAprovedByListDataGridView.AutoGenerateColumns = False
        Me.TblMemberQualificationAprovedByListDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblMemberQualificationAprovedByListDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblMemberQualificationAprovedByListDataGridView.ColumnHeadersHeight = 25
        Me.TblMemberQualificationAprovedByListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblMemberQualificationAprovedByListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ApprovedByDataGridViewTextBoxColumn})
        Me.TblMemberQualificationAprovedByListDataGridView.DataSource = Me.ApprovedByListBindingSource
        Me.TblMemberQualificationAprovedByListDataGridView.Location = New System.Drawing.Point(6, 36)
        Me.TblMemberQualificationAprovedByListDataGridView.Name = "TblMemberQualificationAprovedByListDataGridView"
        Me.TblMemberQualificationAprovedByListDataGridView.RowHeadersWidth = 25
        Me.TblMemberQualificationAprovedByListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblMemberQualificationAprovedByListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblMemberQualificationAprovedByListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblMemberQualificationAprovedByListDataGridView.Size = New System.Drawing.Size(270, 513)
        Me.TblMemberQualificationAprovedByListDataGridView.TabIndex = 0
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(38, 4)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 123
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Qualified By")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(6, 4)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 122
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(72, 4)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 121
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Qualified By")
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApprovedByListBindingSource
        '
        Me.ApprovedByListBindingSource.DataMember = "ApprovedByList"
        Me.ApprovedByListBindingSource.DataSource = Me.DataDemonDataSet
        '
        'ApprovedByListTableAdapter
        '
        Me.ApprovedByListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApprovedByListTableAdapter = Me.ApprovedByListTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.InstructorListTableAdapter = Nothing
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
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApprovedByListBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(146, 519)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 126
        '
        'ApprovedByDataGridViewTextBoxColumn
        '
        Me.ApprovedByDataGridViewTextBoxColumn.DataPropertyName = "ApprovedBy"
        Me.ApprovedByDataGridViewTextBoxColumn.HeaderText = "Approved By"
        Me.ApprovedByDataGridViewTextBoxColumn.Name = "ApprovedByDataGridViewTextBoxColumn"
        Me.ApprovedByDataGridViewTextBoxColumn.Width = 250
        '
        'frmApprovedByList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(282, 561)
        Me.Controls.Add(Me.TblMemberQualificationAprovedByListDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmApprovedByList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Approved by List"
        CType(Me.TblMemberQualificationAprovedByListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApprovedByListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblMemberQualificationAprovedByListDataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ApprovedByListBindingSource As BindingSource
    Friend WithEvents ApprovedByListTableAdapter As DataDemonDataSetTableAdapters.ApprovedByListTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents ApprovedByDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
