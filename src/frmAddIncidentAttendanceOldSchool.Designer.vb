<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddIncidentAttendanceOldSchool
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
        Dim PossitionLabel As System.Windows.Forms.Label
        Dim ApparatusLabel As System.Windows.Forms.Label
        Dim ID_NumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddIncidentAttendanceOldSchool))
        Me.RankListPic = New System.Windows.Forms.PictureBox()
        Me.PicApparatusList = New System.Windows.Forms.PictureBox()
        Me.PossitionComboBox = New System.Windows.Forms.ComboBox()
        Me.ApparatusComboBox = New System.Windows.Forms.ComboBox()
        Me.ID_NumberComboBox = New System.Windows.Forms.ComboBox()
        Me.OmitFromLosapCheckBox = New System.Windows.Forms.CheckBox()
        Me.AddMoreButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.IncidentAttendanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncidentAttendanceTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        PossitionLabel = New System.Windows.Forms.Label()
        ApparatusLabel = New System.Windows.Forms.Label()
        ID_NumberLabel = New System.Windows.Forms.Label()
        CType(Me.RankListPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicApparatusList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PossitionLabel
        '
        PossitionLabel.AutoSize = True
        PossitionLabel.Location = New System.Drawing.Point(40, 75)
        PossitionLabel.Name = "PossitionLabel"
        PossitionLabel.Size = New System.Drawing.Size(38, 16)
        PossitionLabel.TabIndex = 331
        PossitionLabel.Text = "Duty:"
        '
        'ApparatusLabel
        '
        ApparatusLabel.AutoSize = True
        ApparatusLabel.Location = New System.Drawing.Point(7, 45)
        ApparatusLabel.Name = "ApparatusLabel"
        ApparatusLabel.Size = New System.Drawing.Size(71, 16)
        ApparatusLabel.TabIndex = 330
        ApparatusLabel.Text = "Apparatus:"
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(4, 15)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(74, 16)
        ID_NumberLabel.TabIndex = 329
        ID_NumberLabel.Text = "ID Number:"
        '
        'RankListPic
        '
        Me.RankListPic.Image = My.Resources.Resources.edit5
        Me.RankListPic.Location = New System.Drawing.Point(242, 72)
        Me.RankListPic.Name = "RankListPic"
        Me.RankListPic.Size = New System.Drawing.Size(25, 24)
        Me.RankListPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RankListPic.TabIndex = 341
        Me.RankListPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RankListPic, "Edit duty list")
        '
        'PicApparatusList
        '
        Me.PicApparatusList.Image = My.Resources.Resources.edit5
        Me.PicApparatusList.Location = New System.Drawing.Point(242, 42)
        Me.PicApparatusList.Name = "PicApparatusList"
        Me.PicApparatusList.Size = New System.Drawing.Size(25, 24)
        Me.PicApparatusList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicApparatusList.TabIndex = 340
        Me.PicApparatusList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicApparatusList, "Edit apparatus list")
        '
        'PossitionComboBox
        '
        Me.PossitionComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PossitionComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PossitionComboBox.FormattingEnabled = True
        Me.PossitionComboBox.Location = New System.Drawing.Point(84, 72)
        Me.PossitionComboBox.Name = "PossitionComboBox"
        Me.PossitionComboBox.Size = New System.Drawing.Size(152, 24)
        Me.PossitionComboBox.TabIndex = 2
        '
        'ApparatusComboBox
        '
        Me.ApparatusComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ApparatusComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ApparatusComboBox.FormattingEnabled = True
        Me.ApparatusComboBox.Location = New System.Drawing.Point(84, 42)
        Me.ApparatusComboBox.Name = "ApparatusComboBox"
        Me.ApparatusComboBox.Size = New System.Drawing.Size(152, 24)
        Me.ApparatusComboBox.TabIndex = 1
        '
        'ID_NumberComboBox
        '
        Me.ID_NumberComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ID_NumberComboBox.DropDownWidth = 250
        Me.ID_NumberComboBox.FormattingEnabled = True
        Me.ID_NumberComboBox.Location = New System.Drawing.Point(84, 12)
        Me.ID_NumberComboBox.Name = "ID_NumberComboBox"
        Me.ID_NumberComboBox.Size = New System.Drawing.Size(53, 24)
        Me.ID_NumberComboBox.TabIndex = 0
        '
        'OmitFromLosapCheckBox
        '
        Me.OmitFromLosapCheckBox.Location = New System.Drawing.Point(84, 102)
        Me.OmitFromLosapCheckBox.Name = "OmitFromLosapCheckBox"
        Me.OmitFromLosapCheckBox.Size = New System.Drawing.Size(152, 24)
        Me.OmitFromLosapCheckBox.TabIndex = 323
        Me.OmitFromLosapCheckBox.TabStop = False
        Me.OmitFromLosapCheckBox.Text = "Omit from LOSAP"
        Me.OmitFromLosapCheckBox.UseVisualStyleBackColor = True
        '
        'AddMoreButton
        '
        Me.AddMoreButton.BackColor = System.Drawing.Color.Lime
        Me.AddMoreButton.Location = New System.Drawing.Point(84, 132)
        Me.AddMoreButton.Name = "AddMoreButton"
        Me.AddMoreButton.Size = New System.Drawing.Size(152, 27)
        Me.AddMoreButton.TabIndex = 3
        Me.AddMoreButton.Text = "&Save && Add More"
        Me.ToolTip1.SetToolTip(Me.AddMoreButton, "Add more members")
        Me.AddMoreButton.UseVisualStyleBackColor = False
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IncidentAttendanceBindingSource
        '
        Me.IncidentAttendanceBindingSource.DataMember = "IncidentAttendance"
        Me.IncidentAttendanceBindingSource.DataSource = Me.DataDemonDataSet
        '
        'IncidentAttendanceTableAdapter
        '
        Me.IncidentAttendanceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.AttendanceTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentsTableAdapter = Nothing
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
        Me.TableAdapterManager.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.PossitionListTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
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
        'frmAddIncidentAttendanceOldSchool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(293, 174)
        Me.Controls.Add(Me.AddMoreButton)
        Me.Controls.Add(Me.RankListPic)
        Me.Controls.Add(Me.PicApparatusList)
        Me.Controls.Add(PossitionLabel)
        Me.Controls.Add(Me.PossitionComboBox)
        Me.Controls.Add(ApparatusLabel)
        Me.Controls.Add(Me.ApparatusComboBox)
        Me.Controls.Add(ID_NumberLabel)
        Me.Controls.Add(Me.ID_NumberComboBox)
        Me.Controls.Add(Me.OmitFromLosapCheckBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddIncidentAttendanceOldSchool"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Incident Attendance"
        CType(Me.RankListPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicApparatusList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentAttendanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RankListPic As PictureBox
    Friend WithEvents PicApparatusList As PictureBox

    Friend WithEvents PossitionComboBox As ComboBox
    Friend WithEvents ApparatusComboBox As ComboBox
    Friend WithEvents ID_NumberComboBox As ComboBox
    Friend WithEvents OmitFromLosapCheckBox As CheckBox
    Friend WithEvents AddMoreButton As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents IncidentAttendanceBindingSource As BindingSource
    Friend WithEvents IncidentAttendanceTableAdapter As DataDemonDataSetTableAdapters.IncidentAttendanceTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
End Class
