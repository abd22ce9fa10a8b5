<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsers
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
        Dim UpdatedByLabel As System.Windows.Forms.Label
        Dim LastUpdatedLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsers))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblSelectUser = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.ToolTipUsers = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicShowPassword = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AdminButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StationButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.MembersButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.MembersButtonEdit = New System.Windows.Forms.CheckBox()
        Me.OfficersButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.OfficersButtonEdit = New System.Windows.Forms.CheckBox()
        Me.CalendarButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.CalendarButtonEdit = New System.Windows.Forms.CheckBox()
        Me.AttendanceButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.AttendanceButtonEdit = New System.Windows.Forms.CheckBox()
        Me.IncidentsButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.IncidentsButtonEdit = New System.Windows.Forms.CheckBox()
        Me.SendIncidentReports = New System.Windows.Forms.CheckBox()
        Me.InventoryButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.InventoryButtonEdit = New System.Windows.Forms.CheckBox()
        Me.EquipmentMaintButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.ScbaButtonEdit = New System.Windows.Forms.CheckBox()
        Me.ScbaButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.ApparatusButtonEdit = New System.Windows.Forms.CheckBox()
        Me.ApparatusButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.EquipmentMaintButtonEdit = New System.Windows.Forms.CheckBox()
        Me.ContactsButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.ContactsButtonEdit = New System.Windows.Forms.CheckBox()
        Me.LogsButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.LogsButtonEdit = New System.Windows.Forms.CheckBox()
        Me.ReportWizardButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.UpdateSoftwareButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.CheckAllButton = New System.Windows.Forms.Button()
        Me.CheckNoneButton = New System.Windows.Forms.Button()
        Me.UsersDataGridView = New System.Windows.Forms.DataGridView()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.UpdatedByTextBox = New System.Windows.Forms.TextBox()
        Me.LastUpdatedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EducationButtonEdit = New System.Windows.Forms.CheckBox()
        Me.EducationButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.BackUpButtonEnabled = New System.Windows.Forms.CheckBox()
        Me.UsersTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.UsersTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.ViewPasswordRequirementsButton = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        UpdatedByLabel = New System.Windows.Forms.Label()
        LastUpdatedLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShowPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UpdatedByLabel
        '
        UpdatedByLabel.AutoSize = True
        UpdatedByLabel.Location = New System.Drawing.Point(29, 471)
        UpdatedByLabel.Name = "UpdatedByLabel"
        UpdatedByLabel.Size = New System.Drawing.Size(66, 13)
        UpdatedByLabel.TabIndex = 419
        UpdatedByLabel.Text = "Updated By:"
        '
        'LastUpdatedLabel
        '
        LastUpdatedLabel.AutoSize = True
        LastUpdatedLabel.Location = New System.Drawing.Point(21, 500)
        LastUpdatedLabel.Name = "LastUpdatedLabel"
        LastUpdatedLabel.Size = New System.Drawing.Size(74, 13)
        LastUpdatedLabel.TabIndex = 420
        LastUpdatedLabel.Text = "Last Updated:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(29, 444)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(68, 13)
        Label2.TabIndex = 422
        Label2.Text = "Customer ID:"
        '
        'txtUser
        '
        Me.txtUser.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "UserName", True))
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.Location = New System.Drawing.Point(328, 99)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(153, 23)
        Me.txtUser.TabIndex = 1
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(328, 128)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(153, 23)
        Me.txtPassword.TabIndex = 2
        '
        'lblSelectUser
        '
        Me.lblSelectUser.AutoSize = True
        Me.lblSelectUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectUser.Location = New System.Drawing.Point(12, 77)
        Me.lblSelectUser.Name = "lblSelectUser"
        Me.lblSelectUser.Size = New System.Drawing.Size(112, 16)
        Me.lblSelectUser.TabIndex = 59
        Me.lblSelectUser.Text = "Select user to edit"
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.Location = New System.Drawing.Point(249, 102)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(76, 16)
        Me.lblUser.TabIndex = 60
        Me.lblUser.Text = "User Name:"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(254, 131)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(68, 16)
        Me.lblPassword.TabIndex = 61
        Me.lblPassword.Text = "Password:"
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(56, 4)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 63
        Me.PicAdd.TabStop = False
        Me.ToolTipUsers.SetToolTip(Me.PicAdd, "Add New User")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(101, 4)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 62
        Me.PicDelete.TabStop = False
        Me.ToolTipUsers.SetToolTip(Me.PicDelete, "Delete Selected User")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(11, 4)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 58
        Me.PicSave.TabStop = False
        Me.ToolTipUsers.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicShowPassword
        '
        Me.PicShowPassword.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PicShowPassword.Image = CType(resources.GetObject("PicShowPassword.Image"), System.Drawing.Image)
        Me.PicShowPassword.Location = New System.Drawing.Point(478, 128)
        Me.PicShowPassword.Name = "PicShowPassword"
        Me.PicShowPassword.Size = New System.Drawing.Size(32, 23)
        Me.PicShowPassword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicShowPassword.TabIndex = 427
        Me.PicShowPassword.TabStop = False
        Me.ToolTipUsers.SetToolTip(Me.PicShowPassword, "Show Password")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(699, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 75)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'AdminButtonEnabled
        '
        Me.AdminButtonEnabled.AutoSize = True
        Me.AdminButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "AdminButtonEnabled", True)
        Me.AdminButtonEnabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdminButtonEnabled.Location = New System.Drawing.Point(622, 98)
        Me.AdminButtonEnabled.Name = "AdminButtonEnabled"
        Me.AdminButtonEnabled.Size = New System.Drawing.Size(137, 20)
        Me.AdminButtonEnabled.TabIndex = 64
        Me.AdminButtonEnabled.TabStop = False
        Me.AdminButtonEnabled.Text = "Users && Passwords"
        Me.AdminButtonEnabled.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(558, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 16)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "   View    Edit                                       "
        Me.Label1.UseMnemonic = False
        '
        'StationButtonEnabled
        '
        Me.StationButtonEnabled.AutoSize = True
        Me.StationButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "StationButtonEnabled", True)
        Me.StationButtonEnabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationButtonEnabled.Location = New System.Drawing.Point(622, 124)
        Me.StationButtonEnabled.Name = "StationButtonEnabled"
        Me.StationButtonEnabled.Size = New System.Drawing.Size(67, 20)
        Me.StationButtonEnabled.TabIndex = 67
        Me.StationButtonEnabled.TabStop = False
        Me.StationButtonEnabled.Text = "Station"
        Me.StationButtonEnabled.UseVisualStyleBackColor = True
        '
        'MembersButtonEnabled
        '
        Me.MembersButtonEnabled.AutoSize = True
        Me.MembersButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "MembersButtonEnabled", True)
        Me.MembersButtonEnabled.Location = New System.Drawing.Point(583, 154)
        Me.MembersButtonEnabled.Name = "MembersButtonEnabled"
        Me.MembersButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.MembersButtonEnabled.TabIndex = 70
        Me.MembersButtonEnabled.TabStop = False
        Me.MembersButtonEnabled.UseVisualStyleBackColor = True
        '
        'MembersButtonEdit
        '
        Me.MembersButtonEdit.AutoSize = True
        Me.MembersButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "MembersButtonEdit", True)
        Me.MembersButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MembersButtonEdit.Location = New System.Drawing.Point(622, 150)
        Me.MembersButtonEdit.Name = "MembersButtonEdit"
        Me.MembersButtonEdit.Size = New System.Drawing.Size(80, 20)
        Me.MembersButtonEdit.TabIndex = 69
        Me.MembersButtonEdit.TabStop = False
        Me.MembersButtonEdit.Text = "Members"
        Me.MembersButtonEdit.UseVisualStyleBackColor = True
        '
        'OfficersButtonEnabled
        '
        Me.OfficersButtonEnabled.AutoSize = True
        Me.OfficersButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "OfficersButtonEnabled", True)
        Me.OfficersButtonEnabled.Location = New System.Drawing.Point(583, 180)
        Me.OfficersButtonEnabled.Name = "OfficersButtonEnabled"
        Me.OfficersButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.OfficersButtonEnabled.TabIndex = 72
        Me.OfficersButtonEnabled.TabStop = False
        Me.OfficersButtonEnabled.UseVisualStyleBackColor = True
        '
        'OfficersButtonEdit
        '
        Me.OfficersButtonEdit.AutoSize = True
        Me.OfficersButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "OfficersButtonEdit", True)
        Me.OfficersButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfficersButtonEdit.Location = New System.Drawing.Point(622, 176)
        Me.OfficersButtonEdit.Name = "OfficersButtonEdit"
        Me.OfficersButtonEdit.Size = New System.Drawing.Size(71, 20)
        Me.OfficersButtonEdit.TabIndex = 71
        Me.OfficersButtonEdit.TabStop = False
        Me.OfficersButtonEdit.Text = "Officers"
        Me.OfficersButtonEdit.UseVisualStyleBackColor = True
        '
        'CalendarButtonEnabled
        '
        Me.CalendarButtonEnabled.AutoSize = True
        Me.CalendarButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "CalendarButtonEnabled", True)
        Me.CalendarButtonEnabled.Location = New System.Drawing.Point(583, 206)
        Me.CalendarButtonEnabled.Name = "CalendarButtonEnabled"
        Me.CalendarButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.CalendarButtonEnabled.TabIndex = 74
        Me.CalendarButtonEnabled.TabStop = False
        Me.CalendarButtonEnabled.UseVisualStyleBackColor = True
        '
        'CalendarButtonEdit
        '
        Me.CalendarButtonEdit.AutoSize = True
        Me.CalendarButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "CalendarButtonEdit", True)
        Me.CalendarButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalendarButtonEdit.Location = New System.Drawing.Point(622, 202)
        Me.CalendarButtonEdit.Name = "CalendarButtonEdit"
        Me.CalendarButtonEdit.Size = New System.Drawing.Size(78, 20)
        Me.CalendarButtonEdit.TabIndex = 73
        Me.CalendarButtonEdit.TabStop = False
        Me.CalendarButtonEdit.Text = "Calendar"
        Me.CalendarButtonEdit.UseVisualStyleBackColor = True
        '
        'AttendanceButtonEnabled
        '
        Me.AttendanceButtonEnabled.AutoSize = True
        Me.AttendanceButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "AttendanceButtonEnabled", True)
        Me.AttendanceButtonEnabled.Location = New System.Drawing.Point(583, 232)
        Me.AttendanceButtonEnabled.Name = "AttendanceButtonEnabled"
        Me.AttendanceButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.AttendanceButtonEnabled.TabIndex = 76
        Me.AttendanceButtonEnabled.TabStop = False
        Me.AttendanceButtonEnabled.UseVisualStyleBackColor = True
        '
        'AttendanceButtonEdit
        '
        Me.AttendanceButtonEdit.AutoSize = True
        Me.AttendanceButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "AttendanceButtonEdit", True)
        Me.AttendanceButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttendanceButtonEdit.Location = New System.Drawing.Point(622, 228)
        Me.AttendanceButtonEdit.Name = "AttendanceButtonEdit"
        Me.AttendanceButtonEdit.Size = New System.Drawing.Size(91, 20)
        Me.AttendanceButtonEdit.TabIndex = 75
        Me.AttendanceButtonEdit.TabStop = False
        Me.AttendanceButtonEdit.Text = "Attendance"
        Me.AttendanceButtonEdit.UseVisualStyleBackColor = True
        '
        'IncidentsButtonEnabled
        '
        Me.IncidentsButtonEnabled.AutoSize = True
        Me.IncidentsButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "IncidentsButtonEnabled", True)
        Me.IncidentsButtonEnabled.Location = New System.Drawing.Point(583, 284)
        Me.IncidentsButtonEnabled.Name = "IncidentsButtonEnabled"
        Me.IncidentsButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.IncidentsButtonEnabled.TabIndex = 78
        Me.IncidentsButtonEnabled.TabStop = False
        Me.IncidentsButtonEnabled.UseVisualStyleBackColor = True
        '
        'IncidentsButtonEdit
        '
        Me.IncidentsButtonEdit.AutoSize = True
        Me.IncidentsButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "IncidentsButtonEdit", True)
        Me.IncidentsButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncidentsButtonEdit.Location = New System.Drawing.Point(622, 280)
        Me.IncidentsButtonEdit.Name = "IncidentsButtonEdit"
        Me.IncidentsButtonEdit.Size = New System.Drawing.Size(78, 20)
        Me.IncidentsButtonEdit.TabIndex = 77
        Me.IncidentsButtonEdit.TabStop = False
        Me.IncidentsButtonEdit.Text = "Incidents"
        Me.IncidentsButtonEdit.UseVisualStyleBackColor = True
        '
        'SendIncidentReports
        '
        Me.SendIncidentReports.AutoSize = True
        Me.SendIncidentReports.DataBindings.Add("Checked", Me.UsersBindingSource, "SendIncidentReports", True)
        Me.SendIncidentReports.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendIncidentReports.Location = New System.Drawing.Point(622, 306)
        Me.SendIncidentReports.Name = "SendIncidentReports"
        Me.SendIncidentReports.Size = New System.Drawing.Size(153, 20)
        Me.SendIncidentReports.TabIndex = 79
        Me.SendIncidentReports.TabStop = False
        Me.SendIncidentReports.Text = "Send Incident Reports"
        Me.SendIncidentReports.UseVisualStyleBackColor = True
        '
        'InventoryButtonEnabled
        '
        Me.InventoryButtonEnabled.AutoSize = True
        Me.InventoryButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "InventoryButtonEnabled", True)
        Me.InventoryButtonEnabled.Location = New System.Drawing.Point(583, 336)
        Me.InventoryButtonEnabled.Name = "InventoryButtonEnabled"
        Me.InventoryButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.InventoryButtonEnabled.TabIndex = 82
        Me.InventoryButtonEnabled.TabStop = False
        Me.InventoryButtonEnabled.UseVisualStyleBackColor = True
        '
        'InventoryButtonEdit
        '
        Me.InventoryButtonEdit.AutoSize = True
        Me.InventoryButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "InventoryButtonEdit", True)
        Me.InventoryButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryButtonEdit.Location = New System.Drawing.Point(622, 332)
        Me.InventoryButtonEdit.Name = "InventoryButtonEdit"
        Me.InventoryButtonEdit.Size = New System.Drawing.Size(144, 20)
        Me.InventoryButtonEdit.TabIndex = 81
        Me.InventoryButtonEdit.TabStop = False
        Me.InventoryButtonEdit.Text = "Equipment Inventory"
        Me.InventoryButtonEdit.UseVisualStyleBackColor = True
        '
        'EquipmentMaintButtonEnabled
        '
        Me.EquipmentMaintButtonEnabled.AutoSize = True
        Me.EquipmentMaintButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "EquipmentMaintButtonEnabled", True)
        Me.EquipmentMaintButtonEnabled.Location = New System.Drawing.Point(583, 361)
        Me.EquipmentMaintButtonEnabled.Name = "EquipmentMaintButtonEnabled"
        Me.EquipmentMaintButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.EquipmentMaintButtonEnabled.TabIndex = 84
        Me.EquipmentMaintButtonEnabled.TabStop = False
        Me.EquipmentMaintButtonEnabled.UseVisualStyleBackColor = True
        '
        'ScbaButtonEdit
        '
        Me.ScbaButtonEdit.AutoSize = True
        Me.ScbaButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "ScbaButtonEdit", True)
        Me.ScbaButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScbaButtonEdit.Location = New System.Drawing.Point(622, 381)
        Me.ScbaButtonEdit.Name = "ScbaButtonEdit"
        Me.ScbaButtonEdit.Size = New System.Drawing.Size(134, 20)
        Me.ScbaButtonEdit.TabIndex = 83
        Me.ScbaButtonEdit.TabStop = False
        Me.ScbaButtonEdit.Text = "SCBA Maintenance"
        Me.ScbaButtonEdit.UseVisualStyleBackColor = True
        '
        'ScbaButtonEnabled
        '
        Me.ScbaButtonEnabled.AutoSize = True
        Me.ScbaButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "ScbaButtonEnabled", True)
        Me.ScbaButtonEnabled.Location = New System.Drawing.Point(583, 386)
        Me.ScbaButtonEnabled.Name = "ScbaButtonEnabled"
        Me.ScbaButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.ScbaButtonEnabled.TabIndex = 86
        Me.ScbaButtonEnabled.TabStop = False
        Me.ScbaButtonEnabled.UseVisualStyleBackColor = True
        '
        'ApparatusButtonEdit
        '
        Me.ApparatusButtonEdit.AutoSize = True
        Me.ApparatusButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "ApparatusButtonEdit", True)
        Me.ApparatusButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApparatusButtonEdit.Location = New System.Drawing.Point(622, 410)
        Me.ApparatusButtonEdit.Name = "ApparatusButtonEdit"
        Me.ApparatusButtonEdit.Size = New System.Drawing.Size(161, 20)
        Me.ApparatusButtonEdit.TabIndex = 85
        Me.ApparatusButtonEdit.TabStop = False
        Me.ApparatusButtonEdit.Text = "Apparatus Maintenance"
        Me.ApparatusButtonEdit.UseVisualStyleBackColor = True
        '
        'ApparatusButtonEnabled
        '
        Me.ApparatusButtonEnabled.AutoSize = True
        Me.ApparatusButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "ApparatusButtonEnabled", True)
        Me.ApparatusButtonEnabled.Location = New System.Drawing.Point(583, 414)
        Me.ApparatusButtonEnabled.Name = "ApparatusButtonEnabled"
        Me.ApparatusButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.ApparatusButtonEnabled.TabIndex = 88
        Me.ApparatusButtonEnabled.TabStop = False
        Me.ApparatusButtonEnabled.UseVisualStyleBackColor = True
        '
        'EquipmentMaintButtonEdit
        '
        Me.EquipmentMaintButtonEdit.AutoSize = True
        Me.EquipmentMaintButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "EquipmentMaintButtonEdit", True)
        Me.EquipmentMaintButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentMaintButtonEdit.Location = New System.Drawing.Point(622, 355)
        Me.EquipmentMaintButtonEdit.Name = "EquipmentMaintButtonEdit"
        Me.EquipmentMaintButtonEdit.Size = New System.Drawing.Size(163, 20)
        Me.EquipmentMaintButtonEdit.TabIndex = 87
        Me.EquipmentMaintButtonEdit.TabStop = False
        Me.EquipmentMaintButtonEdit.Text = "Equipment Maintenance"
        Me.EquipmentMaintButtonEdit.UseVisualStyleBackColor = True
        '
        'ContactsButtonEnabled
        '
        Me.ContactsButtonEnabled.AutoSize = True
        Me.ContactsButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "ContactsButtonEnabled", True)
        Me.ContactsButtonEnabled.Location = New System.Drawing.Point(583, 440)
        Me.ContactsButtonEnabled.Name = "ContactsButtonEnabled"
        Me.ContactsButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.ContactsButtonEnabled.TabIndex = 90
        Me.ContactsButtonEnabled.TabStop = False
        Me.ContactsButtonEnabled.UseVisualStyleBackColor = True
        '
        'ContactsButtonEdit
        '
        Me.ContactsButtonEdit.AutoSize = True
        Me.ContactsButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "ContactsButtonEdit", True)
        Me.ContactsButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactsButtonEdit.Location = New System.Drawing.Point(622, 436)
        Me.ContactsButtonEdit.Name = "ContactsButtonEdit"
        Me.ContactsButtonEdit.Size = New System.Drawing.Size(76, 20)
        Me.ContactsButtonEdit.TabIndex = 89
        Me.ContactsButtonEdit.TabStop = False
        Me.ContactsButtonEdit.Text = "Contacts"
        Me.ContactsButtonEdit.UseVisualStyleBackColor = True
        '
        'LogsButtonEnabled
        '
        Me.LogsButtonEnabled.AutoSize = True
        Me.LogsButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "FuelUseageLogButtonEnabled", True)
        Me.LogsButtonEnabled.Location = New System.Drawing.Point(583, 466)
        Me.LogsButtonEnabled.Name = "LogsButtonEnabled"
        Me.LogsButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.LogsButtonEnabled.TabIndex = 92
        Me.LogsButtonEnabled.TabStop = False
        Me.LogsButtonEnabled.UseVisualStyleBackColor = True
        '
        'LogsButtonEdit
        '
        Me.LogsButtonEdit.AutoSize = True
        Me.LogsButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "FuelUseageLogButtonEdit", True)
        Me.LogsButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogsButtonEdit.Location = New System.Drawing.Point(622, 462)
        Me.LogsButtonEdit.Name = "LogsButtonEdit"
        Me.LogsButtonEdit.Size = New System.Drawing.Size(53, 20)
        Me.LogsButtonEdit.TabIndex = 91
        Me.LogsButtonEdit.TabStop = False
        Me.LogsButtonEdit.Text = "Logs"
        Me.LogsButtonEdit.UseVisualStyleBackColor = True
        '
        'ReportWizardButtonEnabled
        '
        Me.ReportWizardButtonEnabled.AutoSize = True
        Me.ReportWizardButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "ReportWizardButtonEnabled", True)
        Me.ReportWizardButtonEnabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportWizardButtonEnabled.Location = New System.Drawing.Point(622, 488)
        Me.ReportWizardButtonEnabled.Name = "ReportWizardButtonEnabled"
        Me.ReportWizardButtonEnabled.Size = New System.Drawing.Size(71, 20)
        Me.ReportWizardButtonEnabled.TabIndex = 93
        Me.ReportWizardButtonEnabled.TabStop = False
        Me.ReportWizardButtonEnabled.Text = "Reports"
        Me.ReportWizardButtonEnabled.UseVisualStyleBackColor = True
        '
        'UpdateSoftwareButtonEnabled
        '
        Me.UpdateSoftwareButtonEnabled.AutoSize = True
        Me.UpdateSoftwareButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "UpdateSoftwareButtonEnabled", True)
        Me.UpdateSoftwareButtonEnabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateSoftwareButtonEnabled.Location = New System.Drawing.Point(622, 514)
        Me.UpdateSoftwareButtonEnabled.Name = "UpdateSoftwareButtonEnabled"
        Me.UpdateSoftwareButtonEnabled.Size = New System.Drawing.Size(123, 20)
        Me.UpdateSoftwareButtonEnabled.TabIndex = 98
        Me.UpdateSoftwareButtonEnabled.TabStop = False
        Me.UpdateSoftwareButtonEnabled.Text = "Update Software"
        Me.UpdateSoftwareButtonEnabled.UseVisualStyleBackColor = True
        '
        'CheckAllButton
        '
        Me.CheckAllButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CheckAllButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAllButton.Location = New System.Drawing.Point(576, 598)
        Me.CheckAllButton.Name = "CheckAllButton"
        Me.CheckAllButton.Size = New System.Drawing.Size(99, 28)
        Me.CheckAllButton.TabIndex = 99
        Me.CheckAllButton.TabStop = False
        Me.CheckAllButton.Text = "Check &All"
        Me.CheckAllButton.UseVisualStyleBackColor = False
        '
        'CheckNoneButton
        '
        Me.CheckNoneButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CheckNoneButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckNoneButton.Location = New System.Drawing.Point(681, 598)
        Me.CheckNoneButton.Name = "CheckNoneButton"
        Me.CheckNoneButton.Size = New System.Drawing.Size(98, 28)
        Me.CheckNoneButton.TabIndex = 100
        Me.CheckNoneButton.TabStop = False
        Me.CheckNoneButton.Text = "Check &None"
        Me.CheckNoneButton.UseVisualStyleBackColor = False
        '
        'UsersDataGridView
        '
        Me.UsersDataGridView.AllowUserToAddRows = False
        Me.UsersDataGridView.AllowUserToDeleteRows = False
        Me.UsersDataGridView.AllowUserToOrderColumns = True
        Me.UsersDataGridView.AllowUserToResizeColumns = False
        Me.UsersDataGridView.AllowUserToResizeRows = False
        Me.UsersDataGridView.AutoGenerateColumns = False
        Me.UsersDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UsersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.UsersDataGridView.ColumnHeadersHeight = 25
        Me.UsersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.UsersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.UsersDataGridView.DataSource = Me.UsersBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UsersDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.UsersDataGridView.Location = New System.Drawing.Point(15, 99)
        Me.UsersDataGridView.MultiSelect = False
        Me.UsersDataGridView.Name = "UsersDataGridView"
        Me.UsersDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UsersDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.UsersDataGridView.RowHeadersVisible = False
        Me.UsersDataGridView.RowHeadersWidth = 25
        Me.UsersDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.UsersDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UsersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UsersDataGridView.Size = New System.Drawing.Size(202, 528)
        Me.UsersDataGridView.TabIndex = 0
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(102, 40)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 414
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(62, 40)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 413
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(15, 40)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 412
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(101, 441)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 419
        '
        'UpdatedByTextBox
        '
        Me.UpdatedByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "UpdatedBy", True))
        Me.UpdatedByTextBox.Location = New System.Drawing.Point(101, 468)
        Me.UpdatedByTextBox.Name = "UpdatedByTextBox"
        Me.UpdatedByTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UpdatedByTextBox.TabIndex = 420
        '
        'LastUpdatedDateTimePicker
        '
        Me.LastUpdatedDateTimePicker.DataBindings.Add("Value", Me.UsersBindingSource, "LastUpdated", True)
        Me.LastUpdatedDateTimePicker.Location = New System.Drawing.Point(101, 494)
        Me.LastUpdatedDateTimePicker.Name = "LastUpdatedDateTimePicker"
        Me.LastUpdatedDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.LastUpdatedDateTimePicker.TabIndex = 421
        '
        'EducationButtonEdit
        '
        Me.EducationButtonEdit.AutoSize = True
        Me.EducationButtonEdit.DataBindings.Add("Checked", Me.UsersBindingSource, "EducationButtonEdit", True)
        Me.EducationButtonEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EducationButtonEdit.Location = New System.Drawing.Point(622, 254)
        Me.EducationButtonEdit.Name = "EducationButtonEdit"
        Me.EducationButtonEdit.Size = New System.Drawing.Size(82, 20)
        Me.EducationButtonEdit.TabIndex = 75
        Me.EducationButtonEdit.TabStop = False
        Me.EducationButtonEdit.Text = "Education"
        Me.EducationButtonEdit.UseVisualStyleBackColor = True
        '
        'EducationButtonEnabled
        '
        Me.EducationButtonEnabled.AutoSize = True
        Me.EducationButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "EducationButtonEnabled", True)
        Me.EducationButtonEnabled.Location = New System.Drawing.Point(583, 258)
        Me.EducationButtonEnabled.Name = "EducationButtonEnabled"
        Me.EducationButtonEnabled.Size = New System.Drawing.Size(15, 14)
        Me.EducationButtonEnabled.TabIndex = 76
        Me.EducationButtonEnabled.TabStop = False
        Me.EducationButtonEnabled.UseVisualStyleBackColor = True
        '
        'BackUpButtonEnabled
        '
        Me.BackUpButtonEnabled.AutoSize = True
        Me.BackUpButtonEnabled.DataBindings.Add("Checked", Me.UsersBindingSource, "BackupButtonEnabled", True)
        Me.BackUpButtonEnabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackUpButtonEnabled.Location = New System.Drawing.Point(622, 540)
        Me.BackUpButtonEnabled.Name = "BackUpButtonEnabled"
        Me.BackUpButtonEnabled.Size = New System.Drawing.Size(130, 20)
        Me.BackUpButtonEnabled.TabIndex = 424
        Me.BackUpButtonEnabled.TabStop = False
        Me.BackUpButtonEnabled.Text = "Backup Local Files"
        Me.BackUpButtonEnabled.UseVisualStyleBackColor = True
        Me.BackUpButtonEnabled.Visible = False
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.UsersTableAdapter = Me.UsersTableAdapter
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "Password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(24, 543)
        Me.PasswordTextBox.Multiline = True
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(177, 46)
        Me.PasswordTextBox.TabIndex = 425
        '
        'ViewPasswordRequirementsButton
        '
        Me.ViewPasswordRequirementsButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewPasswordRequirementsButton.Location = New System.Drawing.Point(328, 171)
        Me.ViewPasswordRequirementsButton.Name = "ViewPasswordRequirementsButton"
        Me.ViewPasswordRequirementsButton.Size = New System.Drawing.Size(191, 23)
        Me.ViewPasswordRequirementsButton.TabIndex = 426
        Me.ViewPasswordRequirementsButton.Text = "View Password Requirements"
        Me.ViewPasswordRequirementsButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'frmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(811, 651)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.PicShowPassword)
        Me.Controls.Add(Me.ViewPasswordRequirementsButton)
        Me.Controls.Add(Me.UsersDataGridView)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.BackUpButtonEnabled)
        Me.Controls.Add(Label2)
        Me.Controls.Add(LastUpdatedLabel)
        Me.Controls.Add(Me.LastUpdatedDateTimePicker)
        Me.Controls.Add(UpdatedByLabel)
        Me.Controls.Add(Me.UpdatedByTextBox)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.CheckNoneButton)
        Me.Controls.Add(Me.CheckAllButton)
        Me.Controls.Add(Me.UpdateSoftwareButtonEnabled)
        Me.Controls.Add(Me.ReportWizardButtonEnabled)
        Me.Controls.Add(Me.LogsButtonEnabled)
        Me.Controls.Add(Me.LogsButtonEdit)
        Me.Controls.Add(Me.ContactsButtonEnabled)
        Me.Controls.Add(Me.ContactsButtonEdit)
        Me.Controls.Add(Me.ApparatusButtonEnabled)
        Me.Controls.Add(Me.EquipmentMaintButtonEdit)
        Me.Controls.Add(Me.ScbaButtonEnabled)
        Me.Controls.Add(Me.ApparatusButtonEdit)
        Me.Controls.Add(Me.EquipmentMaintButtonEnabled)
        Me.Controls.Add(Me.ScbaButtonEdit)
        Me.Controls.Add(Me.InventoryButtonEnabled)
        Me.Controls.Add(Me.InventoryButtonEdit)
        Me.Controls.Add(Me.SendIncidentReports)
        Me.Controls.Add(Me.IncidentsButtonEnabled)
        Me.Controls.Add(Me.IncidentsButtonEdit)
        Me.Controls.Add(Me.EducationButtonEnabled)
        Me.Controls.Add(Me.AttendanceButtonEnabled)
        Me.Controls.Add(Me.EducationButtonEdit)
        Me.Controls.Add(Me.AttendanceButtonEdit)
        Me.Controls.Add(Me.CalendarButtonEnabled)
        Me.Controls.Add(Me.CalendarButtonEdit)
        Me.Controls.Add(Me.OfficersButtonEnabled)
        Me.Controls.Add(Me.OfficersButtonEdit)
        Me.Controls.Add(Me.MembersButtonEnabled)
        Me.Controls.Add(Me.MembersButtonEdit)
        Me.Controls.Add(Me.StationButtonEnabled)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AdminButtonEnabled)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblSelectUser)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUsers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Users and Privileges"
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShowPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Friend WithEvents PicSave As Windows.Forms.PictureBox
    Friend WithEvents txtUser As Windows.Forms.TextBox
    Friend WithEvents txtPassword As Windows.Forms.TextBox
    Friend WithEvents lblSelectUser As Windows.Forms.Label
    Friend WithEvents lblUser As Windows.Forms.Label
    Friend WithEvents lblPassword As Windows.Forms.Label
    Friend WithEvents PicDelete As Windows.Forms.PictureBox
    Friend WithEvents ToolTipUsers As Windows.Forms.ToolTip
    Friend WithEvents PicAdd As Windows.Forms.PictureBox
    Friend WithEvents AdminButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents StationButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents MembersButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents MembersButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents OfficersButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents OfficersButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents CalendarButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents CalendarButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents AttendanceButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents AttendanceButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents IncidentsButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents IncidentsButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents SendIncidentReports As Windows.Forms.CheckBox
    Friend WithEvents InventoryButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents InventoryButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents EquipmentMaintButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents ScbaButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents ScbaButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents ApparatusButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents ApparatusButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents EquipmentMaintButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents ContactsButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents ContactsButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents LogsButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents LogsButtonEdit As Windows.Forms.CheckBox
    Friend WithEvents ReportWizardButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents UpdateSoftwareButtonEnabled As Windows.Forms.CheckBox
    Friend WithEvents CheckAllButton As Windows.Forms.Button
    Friend WithEvents CheckNoneButton As Windows.Forms.Button
    Friend WithEvents UsersDataGridView As DataGridView
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents UsersBindingSource As BindingSource
    Friend WithEvents UsersTableAdapter As DataDemonDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents UpdatedByTextBox As TextBox
    Friend WithEvents LastUpdatedDateTimePicker As DateTimePicker
    Friend WithEvents EducationButtonEdit As CheckBox
    Friend WithEvents EducationButtonEnabled As CheckBox
    Friend WithEvents BackUpButtonEnabled As CheckBox
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents ViewPasswordRequirementsButton As Button
    Friend WithEvents PicShowPassword As PictureBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
End Class
