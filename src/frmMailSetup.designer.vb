<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailSetup))
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicGear = New System.Windows.Forms.PictureBox()
        Me.ConnectionListBox = New System.Windows.Forms.ListBox()
        Me.SmtpPortNumber = New System.Windows.Forms.NumericUpDown()
        Me.FireStationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblSmtpServerName = New System.Windows.Forms.Label()
        Me.lblSmtpPortDefault = New System.Windows.Forms.Label()
        Me.lblSmtpPort = New System.Windows.Forms.Label()
        Me.lblMyEmailAddress = New System.Windows.Forms.Label()
        Me.txtSmtpServerName = New System.Windows.Forms.TextBox()
        Me.txtMyEmailAddress = New System.Windows.Forms.TextBox()
        Me.TestSmtpConnectionButton = New System.Windows.Forms.Button()
        Me.lblPopServerAddress = New System.Windows.Forms.Label()
        Me.txtPopServerName = New System.Windows.Forms.TextBox()
        Me.popPortNumber = New System.Windows.Forms.NumericUpDown()
        Me.lblPopPortDefault = New System.Windows.Forms.Label()
        Me.lblPopPort = New System.Windows.Forms.Label()
        Me.TestPopConnectionButton = New System.Windows.Forms.Button()
        Me.ToolTipMailSetup = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicShowSmtpPassword = New System.Windows.Forms.PictureBox()
        Me.PicShowPopPassword = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMyIncommingPassword = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMyIncommingEmailAddress = New System.Windows.Forms.TextBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.FireStationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmtpPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShowSmtpPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShowPopPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(8, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 57
        Me.PicSave.TabStop = False
        Me.ToolTipMailSetup.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicGear
        '
        Me.PicGear.Image = My.Resources.Resources.Gear
        Me.PicGear.Location = New System.Drawing.Point(687, 11)
        Me.PicGear.Name = "PicGear"
        Me.PicGear.Size = New System.Drawing.Size(94, 68)
        Me.PicGear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicGear.TabIndex = 48
        Me.PicGear.TabStop = False
        '
        'ConnectionListBox
        '
        Me.ConnectionListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionListBox.FormattingEnabled = True
        Me.ConnectionListBox.HorizontalScrollbar = True
        Me.ConnectionListBox.ItemHeight = 16
        Me.ConnectionListBox.Location = New System.Drawing.Point(8, 70)
        Me.ConnectionListBox.Name = "ConnectionListBox"
        Me.ConnectionListBox.Size = New System.Drawing.Size(330, 468)
        Me.ConnectionListBox.TabIndex = 65
        Me.ConnectionListBox.TabStop = False
        '
        'SmtpPortNumber
        '
        Me.SmtpPortNumber.DataBindings.Add("Value", Me.FireStationBindingSource, "smtpPortNumber", True)
        Me.SmtpPortNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpPortNumber.Location = New System.Drawing.Point(556, 175)
        Me.SmtpPortNumber.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SmtpPortNumber.Name = "SmtpPortNumber"
        Me.SmtpPortNumber.Size = New System.Drawing.Size(51, 23)
        Me.SmtpPortNumber.TabIndex = 3
        Me.SmtpPortNumber.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'FireStationBindingSource
        '
        Me.FireStationBindingSource.DataMember = "FireStation"
        Me.FireStationBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(478, 149)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(72, 16)
        Me.lblPassword.TabIndex = 75
        Me.lblPassword.Text = "Password :"
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "MyEmailPassword", True))
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(556, 146)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(171, 23)
        Me.txtPassword.TabIndex = 2
        '
        'lblSmtpServerName
        '
        Me.lblSmtpServerName.AutoSize = True
        Me.lblSmtpServerName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmtpServerName.Location = New System.Drawing.Point(380, 91)
        Me.lblSmtpServerName.Name = "lblSmtpServerName"
        Me.lblSmtpServerName.Size = New System.Drawing.Size(170, 16)
        Me.lblSmtpServerName.TabIndex = 74
        Me.lblSmtpServerName.Text = "SMTP Outgoing Mail Server:"
        '
        'lblSmtpPortDefault
        '
        Me.lblSmtpPortDefault.AutoSize = True
        Me.lblSmtpPortDefault.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmtpPortDefault.Location = New System.Drawing.Point(613, 177)
        Me.lblSmtpPortDefault.Name = "lblSmtpPortDefault"
        Me.lblSmtpPortDefault.Size = New System.Drawing.Size(163, 16)
        Me.lblSmtpPortDefault.TabIndex = 73
        Me.lblSmtpPortDefault.Text = "TLS = 587    SMTPS = 465"
        '
        'lblSmtpPort
        '
        Me.lblSmtpPort.AutoSize = True
        Me.lblSmtpPort.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmtpPort.Location = New System.Drawing.Point(418, 177)
        Me.lblSmtpPort.Name = "lblSmtpPort"
        Me.lblSmtpPort.Size = New System.Drawing.Size(132, 16)
        Me.lblSmtpPort.TabIndex = 76
        Me.lblSmtpPort.Text = "SMTP Outgoing Port :"
        '
        'lblMyEmailAddress
        '
        Me.lblMyEmailAddress.AutoSize = True
        Me.lblMyEmailAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyEmailAddress.Location = New System.Drawing.Point(452, 120)
        Me.lblMyEmailAddress.Name = "lblMyEmailAddress"
        Me.lblMyEmailAddress.Size = New System.Drawing.Size(98, 16)
        Me.lblMyEmailAddress.TabIndex = 78
        Me.lblMyEmailAddress.Text = "Email Address :"
        '
        'txtSmtpServerName
        '
        Me.txtSmtpServerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "smtpServerName", True))
        Me.txtSmtpServerName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmtpServerName.Location = New System.Drawing.Point(556, 88)
        Me.txtSmtpServerName.Name = "txtSmtpServerName"
        Me.txtSmtpServerName.Size = New System.Drawing.Size(225, 23)
        Me.txtSmtpServerName.TabIndex = 0
        '
        'txtMyEmailAddress
        '
        Me.txtMyEmailAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "MyEmailAddress", True))
        Me.txtMyEmailAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMyEmailAddress.Location = New System.Drawing.Point(556, 117)
        Me.txtMyEmailAddress.Name = "txtMyEmailAddress"
        Me.txtMyEmailAddress.Size = New System.Drawing.Size(225, 23)
        Me.txtMyEmailAddress.TabIndex = 1
        '
        'TestSmtpConnectionButton
        '
        Me.TestSmtpConnectionButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TestSmtpConnectionButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestSmtpConnectionButton.Location = New System.Drawing.Point(556, 207)
        Me.TestSmtpConnectionButton.Name = "TestSmtpConnectionButton"
        Me.TestSmtpConnectionButton.Size = New System.Drawing.Size(225, 33)
        Me.TestSmtpConnectionButton.TabIndex = 79
        Me.TestSmtpConnectionButton.TabStop = False
        Me.TestSmtpConnectionButton.Text = "Test Outgoing Mail Connection"
        Me.TestSmtpConnectionButton.UseVisualStyleBackColor = False
        '
        'lblPopServerAddress
        '
        Me.lblPopServerAddress.AutoSize = True
        Me.lblPopServerAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopServerAddress.Location = New System.Drawing.Point(389, 357)
        Me.lblPopServerAddress.Name = "lblPopServerAddress"
        Me.lblPopServerAddress.Size = New System.Drawing.Size(161, 16)
        Me.lblPopServerAddress.TabIndex = 81
        Me.lblPopServerAddress.Text = "POP Incoming Mail Server:"
        '
        'txtPopServerName
        '
        Me.txtPopServerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.txtPopServerName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPopServerName.Location = New System.Drawing.Point(556, 354)
        Me.txtPopServerName.Name = "txtPopServerName"
        Me.txtPopServerName.Size = New System.Drawing.Size(225, 23)
        Me.txtPopServerName.TabIndex = 6
        '
        'popPortNumber
        '
        Me.popPortNumber.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.popPortNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popPortNumber.Location = New System.Drawing.Point(556, 442)
        Me.popPortNumber.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.popPortNumber.Name = "popPortNumber"
        Me.popPortNumber.Size = New System.Drawing.Size(51, 23)
        Me.popPortNumber.TabIndex = 7
        Me.popPortNumber.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'lblPopPortDefault
        '
        Me.lblPopPortDefault.AutoSize = True
        Me.lblPopPortDefault.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopPortDefault.Location = New System.Drawing.Point(613, 444)
        Me.lblPopPortDefault.Name = "lblPopPortDefault"
        Me.lblPopPortDefault.Size = New System.Drawing.Size(159, 16)
        Me.lblPopPortDefault.TabIndex = 83
        Me.lblPopPortDefault.Text = "TLS = 995    IMAPS = 993"
        '
        'lblPopPort
        '
        Me.lblPopPort.AutoSize = True
        Me.lblPopPort.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopPort.Location = New System.Drawing.Point(427, 444)
        Me.lblPopPort.Name = "lblPopPort"
        Me.lblPopPort.Size = New System.Drawing.Size(123, 16)
        Me.lblPopPort.TabIndex = 84
        Me.lblPopPort.Text = "POP Incoming Port :"
        '
        'TestPopConnectionButton
        '
        Me.TestPopConnectionButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TestPopConnectionButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestPopConnectionButton.Location = New System.Drawing.Point(556, 475)
        Me.TestPopConnectionButton.Name = "TestPopConnectionButton"
        Me.TestPopConnectionButton.Size = New System.Drawing.Size(225, 33)
        Me.TestPopConnectionButton.TabIndex = 85
        Me.TestPopConnectionButton.TabStop = False
        Me.TestPopConnectionButton.Text = "Test Incoming Mail Connection"
        Me.TestPopConnectionButton.UseVisualStyleBackColor = False
        '
        'PicShowSmtpPassword
        '
        Me.PicShowSmtpPassword.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PicShowSmtpPassword.Image = CType(resources.GetObject("PicShowSmtpPassword.Image"), System.Drawing.Image)
        Me.PicShowSmtpPassword.Location = New System.Drawing.Point(733, 146)
        Me.PicShowSmtpPassword.Name = "PicShowSmtpPassword"
        Me.PicShowSmtpPassword.Size = New System.Drawing.Size(32, 23)
        Me.PicShowSmtpPassword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicShowSmtpPassword.TabIndex = 428
        Me.PicShowSmtpPassword.TabStop = False
        Me.ToolTipMailSetup.SetToolTip(Me.PicShowSmtpPassword, "Show Password")
        '
        'PicShowPopPassword
        '
        Me.PicShowPopPassword.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PicShowPopPassword.Image = CType(resources.GetObject("PicShowPopPassword.Image"), System.Drawing.Image)
        Me.PicShowPopPassword.Location = New System.Drawing.Point(733, 412)
        Me.PicShowPopPassword.Name = "PicShowPopPassword"
        Me.PicShowPopPassword.Size = New System.Drawing.Size(32, 23)
        Me.PicShowPopPassword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicShowPopPassword.TabIndex = 429
        Me.PicShowPopPassword.TabStop = False
        Me.ToolTipMailSetup.SetToolTip(Me.PicShowPopPassword, "Show Password")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(478, 415)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Password :"
        '
        'txtMyIncommingPassword
        '
        Me.txtMyIncommingPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.txtMyIncommingPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMyIncommingPassword.Location = New System.Drawing.Point(556, 412)
        Me.txtMyIncommingPassword.Name = "txtMyIncommingPassword"
        Me.txtMyIncommingPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMyIncommingPassword.Size = New System.Drawing.Size(172, 23)
        Me.txtMyIncommingPassword.TabIndex = 92
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(452, 386)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 16)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Email Address :"
        '
        'txtMyIncommingEmailAddress
        '
        Me.txtMyIncommingEmailAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailAddress", True))
        Me.txtMyIncommingEmailAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMyIncommingEmailAddress.Location = New System.Drawing.Point(556, 383)
        Me.txtMyIncommingEmailAddress.Name = "txtMyIncommingEmailAddress"
        Me.txtMyIncommingEmailAddress.Size = New System.Drawing.Size(225, 23)
        Me.txtMyIncommingEmailAddress.TabIndex = 91
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(12, 37)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 414
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FireStationTableAdapter
        '
        Me.FireStationTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FireStationTableAdapter = Me.FireStationTableAdapter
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
        Me.TableAdapterManager.LosapReportCappedTableAdapter = Nothing
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.MemberPointsReportTableAdapter = Nothing
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.PhysicianListTableAdapter = Nothing
        Me.TableAdapterManager.PossitionListTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager.ScannedInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaBatteryInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaBatteryMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager.SizeListTableAdapter = Nothing
        Me.TableAdapterManager.StationListTableAdapter = Nothing
        Me.TableAdapterManager.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager.SupplementalLocationListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'frmMailSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(805, 559)
        Me.Controls.Add(Me.PicShowPopPassword)
        Me.Controls.Add(Me.PicShowSmtpPassword)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMyIncommingPassword)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMyIncommingEmailAddress)
        Me.Controls.Add(Me.TestPopConnectionButton)
        Me.Controls.Add(Me.popPortNumber)
        Me.Controls.Add(Me.lblPopPortDefault)
        Me.Controls.Add(Me.lblPopPort)
        Me.Controls.Add(Me.lblPopServerAddress)
        Me.Controls.Add(Me.txtPopServerName)
        Me.Controls.Add(Me.TestSmtpConnectionButton)
        Me.Controls.Add(Me.SmtpPortNumber)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblSmtpServerName)
        Me.Controls.Add(Me.lblSmtpPortDefault)
        Me.Controls.Add(Me.lblSmtpPort)
        Me.Controls.Add(Me.lblMyEmailAddress)
        Me.Controls.Add(Me.txtSmtpServerName)
        Me.Controls.Add(Me.txtMyEmailAddress)
        Me.Controls.Add(Me.ConnectionListBox)
        Me.Controls.Add(Me.PicGear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMailSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mail Setup"
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmtpPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShowSmtpPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShowPopPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicGear As PictureBox
    Friend WithEvents ConnectionListBox As ListBox
    Friend WithEvents SmtpPortNumber As NumericUpDown
    Friend WithEvents lblPassword As Label
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents lblSmtpServerName As Label
    Friend WithEvents lblSmtpPortDefault As Label
    Friend WithEvents lblSmtpPort As Label
    Friend WithEvents lblMyEmailAddress As Label
    Friend WithEvents txtSmtpServerName As TextBox
    Friend WithEvents txtMyEmailAddress As TextBox
    Friend WithEvents TestSmtpConnectionButton As Button
    Friend WithEvents lblPopServerAddress As Label
    Friend WithEvents txtPopServerName As TextBox
    Friend WithEvents popPortNumber As NumericUpDown
    Friend WithEvents lblPopPortDefault As Label
    Friend WithEvents lblPopPort As Label
    Friend WithEvents TestPopConnectionButton As Button
    Friend WithEvents ToolTipMailSetup As ToolTip
    Friend WithEvents Label2 As Label
    Friend WithEvents txtMyIncommingPassword As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtMyIncommingEmailAddress As TextBox
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents FireStationBindingSource As BindingSource
    Friend WithEvents FireStationTableAdapter As DataDemonDataSetTableAdapters.FireStationTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PicShowSmtpPassword As PictureBox
    Friend WithEvents PicShowPopPassword As PictureBox
End Class
