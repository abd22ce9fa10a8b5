<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditQualifications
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
        Dim Qualified_DateLabel As System.Windows.Forms.Label
        Dim Qualified_to_OperateLabel As System.Windows.Forms.Label
        Dim Approved_ByLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim MemberQualificationsIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim QualifiedDateLabel As System.Windows.Forms.Label
        Dim ExpirationDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditQualifications))
        Me.Qualified_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MemberQualificationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Qualified_to_OperateComboBox = New System.Windows.Forms.ComboBox()
        Me.Approved_ByComboBox = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicSaveInventory = New System.Windows.Forms.PictureBox()
        Me.PicEditQualifiedList = New System.Windows.Forms.PictureBox()
        Me.PicEditAprovedByList = New System.Windows.Forms.PictureBox()
        Me.DeleteExporationDate = New System.Windows.Forms.PictureBox()
        Me.ExpirationDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MemberQualificationsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MemberQualificationsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.MemberQualificationsIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.QualifiedDateTextBox = New System.Windows.Forms.TextBox()
        Me.ExpirationDateTextBox = New System.Windows.Forms.TextBox()
        Qualified_DateLabel = New System.Windows.Forms.Label()
        Qualified_to_OperateLabel = New System.Windows.Forms.Label()
        Approved_ByLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        MemberQualificationsIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        QualifiedDateLabel = New System.Windows.Forms.Label()
        ExpirationDateLabel = New System.Windows.Forms.Label()
        CType(Me.MemberQualificationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditQualifiedList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditAprovedByList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteExporationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Qualified_DateLabel
        '
        Qualified_DateLabel.AutoSize = True
        Qualified_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qualified_DateLabel.Location = New System.Drawing.Point(48, 153)
        Qualified_DateLabel.Name = "Qualified_DateLabel"
        Qualified_DateLabel.Size = New System.Drawing.Size(93, 16)
        Qualified_DateLabel.TabIndex = 5
        Qualified_DateLabel.Text = "Qualified Date:"
        '
        'Qualified_to_OperateLabel
        '
        Qualified_to_OperateLabel.AutoSize = True
        Qualified_to_OperateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qualified_to_OperateLabel.Location = New System.Drawing.Point(12, 91)
        Qualified_to_OperateLabel.Name = "Qualified_to_OperateLabel"
        Qualified_to_OperateLabel.Size = New System.Drawing.Size(128, 16)
        Qualified_to_OperateLabel.TabIndex = 7
        Qualified_to_OperateLabel.Text = "Qualified to Operate:"
        '
        'Approved_ByLabel
        '
        Approved_ByLabel.AutoSize = True
        Approved_ByLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Approved_ByLabel.Location = New System.Drawing.Point(57, 121)
        Approved_ByLabel.Name = "Approved_ByLabel"
        Approved_ByLabel.Size = New System.Drawing.Size(84, 16)
        Approved_ByLabel.TabIndex = 9
        Approved_ByLabel.Text = "Approved By:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(41, 182)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(99, 16)
        Label1.TabIndex = 315
        Label1.Text = "Expiration Date:"
        '
        'MemberQualificationsIDLabel
        '
        MemberQualificationsIDLabel.AutoSize = True
        MemberQualificationsIDLabel.Location = New System.Drawing.Point(91, 284)
        MemberQualificationsIDLabel.Name = "MemberQualificationsIDLabel"
        MemberQualificationsIDLabel.Size = New System.Drawing.Size(128, 13)
        MemberQualificationsIDLabel.TabIndex = 391
        MemberQualificationsIDLabel.Text = "Member Qualifications ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(99, 310)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 392
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(61, 336)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(158, 13)
        MemberInformation_MemberIDLabel.TabIndex = 393
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'QualifiedDateLabel
        '
        QualifiedDateLabel.AutoSize = True
        QualifiedDateLabel.Location = New System.Drawing.Point(142, 362)
        QualifiedDateLabel.Name = "QualifiedDateLabel"
        QualifiedDateLabel.Size = New System.Drawing.Size(77, 13)
        QualifiedDateLabel.TabIndex = 394
        QualifiedDateLabel.Text = "Qualified Date:"
        '
        'ExpirationDateLabel
        '
        ExpirationDateLabel.AutoSize = True
        ExpirationDateLabel.Location = New System.Drawing.Point(137, 388)
        ExpirationDateLabel.Name = "ExpirationDateLabel"
        ExpirationDateLabel.Size = New System.Drawing.Size(82, 13)
        ExpirationDateLabel.TabIndex = 395
        ExpirationDateLabel.Text = "Expiration Date:"
        '
        'Qualified_DateDateTimePicker
        '
        Me.Qualified_DateDateTimePicker.DataBindings.Add("Value", Me.MemberQualificationsBindingSource, "QualifiedDate", True)
        Me.Qualified_DateDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qualified_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Qualified_DateDateTimePicker.Location = New System.Drawing.Point(147, 148)
        Me.Qualified_DateDateTimePicker.Name = "Qualified_DateDateTimePicker"
        Me.Qualified_DateDateTimePicker.Size = New System.Drawing.Size(103, 23)
        Me.Qualified_DateDateTimePicker.TabIndex = 2
        '
        'MemberQualificationsBindingSource
        '
        Me.MemberQualificationsBindingSource.DataMember = "MemberQualifications"
        Me.MemberQualificationsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qualified_to_OperateComboBox
        '
        Me.Qualified_to_OperateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Qualified_to_OperateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Qualified_to_OperateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "QualifiedToOperate", True))
        Me.Qualified_to_OperateComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qualified_to_OperateComboBox.FormattingEnabled = True
        Me.Qualified_to_OperateComboBox.Location = New System.Drawing.Point(147, 88)
        Me.Qualified_to_OperateComboBox.Name = "Qualified_to_OperateComboBox"
        Me.Qualified_to_OperateComboBox.Size = New System.Drawing.Size(262, 24)
        Me.Qualified_to_OperateComboBox.TabIndex = 0
        '
        'Approved_ByComboBox
        '
        Me.Approved_ByComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Approved_ByComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Approved_ByComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "ApprovedBy", True))
        Me.Approved_ByComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Approved_ByComboBox.FormattingEnabled = True
        Me.Approved_ByComboBox.Location = New System.Drawing.Point(147, 118)
        Me.Approved_ByComboBox.Name = "Approved_ByComboBox"
        Me.Approved_ByComboBox.Size = New System.Drawing.Size(262, 24)
        Me.Approved_ByComboBox.TabIndex = 1
        '
        'PicSaveInventory
        '
        Me.PicSaveInventory.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveInventory.Location = New System.Drawing.Point(3, 3)
        Me.PicSaveInventory.Name = "PicSaveInventory"
        Me.PicSaveInventory.Size = New System.Drawing.Size(26, 26)
        Me.PicSaveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveInventory.TabIndex = 307
        Me.PicSaveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveInventory, "Save Changes")
        '
        'PicEditQualifiedList
        '
        Me.PicEditQualifiedList.Image = My.Resources.Resources.edit5
        Me.PicEditQualifiedList.Location = New System.Drawing.Point(415, 88)
        Me.PicEditQualifiedList.Name = "PicEditQualifiedList"
        Me.PicEditQualifiedList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditQualifiedList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditQualifiedList.TabIndex = 312
        Me.PicEditQualifiedList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditQualifiedList, "Edit Qualified List")
        '
        'PicEditAprovedByList
        '
        Me.PicEditAprovedByList.Image = My.Resources.Resources.edit5
        Me.PicEditAprovedByList.Location = New System.Drawing.Point(415, 118)
        Me.PicEditAprovedByList.Name = "PicEditAprovedByList"
        Me.PicEditAprovedByList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditAprovedByList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditAprovedByList.TabIndex = 313
        Me.PicEditAprovedByList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditAprovedByList, "Edit Approved by List")
        '
        'DeleteExporationDate
        '
        Me.DeleteExporationDate.Image = CType(resources.GetObject("DeleteExporationDate.Image"), System.Drawing.Image)
        Me.DeleteExporationDate.Location = New System.Drawing.Point(256, 179)
        Me.DeleteExporationDate.Name = "DeleteExporationDate"
        Me.DeleteExporationDate.Size = New System.Drawing.Size(20, 21)
        Me.DeleteExporationDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteExporationDate.TabIndex = 389
        Me.DeleteExporationDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DeleteExporationDate, "Delete Expiration Date")
        '
        'ExpirationDateTimePicker
        '
        Me.ExpirationDateTimePicker.DataBindings.Add("Value", Me.MemberQualificationsBindingSource, "ExpirationDate", True)
        Me.ExpirationDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpirationDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExpirationDateTimePicker.Location = New System.Drawing.Point(147, 177)
        Me.ExpirationDateTimePicker.Name = "ExpirationDateTimePicker"
        Me.ExpirationDateTimePicker.Size = New System.Drawing.Size(103, 23)
        Me.ExpirationDateTimePicker.TabIndex = 3
        '
        'MemberQualificationsTableAdapter
        '
        Me.MemberQualificationsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CivillianFireCasualtyTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireServiceCasualtyTableAdapter = Nothing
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
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Me.MemberQualificationsTableAdapter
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
        'MemberQualificationsIDTextBox
        '
        Me.MemberQualificationsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "MemberQualificationsID", True))
        Me.MemberQualificationsIDTextBox.Location = New System.Drawing.Point(225, 281)
        Me.MemberQualificationsIDTextBox.Name = "MemberQualificationsIDTextBox"
        Me.MemberQualificationsIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemberQualificationsIDTextBox.TabIndex = 392
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(225, 307)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 393
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(225, 333)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 394
        '
        'QualifiedDateTextBox
        '
        Me.QualifiedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "QualifiedDate", True))
        Me.QualifiedDateTextBox.Location = New System.Drawing.Point(225, 359)
        Me.QualifiedDateTextBox.Name = "QualifiedDateTextBox"
        Me.QualifiedDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.QualifiedDateTextBox.TabIndex = 395
        '
        'ExpirationDateTextBox
        '
        Me.ExpirationDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemberQualificationsBindingSource, "ExpirationDate", True))
        Me.ExpirationDateTextBox.Location = New System.Drawing.Point(225, 385)
        Me.ExpirationDateTextBox.Name = "ExpirationDateTextBox"
        Me.ExpirationDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ExpirationDateTextBox.TabIndex = 396
        '
        'frmEditQualifications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(472, 242)
        Me.Controls.Add(ExpirationDateLabel)
        Me.Controls.Add(Me.ExpirationDateTextBox)
        Me.Controls.Add(QualifiedDateLabel)
        Me.Controls.Add(Me.QualifiedDateTextBox)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(MemberQualificationsIDLabel)
        Me.Controls.Add(Me.MemberQualificationsIDTextBox)
        Me.Controls.Add(Me.DeleteExporationDate)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ExpirationDateTimePicker)
        Me.Controls.Add(Me.PicEditAprovedByList)
        Me.Controls.Add(Me.PicEditQualifiedList)
        Me.Controls.Add(Me.PicSaveInventory)
        Me.Controls.Add(Approved_ByLabel)
        Me.Controls.Add(Me.Approved_ByComboBox)
        Me.Controls.Add(Qualified_to_OperateLabel)
        Me.Controls.Add(Me.Qualified_to_OperateComboBox)
        Me.Controls.Add(Qualified_DateLabel)
        Me.Controls.Add(Me.Qualified_DateDateTimePicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditQualifications"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Member Qualifications"
        CType(Me.MemberQualificationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditQualifiedList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditAprovedByList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteExporationDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qualified_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Qualified_to_OperateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Approved_ByComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PicSaveInventory As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditQualifiedList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditAprovedByList As System.Windows.Forms.PictureBox
    Friend WithEvents ExpirationDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DeleteExporationDate As System.Windows.Forms.PictureBox
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents MemberQualificationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MemberQualificationsTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.MemberQualificationsTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MemberQualificationsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QualifiedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpirationDateTextBox As System.Windows.Forms.TextBox
End Class
