<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmIncidentAttendance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncidentAttendance))
        Me.ApparatusListBox = New System.Windows.Forms.ListBox()
        Me.MemberListBox = New System.Windows.Forms.ListBox()
        Me.IncidentAttendanceTreeView = New System.Windows.Forms.TreeView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditPossitionList = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PossitionListBox = New System.Windows.Forms.ListBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblNote2 = New System.Windows.Forms.Label()
        Me.lblIncidentNumber = New System.Windows.Forms.Label()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.IncidentAttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.MemberOrderCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.PicEditPossitionList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApparatusListBox
        '
        Me.ApparatusListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApparatusListBox.FormattingEnabled = True
        Me.ApparatusListBox.ItemHeight = 16
        Me.ApparatusListBox.Location = New System.Drawing.Point(71, 123)
        Me.ApparatusListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ApparatusListBox.Name = "ApparatusListBox"
        Me.ApparatusListBox.Size = New System.Drawing.Size(171, 276)
        Me.ApparatusListBox.TabIndex = 0
        Me.ApparatusListBox.TabStop = False
        '
        'MemberListBox
        '
        Me.MemberListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MemberListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberListBox.FormattingEnabled = True
        Me.MemberListBox.ItemHeight = 16
        Me.MemberListBox.Location = New System.Drawing.Point(285, 123)
        Me.MemberListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemberListBox.Name = "MemberListBox"
        Me.MemberListBox.Size = New System.Drawing.Size(285, 628)
        Me.MemberListBox.TabIndex = 2
        Me.MemberListBox.TabStop = False
        '
        'IncidentAttendanceTreeView
        '
        Me.IncidentAttendanceTreeView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.IncidentAttendanceTreeView.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncidentAttendanceTreeView.FullRowSelect = True
        Me.IncidentAttendanceTreeView.HideSelection = False
        Me.IncidentAttendanceTreeView.Location = New System.Drawing.Point(615, 123)
        Me.IncidentAttendanceTreeView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncidentAttendanceTreeView.Name = "IncidentAttendanceTreeView"
        Me.IncidentAttendanceTreeView.ShowPlusMinus = False
        Me.IncidentAttendanceTreeView.ShowRootLines = False
        Me.IncidentAttendanceTreeView.Size = New System.Drawing.Size(350, 628)
        Me.IncidentAttendanceTreeView.TabIndex = 3
        Me.IncidentAttendanceTreeView.TabStop = False
        '
        'PicEditPossitionList
        '
        Me.PicEditPossitionList.Image = My.Resources.Resources.edit5
        Me.PicEditPossitionList.Location = New System.Drawing.Point(198, 421)
        Me.PicEditPossitionList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicEditPossitionList.Name = "PicEditPossitionList"
        Me.PicEditPossitionList.Size = New System.Drawing.Size(29, 33)
        Me.PicEditPossitionList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditPossitionList.TabIndex = 422
        Me.PicEditPossitionList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditPossitionList, "Edit Duty List")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(12, 12)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 34)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 448
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 18)
        Me.Label1.TabIndex = 424
        Me.Label1.Text = "Apparatus List:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(282, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.Label2.TabIndex = 425
        Me.Label2.Text = "Member List:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(612, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 18)
        Me.Label3.TabIndex = 426
        Me.Label3.Text = "Attendance:"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 433)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 18)
        Me.Label5.TabIndex = 430
        Me.Label5.Text = "Duty List:"
        '
        'PossitionListBox
        '
        Me.PossitionListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PossitionListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PossitionListBox.FormattingEnabled = True
        Me.PossitionListBox.ItemHeight = 16
        Me.PossitionListBox.Location = New System.Drawing.Point(71, 459)
        Me.PossitionListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PossitionListBox.Name = "PossitionListBox"
        Me.PossitionListBox.Size = New System.Drawing.Size(171, 292)
        Me.PossitionListBox.TabIndex = 429
        Me.PossitionListBox.TabStop = False
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.Blue
        Me.lblNote.Location = New System.Drawing.Point(991, 145)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(206, 64)
        Me.lblNote.TabIndex = 431
        Me.lblNote.Text = "Double click apparatus first." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double click member" &
    "s second." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select duty to override the " &
    "default." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double click to deselect members."
        '
        'lblNote2
        '
        Me.lblNote2.AutoSize = True
        Me.lblNote2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote2.ForeColor = System.Drawing.Color.Blue
        Me.lblNote2.Location = New System.Drawing.Point(991, 122)
        Me.lblNote2.Name = "lblNote2"
        Me.lblNote2.Size = New System.Drawing.Size(51, 18)
        Me.lblNote2.TabIndex = 432
        Me.lblNote2.Text = "Notes:"
        '
        'lblIncidentNumber
        '
        Me.lblIncidentNumber.AutoSize = True
        Me.lblIncidentNumber.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncidentNumber.Location = New System.Drawing.Point(550, 12)
        Me.lblIncidentNumber.Name = "lblIncidentNumber"
        Me.lblIncidentNumber.Size = New System.Drawing.Size(86, 23)
        Me.lblIncidentNumber.TabIndex = 433
        Me.lblIncidentNumber.Text = "Incident:"
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IncidentAttendanceTableAdapter
        '
        Me.IncidentAttendanceTableAdapter.ClearBeforeFill = True
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(16, 47)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 449
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MemberOrderCheckBox
        '
        Me.MemberOrderCheckBox.AutoSize = True
        Me.MemberOrderCheckBox.Location = New System.Drawing.Point(425, 97)
        Me.MemberOrderCheckBox.Name = "MemberOrderCheckBox"
        Me.MemberOrderCheckBox.Size = New System.Drawing.Size(145, 20)
        Me.MemberOrderCheckBox.TabIndex = 450
        Me.MemberOrderCheckBox.Text = "Order by member ID"
        Me.MemberOrderCheckBox.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(991, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 16)
        Me.Label4.TabIndex = 431
        Me.Label4.Text = "Apparatus list is eddited in  NERIS station."
        '
        'frmIncidentAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1255, 778)
        Me.Controls.Add(Me.MemberOrderCheckBox)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.lblIncidentNumber)
        Me.Controls.Add(Me.lblNote2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PossitionListBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicEditPossitionList)
        Me.Controls.Add(Me.IncidentAttendanceTreeView)
        Me.Controls.Add(Me.MemberListBox)
        Me.Controls.Add(Me.ApparatusListBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmIncidentAttendance"
        Me.Text = "Edit Incident Attendance"
        CType(Me.PicEditPossitionList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ApparatusListBox As ListBox
    Friend WithEvents MemberListBox As ListBox
    Friend WithEvents IncidentAttendanceTreeView As TreeView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label5 As Label
    Friend WithEvents PossitionListBox As ListBox
    Friend WithEvents PicEditPossitionList As PictureBox
    Friend WithEvents lblNote As Label
    Friend WithEvents lblNote2 As Label
    Friend WithEvents lblIncidentNumber As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents IncidentAttendanceTableAdapter As DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents lblSave As Label
    Friend WithEvents MemberOrderCheckBox As CheckBox
    Friend WithEvents Label4 As Label
End Class
