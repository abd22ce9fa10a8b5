<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEventAttendanceOldSchool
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
        Dim ID_NumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEventAttendanceOldSchool))
        Me.lblEventDescription = New System.Windows.Forms.Label()
        Me.ID_NumberComboBox = New System.Windows.Forms.ComboBox()
        Me.AddMoreButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.AttendanceLinkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AttendanceLinkTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.AttendanceLinkTableAdapter()
        ID_NumberLabel = New System.Windows.Forms.Label()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceLinkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEventDescription
        '
        Me.lblEventDescription.AutoSize = True
        Me.lblEventDescription.Location = New System.Drawing.Point(4, 12)
        Me.lblEventDescription.Name = "lblEventDescription"
        Me.lblEventDescription.Size = New System.Drawing.Size(44, 16)
        Me.lblEventDescription.TabIndex = 330
        Me.lblEventDescription.Text = "Event:"
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(4, 45)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 329
        ID_NumberLabel.Text = "ID Number:"
        '
        'ID_NumberComboBox
        '
        Me.ID_NumberComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ID_NumberComboBox.DropDownWidth = 250
        Me.ID_NumberComboBox.FormattingEnabled = True
        Me.ID_NumberComboBox.Location = New System.Drawing.Point(84, 42)
        Me.ID_NumberComboBox.Name = "ID_NumberComboBox"
        Me.ID_NumberComboBox.Size = New System.Drawing.Size(53, 24)
        Me.ID_NumberComboBox.TabIndex = 0
        '
        'AddMoreButton
        '
        Me.AddMoreButton.BackColor = System.Drawing.Color.Lime
        Me.AddMoreButton.Location = New System.Drawing.Point(84, 75)
        Me.AddMoreButton.Name = "AddMoreButton"
        Me.AddMoreButton.Size = New System.Drawing.Size(152, 27)
        Me.AddMoreButton.TabIndex = 1
        Me.AddMoreButton.Text = "&Save && Add More"
        Me.ToolTip1.SetToolTip(Me.AddMoreButton, "Add more members")
        Me.AddMoreButton.UseVisualStyleBackColor = False
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AttendanceLinkBindingSource
        '
        Me.AttendanceLinkBindingSource.DataMember = "AttendanceLink"
        Me.AttendanceLinkBindingSource.DataSource = Me.DataDemonDataSet
        '
        'AttendanceLinkTableAdapter
        '
        Me.AttendanceLinkTableAdapter.ClearBeforeFill = True
        '
        'frmAddEventAttendanceOldSchool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(293, 120)
        Me.Controls.Add(Me.AddMoreButton)
        Me.Controls.Add(Me.lblEventDescription)
        Me.Controls.Add(ID_NumberLabel)
        Me.Controls.Add(Me.ID_NumberComboBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEventAttendanceOldSchool"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Event Attendance"
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceLinkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblEventDescription As Label
    Friend WithEvents ID_NumberComboBox As ComboBox
    Friend WithEvents AddMoreButton As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents AttendanceLinkBindingSource As BindingSource
    Friend WithEvents AttendanceLinkTableAdapter As DataDemonDataSetTableAdapters.AttendanceLinkTableAdapter
End Class
