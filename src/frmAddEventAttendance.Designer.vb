<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEventAttendance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEventAttendance))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MemberListBox = New System.Windows.Forms.ListBox()
        Me.lblEventDescription = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EventAttendanceListBox = New System.Windows.Forms.ListBox()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.AttendanceLinkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AttendanceLinkTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.AttendanceLinkTableAdapter()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.MemberOrderCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceLinkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(12, 7)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 34)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 448
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.Label2.TabIndex = 427
        Me.Label2.Text = "Member List:"
        '
        'MemberListBox
        '
        Me.MemberListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MemberListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberListBox.FormattingEnabled = True
        Me.MemberListBox.ItemHeight = 16
        Me.MemberListBox.Location = New System.Drawing.Point(24, 126)
        Me.MemberListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemberListBox.Name = "MemberListBox"
        Me.MemberListBox.Size = New System.Drawing.Size(331, 500)
        Me.MemberListBox.TabIndex = 426
        Me.MemberListBox.TabStop = False
        '
        'lblEventDescription
        '
        Me.lblEventDescription.AutoSize = True
        Me.lblEventDescription.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEventDescription.Location = New System.Drawing.Point(96, 12)
        Me.lblEventDescription.Name = "lblEventDescription"
        Me.lblEventDescription.Size = New System.Drawing.Size(64, 23)
        Me.lblEventDescription.TabIndex = 438
        Me.lblEventDescription.Text = "Event:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(378, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 18)
        Me.Label3.TabIndex = 435
        Me.Label3.Text = "Attendance:"
        '
        'EventAttendanceListBox
        '
        Me.EventAttendanceListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EventAttendanceListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EventAttendanceListBox.FormattingEnabled = True
        Me.EventAttendanceListBox.ItemHeight = 16
        Me.EventAttendanceListBox.Location = New System.Drawing.Point(379, 126)
        Me.EventAttendanceListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EventAttendanceListBox.Name = "EventAttendanceListBox"
        Me.EventAttendanceListBox.Size = New System.Drawing.Size(368, 500)
        Me.EventAttendanceListBox.TabIndex = 439
        Me.EventAttendanceListBox.TabStop = False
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
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNote.Location = New System.Drawing.Point(21, 56)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(265, 32)
        Me.lblNote.TabIndex = 444
        Me.lblNote.Text = vbCrLf & "Double click members to select and deselect." & vbCrLf
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(16, 43)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 449
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MemberOrderCheckBox
        '
        Me.MemberOrderCheckBox.AutoSize = True
        Me.MemberOrderCheckBox.Location = New System.Drawing.Point(210, 102)
        Me.MemberOrderCheckBox.Name = "MemberOrderCheckBox"
        Me.MemberOrderCheckBox.Size = New System.Drawing.Size(145, 20)
        Me.MemberOrderCheckBox.TabIndex = 451
        Me.MemberOrderCheckBox.Text = "Order by member ID"
        Me.MemberOrderCheckBox.UseVisualStyleBackColor = True
        '
        'frmAddEventAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 653)
        Me.Controls.Add(Me.MemberOrderCheckBox)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.EventAttendanceListBox)
        Me.Controls.Add(Me.lblEventDescription)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MemberListBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmAddEventAttendance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Event Attendance"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceLinkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblMemberAttendanceListBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TblMemberAttendanceListBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label2 As Label
    Friend WithEvents MemberListBox As ListBox
    Friend WithEvents lblEventDescription As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents EventAttendanceListBox As ListBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents AttendanceLinkBindingSource As BindingSource
    Friend WithEvents AttendanceLinkTableAdapter As DataDemonDataSetTableAdapters.AttendanceLinkTableAdapter
    Friend WithEvents lblNote As Label
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents lblSave As Label
    Friend WithEvents MemberOrderCheckBox As CheckBox
End Class
