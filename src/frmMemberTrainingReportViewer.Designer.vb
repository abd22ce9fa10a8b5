<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberTrainingReportViewer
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberTrainingReportViewer))
        Me.TrainingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lblMember = New System.Windows.Forms.Label()
        Me.MemberComboBox = New System.Windows.Forms.ComboBox()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.TrainingTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.TrainingTableAdapter()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrainingBindingSource
        '
        Me.TrainingBindingSource.DataMember = "Training"
        Me.TrainingBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.TrainingBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Data_Demon.rptMemberTraining.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1162, 498)
        Me.ReportViewer1.TabIndex = 0
        '
        'lblMember
        '
        Me.lblMember.AutoSize = True
        Me.lblMember.BackColor = System.Drawing.SystemColors.Control
        Me.lblMember.Location = New System.Drawing.Point(738, 6)
        Me.lblMember.Name = "lblMember"
        Me.lblMember.Size = New System.Drawing.Size(49, 13)
        Me.lblMember.TabIndex = 29
        Me.lblMember.Text = "Member:"
        Me.lblMember.Visible = False
        '
        'MemberComboBox
        '
        Me.MemberComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MemberComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MemberComboBox.FormattingEnabled = True
        Me.MemberComboBox.Location = New System.Drawing.Point(801, 3)
        Me.MemberComboBox.Name = "MemberComboBox"
        Me.MemberComboBox.Size = New System.Drawing.Size(211, 21)
        Me.MemberComboBox.TabIndex = 0
        Me.MemberComboBox.Visible = False
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.BackColor = System.Drawing.SystemColors.Window
        Me.lblSelect.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect.ForeColor = System.Drawing.Color.Red
        Me.lblSelect.Location = New System.Drawing.Point(386, 119)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(296, 23)
        Me.lblSelect.TabIndex = 30
        Me.lblSelect.Text = "Select member to generate report"
        Me.lblSelect.Visible = False
        '
        'TrainingTableAdapter
        '
        Me.TrainingTableAdapter.ClearBeforeFill = True
        '
        'frmMemberTrainingReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1162, 498)
        Me.Controls.Add(Me.lblSelect)
        Me.Controls.Add(Me.lblMember)
        Me.Controls.Add(Me.MemberComboBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMemberTrainingReportViewer"
        Me.Text = "Member Education"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lblMember As Label
    Friend WithEvents MemberComboBox As ComboBox
    Friend WithEvents lblSelect As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents TrainingBindingSource As BindingSource
    Friend WithEvents TrainingTableAdapter As DataDemonDataSetTableAdapters.TrainingTableAdapter
End Class
