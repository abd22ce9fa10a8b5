Partial Class frmMainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMenu))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.HeaderPictureBox = New System.Windows.Forms.PictureBox()
        Me.picDDlogo = New System.Windows.Forms.PictureBox()
        Me.PicStation = New System.Windows.Forms.PictureBox()
        Me.PicMembers = New System.Windows.Forms.PictureBox()
        Me.PicUsers = New System.Windows.Forms.PictureBox()
        Me.PicOfficers = New System.Windows.Forms.PictureBox()
        Me.PicCalendar = New System.Windows.Forms.PictureBox()
        Me.PicAttendance = New System.Windows.Forms.PictureBox()
        Me.PicIncidents = New System.Windows.Forms.PictureBox()
        Me.PicApparatus = New System.Windows.Forms.PictureBox()
        Me.PicInventory = New System.Windows.Forms.PictureBox()
        Me.PicMaintenance = New System.Windows.Forms.PictureBox()
        Me.PicSCBA = New System.Windows.Forms.PictureBox()
        Me.PicReports = New System.Windows.Forms.PictureBox()
        Me.PicCheckInventory = New System.Windows.Forms.PictureBox()
        Me.PicCheckEquipment = New System.Windows.Forms.PictureBox()
        Me.PicContacts = New System.Windows.Forms.PictureBox()
        Me.PicDownloadUpdates = New System.Windows.Forms.PictureBox()
        Me.PicSearch = New System.Windows.Forms.PictureBox()
        Me.PicLogs = New System.Windows.Forms.PictureBox()
        Me.picTechSupport = New System.Windows.Forms.PictureBox()
        Me.PicCurrentAlarmsRed = New System.Windows.Forms.PictureBox()
        Me.PicCurrentAlarmsGreen = New System.Windows.Forms.PictureBox()
        Me.lblWelcome = New System.Windows.Forms.Label()
        Me.lblCurrentUser = New System.Windows.Forms.Label()
        Me.lblLicensed = New System.Windows.Forms.Label()
        Me.lblCurrentStation = New System.Windows.Forms.Label()
        Me.lblStation = New System.Windows.Forms.Label()
        Me.lblMembers = New System.Windows.Forms.Label()
        Me.lblUsers = New System.Windows.Forms.Label()
        Me.lblOfficers = New System.Windows.Forms.Label()
        Me.lblCalendar = New System.Windows.Forms.Label()
        Me.lblAttendance = New System.Windows.Forms.Label()
        Me.lblIncidents = New System.Windows.Forms.Label()
        Me.lblApparatus = New System.Windows.Forms.Label()
        Me.lblInventory = New System.Windows.Forms.Label()
        Me.lblMaintenance = New System.Windows.Forms.Label()
        Me.lblSCBA = New System.Windows.Forms.Label()
        Me.lblReports = New System.Windows.Forms.Label()
        Me.lblCheckInventory = New System.Windows.Forms.Label()
        Me.lblCheckEquipment = New System.Windows.Forms.Label()
        Me.lblContacts = New System.Windows.Forms.Label()
        Me.lblDownloadUpdates = New System.Windows.Forms.Label()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.lblLogs = New System.Windows.Forms.Label()
        Me.lblTechupport = New System.Windows.Forms.Label()
        Me.PicExpressText = New System.Windows.Forms.PictureBox()
        Me.lblExpressText = New System.Windows.Forms.Label()
        Me.lblSoftwareVersion = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblCurrentAlarms = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblIncidentYear = New System.Windows.Forms.Label()
        Me.tmrInactive = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIconUpdateAvailable = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MessageTextBox = New System.Windows.Forms.TextBox()
        Me.CheckAlarmsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBarTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshAlertsButton = New System.Windows.Forms.Button()
        Me.IncidenTotalsPieChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.IncidentPercentagePieChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.IncidentCountByMonthChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.IncidentCountByYearChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PreviousYearButton = New System.Windows.Forms.Button()
        Me.NextYearButton = New System.Windows.Forms.Button()
        Me.RefreshChartsButton = New System.Windows.Forms.Button()
        Me.MutualAidDataGridView = New System.Windows.Forms.DataGridView()
        Me.Department = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Count = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.HeaderPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDDlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOfficers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIncidents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicApparatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSCBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCheckInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCheckEquipment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDownloadUpdates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTechSupport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExpressText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCurrentAlarmsRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCurrentAlarmsGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidenTotalsPieChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentPercentagePieChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentCountByMonthChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentCountByYearChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MutualAidDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeaderPictureBox
        '
        Me.HeaderPictureBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPictureBox.Image = Global.Data_Demon.My.Resources.Resources.banner
        Me.HeaderPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPictureBox.Name = "HeaderPictureBox"
        Me.HeaderPictureBox.Size = New System.Drawing.Size(1400, 50)
        Me.HeaderPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HeaderPictureBox.TabIndex = 0
        Me.HeaderPictureBox.TabStop = False
        '
        'picDDlogo
        '
        Me.picDDlogo.Image = Global.Data_Demon.My.Resources.Resources.datademon
        Me.picDDlogo.Location = New System.Drawing.Point(1240, 60)
        Me.picDDlogo.Name = "picDDlogo"
        Me.picDDlogo.Size = New System.Drawing.Size(140, 110)
        Me.picDDlogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDDlogo.TabIndex = 1
        Me.picDDlogo.TabStop = False
        '
        'lblWelcome
        '
        Me.lblWelcome.AutoSize = True
        Me.lblWelcome.BackColor = System.Drawing.Color.Transparent
        Me.lblWelcome.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWelcome.ForeColor = System.Drawing.Color.White
        Me.lblWelcome.Location = New System.Drawing.Point(1180, 190)
        Me.lblWelcome.Name = "lblWelcome"
        Me.lblWelcome.TabIndex = 2
        Me.lblWelcome.Text = "Welcome"
        '
        'lblCurrentUser
        '
        Me.lblCurrentUser.AutoSize = True
        Me.lblCurrentUser.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentUser.ForeColor = System.Drawing.Color.White
        Me.lblCurrentUser.Location = New System.Drawing.Point(1300, 190)
        Me.lblCurrentUser.Name = "lblCurrentUser"
        Me.lblCurrentUser.TabIndex = 3
        Me.lblCurrentUser.Text = ""
        '
        'lblCurrentStation
        '
        Me.lblCurrentStation.AutoSize = True
        Me.lblCurrentStation.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentStation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentStation.ForeColor = System.Drawing.Color.White
        Me.lblCurrentStation.Location = New System.Drawing.Point(1180, 215)
        Me.lblCurrentStation.Name = "lblCurrentStation"
        Me.lblCurrentStation.TabIndex = 4
        Me.lblCurrentStation.Text = ""
        '
        'lblLicensed
        '
        Me.lblLicensed.AutoSize = True
        Me.lblLicensed.BackColor = System.Drawing.Color.Transparent
        Me.lblLicensed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicensed.ForeColor = System.Drawing.Color.White
        Me.lblLicensed.Location = New System.Drawing.Point(1180, 240)
        Me.lblLicensed.Name = "lblLicensed"
        Me.lblLicensed.TabIndex = 5
        Me.lblLicensed.Text = "Licensed to:"
        '
        'PicStation
        '
        Me.PicStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStation.Image = Global.Data_Demon.My.Resources.Resources.firestation
        Me.PicStation.Location = New System.Drawing.Point(30, 60)
        Me.PicStation.Name = "PicStation"
        Me.PicStation.Size = New System.Drawing.Size(45, 40)
        Me.PicStation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicStation.TabIndex = 6
        Me.PicStation.TabStop = False
        '
        'lblStation
        '
        Me.lblStation.AutoSize = True
        Me.lblStation.BackColor = System.Drawing.Color.Transparent
        Me.lblStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStation.ForeColor = System.Drawing.Color.White
        Me.lblStation.Location = New System.Drawing.Point(30, 104)
        Me.lblStation.Name = "lblStation"
        Me.lblStation.TabIndex = 7
        Me.lblStation.Text = "Station"
        '
        'PicMembers
        '
        Me.PicMembers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMembers.Image = Global.Data_Demon.My.Resources.Resources.helmet
        Me.PicMembers.Location = New System.Drawing.Point(130, 60)
        Me.PicMembers.Name = "PicMembers"
        Me.PicMembers.Size = New System.Drawing.Size(45, 40)
        Me.PicMembers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMembers.TabIndex = 8
        Me.PicMembers.TabStop = False
        '
        'lblMembers
        '
        Me.lblMembers.AutoSize = True
        Me.lblMembers.BackColor = System.Drawing.Color.Transparent
        Me.lblMembers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMembers.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMembers.ForeColor = System.Drawing.Color.White
        Me.lblMembers.Location = New System.Drawing.Point(124, 104)
        Me.lblMembers.Name = "lblMembers"
        Me.lblMembers.TabIndex = 9
        Me.lblMembers.Text = "Members"
        '
        'PicUsers
        '
        Me.PicUsers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicUsers.Image = Global.Data_Demon.My.Resources.Resources.Users
        Me.PicUsers.Location = New System.Drawing.Point(30, 145)
        Me.PicUsers.Name = "PicUsers"
        Me.PicUsers.Size = New System.Drawing.Size(45, 40)
        Me.PicUsers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicUsers.TabIndex = 10
        Me.PicUsers.TabStop = False
        '
        'lblUsers
        '
        Me.lblUsers.AutoSize = True
        Me.lblUsers.BackColor = System.Drawing.Color.Transparent
        Me.lblUsers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUsers.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsers.ForeColor = System.Drawing.Color.White
        Me.lblUsers.Location = New System.Drawing.Point(36, 189)
        Me.lblUsers.Name = "lblUsers"
        Me.lblUsers.TabIndex = 11
        Me.lblUsers.Text = "Users"
        '
        'PicOfficers
        '
        Me.PicOfficers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOfficers.Image = Global.Data_Demon.My.Resources.Resources.officerBugles
        Me.PicOfficers.Location = New System.Drawing.Point(130, 145)
        Me.PicOfficers.Name = "PicOfficers"
        Me.PicOfficers.Size = New System.Drawing.Size(45, 40)
        Me.PicOfficers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicOfficers.TabIndex = 12
        Me.PicOfficers.TabStop = False
        '
        'lblOfficers
        '
        Me.lblOfficers.AutoSize = True
        Me.lblOfficers.BackColor = System.Drawing.Color.Transparent
        Me.lblOfficers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOfficers.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfficers.ForeColor = System.Drawing.Color.White
        Me.lblOfficers.Location = New System.Drawing.Point(127, 189)
        Me.lblOfficers.Name = "lblOfficers"
        Me.lblOfficers.TabIndex = 13
        Me.lblOfficers.Text = "Officers"
        '
        'PicCalendar
        '
        Me.PicCalendar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCalendar.Image = Global.Data_Demon.My.Resources.Resources.Calendar2
        Me.PicCalendar.Location = New System.Drawing.Point(30, 230)
        Me.PicCalendar.Name = "PicCalendar"
        Me.PicCalendar.Size = New System.Drawing.Size(45, 40)
        Me.PicCalendar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCalendar.TabIndex = 14
        Me.PicCalendar.TabStop = False
        '
        'lblCalendar
        '
        Me.lblCalendar.AutoSize = True
        Me.lblCalendar.BackColor = System.Drawing.Color.Transparent
        Me.lblCalendar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCalendar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar.ForeColor = System.Drawing.Color.White
        Me.lblCalendar.Location = New System.Drawing.Point(24, 274)
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.TabIndex = 15
        Me.lblCalendar.Text = "Calendar"
        '
        'PicAttendance
        '
        Me.PicAttendance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAttendance.Image = Global.Data_Demon.My.Resources.Resources.clipboard
        Me.PicAttendance.Location = New System.Drawing.Point(130, 230)
        Me.PicAttendance.Name = "PicAttendance"
        Me.PicAttendance.Size = New System.Drawing.Size(45, 40)
        Me.PicAttendance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAttendance.TabIndex = 16
        Me.PicAttendance.TabStop = False
        '
        'lblAttendance
        '
        Me.lblAttendance.AutoSize = True
        Me.lblAttendance.BackColor = System.Drawing.Color.Transparent
        Me.lblAttendance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAttendance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttendance.ForeColor = System.Drawing.Color.White
        Me.lblAttendance.Location = New System.Drawing.Point(115, 274)
        Me.lblAttendance.Name = "lblAttendance"
        Me.lblAttendance.TabIndex = 17
        Me.lblAttendance.Text = "Attendance"
        '
        'PicIncidents
        '
        Me.PicIncidents.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIncidents.Image = Global.Data_Demon.My.Resources.Resources.fire
        Me.PicIncidents.Location = New System.Drawing.Point(30, 315)
        Me.PicIncidents.Name = "PicIncidents"
        Me.PicIncidents.Size = New System.Drawing.Size(45, 40)
        Me.PicIncidents.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicIncidents.TabIndex = 18
        Me.PicIncidents.TabStop = False
        '
        'lblIncidents
        '
        Me.lblIncidents.AutoSize = True
        Me.lblIncidents.BackColor = System.Drawing.Color.Transparent
        Me.lblIncidents.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIncidents.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncidents.ForeColor = System.Drawing.Color.White
        Me.lblIncidents.Location = New System.Drawing.Point(22, 359)
        Me.lblIncidents.Name = "lblIncidents"
        Me.lblIncidents.TabIndex = 19
        Me.lblIncidents.Text = "Incidents"
        '
        'PicApparatus
        '
        Me.PicApparatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicApparatus.Image = Global.Data_Demon.My.Resources.Resources.firetruck
        Me.PicApparatus.Location = New System.Drawing.Point(130, 315)
        Me.PicApparatus.Name = "PicApparatus"
        Me.PicApparatus.Size = New System.Drawing.Size(45, 40)
        Me.PicApparatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicApparatus.TabIndex = 20
        Me.PicApparatus.TabStop = False
        '
        'lblApparatus
        '
        Me.lblApparatus.AutoSize = True
        Me.lblApparatus.BackColor = System.Drawing.Color.Transparent
        Me.lblApparatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblApparatus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApparatus.ForeColor = System.Drawing.Color.White
        Me.lblApparatus.Location = New System.Drawing.Point(118, 359)
        Me.lblApparatus.Name = "lblApparatus"
        Me.lblApparatus.TabIndex = 21
        Me.lblApparatus.Text = "Apparatus"
        '
        'PicInventory
        '
        Me.PicInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicInventory.Image = Global.Data_Demon.My.Resources.Resources.inventory
        Me.PicInventory.Location = New System.Drawing.Point(30, 400)
        Me.PicInventory.Name = "PicInventory"
        Me.PicInventory.Size = New System.Drawing.Size(45, 40)
        Me.PicInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicInventory.TabIndex = 22
        Me.PicInventory.TabStop = False
        '
        'lblInventory
        '
        Me.lblInventory.AutoSize = True
        Me.lblInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInventory.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInventory.ForeColor = System.Drawing.Color.White
        Me.lblInventory.Location = New System.Drawing.Point(22, 444)
        Me.lblInventory.Name = "lblInventory"
        Me.lblInventory.TabIndex = 23
        Me.lblInventory.Text = "Inventory"
        '
        'PicMaintenance
        '
        Me.PicMaintenance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMaintenance.Image = Global.Data_Demon.My.Resources.Resources.Maintenance
        Me.PicMaintenance.Location = New System.Drawing.Point(130, 400)
        Me.PicMaintenance.Name = "PicMaintenance"
        Me.PicMaintenance.Size = New System.Drawing.Size(45, 40)
        Me.PicMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMaintenance.TabIndex = 24
        Me.PicMaintenance.TabStop = False
        '
        'lblMaintenance
        '
        Me.lblMaintenance.AutoSize = True
        Me.lblMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintenance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMaintenance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintenance.ForeColor = System.Drawing.Color.White
        Me.lblMaintenance.Location = New System.Drawing.Point(110, 444)
        Me.lblMaintenance.Name = "lblMaintenance"
        Me.lblMaintenance.TabIndex = 25
        Me.lblMaintenance.Text = "Maintenance"
        '
        'PicSCBA
        '
        Me.PicSCBA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSCBA.Image = Global.Data_Demon.My.Resources.Resources.scba
        Me.PicSCBA.Location = New System.Drawing.Point(30, 485)
        Me.PicSCBA.Name = "PicSCBA"
        Me.PicSCBA.Size = New System.Drawing.Size(45, 40)
        Me.PicSCBA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSCBA.TabIndex = 26
        Me.PicSCBA.TabStop = False
        '
        'lblSCBA
        '
        Me.lblSCBA.AutoSize = True
        Me.lblSCBA.BackColor = System.Drawing.Color.Transparent
        Me.lblSCBA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSCBA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSCBA.ForeColor = System.Drawing.Color.White
        Me.lblSCBA.Location = New System.Drawing.Point(37, 529)
        Me.lblSCBA.Name = "lblSCBA"
        Me.lblSCBA.TabIndex = 27
        Me.lblSCBA.Text = "SCBA"
        '
        'PicReports
        '
        Me.PicReports.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReports.Image = Global.Data_Demon.My.Resources.Resources.report
        Me.PicReports.Location = New System.Drawing.Point(130, 485)
        Me.PicReports.Name = "PicReports"
        Me.PicReports.Size = New System.Drawing.Size(45, 40)
        Me.PicReports.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicReports.TabIndex = 28
        Me.PicReports.TabStop = False
        '
        'lblReports
        '
        Me.lblReports.AutoSize = True
        Me.lblReports.BackColor = System.Drawing.Color.Transparent
        Me.lblReports.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReports.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReports.ForeColor = System.Drawing.Color.White
        Me.lblReports.Location = New System.Drawing.Point(128, 529)
        Me.lblReports.Name = "lblReports"
        Me.lblReports.TabIndex = 29
        Me.lblReports.Text = "Reports"
        '
        'PicCheckInventory
        '
        Me.PicCheckInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCheckInventory.Image = Global.Data_Demon.My.Resources.Resources.Scanner_Icon
        Me.PicCheckInventory.Location = New System.Drawing.Point(30, 570)
        Me.PicCheckInventory.Name = "PicCheckInventory"
        Me.PicCheckInventory.Size = New System.Drawing.Size(45, 40)
        Me.PicCheckInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCheckInventory.TabIndex = 30
        Me.PicCheckInventory.TabStop = False
        '
        'lblCheckInventory
        '
        Me.lblCheckInventory.AutoSize = True
        Me.lblCheckInventory.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCheckInventory.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckInventory.ForeColor = System.Drawing.Color.White
        Me.lblCheckInventory.Location = New System.Drawing.Point(5, 614)
        Me.lblCheckInventory.Name = "lblCheckInventory"
        Me.lblCheckInventory.TabIndex = 31
        Me.lblCheckInventory.Text = "Check Inventory"
        '
        'PicCheckEquipment
        '
        Me.PicCheckEquipment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCheckEquipment.Image = Global.Data_Demon.My.Resources.Resources.Green_Checkmark2
        Me.PicCheckEquipment.Location = New System.Drawing.Point(130, 570)
        Me.PicCheckEquipment.Name = "PicCheckEquipment"
        Me.PicCheckEquipment.Size = New System.Drawing.Size(45, 40)
        Me.PicCheckEquipment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCheckEquipment.TabIndex = 32
        Me.PicCheckEquipment.TabStop = False
        '
        'lblCheckEquipment
        '
        Me.lblCheckEquipment.AutoSize = True
        Me.lblCheckEquipment.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckEquipment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCheckEquipment.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckEquipment.ForeColor = System.Drawing.Color.White
        Me.lblCheckEquipment.Location = New System.Drawing.Point(110, 614)
        Me.lblCheckEquipment.Name = "lblCheckEquipment"
        Me.lblCheckEquipment.TabIndex = 33
        Me.lblCheckEquipment.Text = "Check Equipment"
        '
        'PicContacts
        '
        Me.PicContacts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicContacts.Image = Global.Data_Demon.My.Resources.Resources.Rolodex
        Me.PicContacts.Location = New System.Drawing.Point(30, 655)
        Me.PicContacts.Name = "PicContacts"
        Me.PicContacts.Size = New System.Drawing.Size(45, 40)
        Me.PicContacts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicContacts.TabIndex = 34
        Me.PicContacts.TabStop = False
        '
        'lblContacts
        '
        Me.lblContacts.AutoSize = True
        Me.lblContacts.BackColor = System.Drawing.Color.Transparent
        Me.lblContacts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblContacts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContacts.ForeColor = System.Drawing.Color.White
        Me.lblContacts.Location = New System.Drawing.Point(30, 700)
        Me.lblContacts.Name = "lblContacts"
        Me.lblContacts.TabIndex = 35
        Me.lblContacts.Text = "Contacts"
        '
        'PicDownloadUpdates
        '
        Me.PicDownloadUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDownloadUpdates.Image = Global.Data_Demon.My.Resources.Resources.Import
        Me.PicDownloadUpdates.Location = New System.Drawing.Point(130, 655)
        Me.PicDownloadUpdates.Name = "PicDownloadUpdates"
        Me.PicDownloadUpdates.Size = New System.Drawing.Size(45, 40)
        Me.PicDownloadUpdates.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDownloadUpdates.TabIndex = 36
        Me.PicDownloadUpdates.TabStop = False
        '
        'lblDownloadUpdates
        '
        Me.lblDownloadUpdates.AutoSize = True
        Me.lblDownloadUpdates.BackColor = System.Drawing.Color.Transparent
        Me.lblDownloadUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDownloadUpdates.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadUpdates.ForeColor = System.Drawing.Color.White
        Me.lblDownloadUpdates.Location = New System.Drawing.Point(110, 700)
        Me.lblDownloadUpdates.Name = "lblDownloadUpdates"
        Me.lblDownloadUpdates.TabIndex = 37
        Me.lblDownloadUpdates.Text = "Download Updates"
        '
        'PicSearch
        '
        Me.PicSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSearch.Image = Global.Data_Demon.My.Resources.Resources.search
        Me.PicSearch.Location = New System.Drawing.Point(30, 745)
        Me.PicSearch.Name = "PicSearch"
        Me.PicSearch.Size = New System.Drawing.Size(45, 40)
        Me.PicSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSearch.TabIndex = 38
        Me.PicSearch.TabStop = False
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.ForeColor = System.Drawing.Color.White
        Me.lblSearch.Location = New System.Drawing.Point(30, 785)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.TabIndex = 39
        Me.lblSearch.Text = "Search"
        '
        'PicLogs
        '
        Me.PicLogs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLogs.Image = Global.Data_Demon.My.Resources.Resources.GasPump
        Me.PicLogs.Location = New System.Drawing.Point(130, 742)
        Me.PicLogs.Name = "PicLogs"
        Me.PicLogs.Size = New System.Drawing.Size(45, 40)
        Me.PicLogs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLogs.TabIndex = 40
        Me.PicLogs.TabStop = False
        '
        'lblLogs
        '
        Me.lblLogs.AutoSize = True
        Me.lblLogs.BackColor = System.Drawing.Color.Transparent
        Me.lblLogs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLogs.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogs.ForeColor = System.Drawing.Color.White
        Me.lblLogs.Location = New System.Drawing.Point(140, 785)
        Me.lblLogs.Name = "lblLogs"
        Me.lblLogs.TabIndex = 41
        Me.lblLogs.Text = "Logs"
        '
        'picTechSupport
        '
        Me.picTechSupport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTechSupport.Image = Global.Data_Demon.My.Resources.Resources.techsupport
        Me.picTechSupport.Location = New System.Drawing.Point(1250, 480)
        Me.picTechSupport.Name = "picTechSupport"
        Me.picTechSupport.Size = New System.Drawing.Size(45, 40)
        Me.picTechSupport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTechSupport.TabIndex = 42
        Me.picTechSupport.TabStop = False
        '
        'lblTechupport
        '
        Me.lblTechupport.AutoSize = True
        Me.lblTechupport.BackColor = System.Drawing.Color.Transparent
        Me.lblTechupport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTechupport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTechupport.ForeColor = System.Drawing.Color.White
        Me.lblTechupport.Location = New System.Drawing.Point(1235, 524)
        Me.lblTechupport.Name = "lblTechupport"
        Me.lblTechupport.TabIndex = 43
        Me.lblTechupport.Text = "Tech Support"
        '
        'PicExpressText
        '
        Me.PicExpressText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicExpressText.Image = Global.Data_Demon.My.Resources.Resources.cellphone
        Me.PicExpressText.Location = New System.Drawing.Point(1330, 480)
        Me.PicExpressText.Name = "PicExpressText"
        Me.PicExpressText.Size = New System.Drawing.Size(45, 40)
        Me.PicExpressText.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicExpressText.TabIndex = 64
        Me.PicExpressText.TabStop = False
        Me.PicExpressText.Visible = False
        '
        'lblExpressText
        '
        Me.lblExpressText.AutoSize = True
        Me.lblExpressText.BackColor = System.Drawing.Color.Transparent
        Me.lblExpressText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExpressText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpressText.ForeColor = System.Drawing.Color.White
        Me.lblExpressText.Location = New System.Drawing.Point(1312, 524)
        Me.lblExpressText.Name = "lblExpressText"
        Me.lblExpressText.TabIndex = 65
        Me.lblExpressText.Text = "Express Text"
        Me.lblExpressText.Visible = False
        '
        'PicCurrentAlarmsRed
        '
        Me.PicCurrentAlarmsRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCurrentAlarmsRed.Visible = False
        Me.PicCurrentAlarmsRed.Image = Global.Data_Demon.My.Resources.Resources.RedAlarmBell
        Me.PicCurrentAlarmsRed.Location = New System.Drawing.Point(1252, 300)
        Me.PicCurrentAlarmsRed.Name = "PicCurrentAlarmsRed"
        Me.PicCurrentAlarmsRed.Size = New System.Drawing.Size(45, 40)
        Me.PicCurrentAlarmsRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCurrentAlarmsRed.TabIndex = 44
        Me.PicCurrentAlarmsRed.TabStop = False
        '
        'PicCurrentAlarmsGreen
        '
        Me.PicCurrentAlarmsGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCurrentAlarmsGreen.Image = Global.Data_Demon.My.Resources.Resources.GreenAlarmBell_
        Me.PicCurrentAlarmsGreen.Location = New System.Drawing.Point(1252, 300)
        Me.PicCurrentAlarmsGreen.Name = "PicCurrentAlarmsGreen"
        Me.PicCurrentAlarmsGreen.Size = New System.Drawing.Size(45, 40)
        Me.PicCurrentAlarmsGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCurrentAlarmsGreen.TabIndex = 45
        Me.PicCurrentAlarmsGreen.TabStop = False
        '
        'lblCurrentAlarms
        '
        Me.lblCurrentAlarms.AutoSize = True
        Me.lblCurrentAlarms.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentAlarms.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentAlarms.ForeColor = System.Drawing.Color.White
        Me.lblCurrentAlarms.Location = New System.Drawing.Point(1225, 344)
        Me.lblCurrentAlarms.Name = "lblCurrentAlarms"
        Me.lblCurrentAlarms.TabIndex = 46
        Me.lblCurrentAlarms.Text = "Current Alerts"
        '
        'RefreshAlertsButton
        '
        Me.RefreshAlertsButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshAlertsButton.Location = New System.Drawing.Point(1230, 368)
        Me.RefreshAlertsButton.Name = "RefreshAlertsButton"
        Me.RefreshAlertsButton.Size = New System.Drawing.Size(90, 26)
        Me.RefreshAlertsButton.TabIndex = 47
        Me.RefreshAlertsButton.Text = "Refresh"
        Me.RefreshAlertsButton.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.White
        Me.lblMessage.Location = New System.Drawing.Point(1180, 580)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.TabIndex = 48
        Me.lblMessage.Text = "Messages"
        '
        'MessageTextBox
        '
        Me.MessageTextBox.BackColor = System.Drawing.Color.White
        Me.MessageTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageTextBox.Location = New System.Drawing.Point(1180, 602)
        Me.MessageTextBox.Multiline = True
        Me.MessageTextBox.Name = "MessageTextBox"
        Me.MessageTextBox.ReadOnly = True
        Me.MessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MessageTextBox.Size = New System.Drawing.Size(210, 160)
        Me.MessageTextBox.TabIndex = 49
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1180, 770)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(210, 20)
        Me.TextBox1.TabIndex = 50
        Me.TextBox1.Visible = False
        '
        'lblIncidentYear
        '
        Me.lblIncidentYear.AutoSize = True
        Me.lblIncidentYear.BackColor = System.Drawing.Color.Transparent
        Me.lblIncidentYear.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncidentYear.ForeColor = System.Drawing.Color.White
        Me.lblIncidentYear.Location = New System.Drawing.Point(440, 64)
        Me.lblIncidentYear.Name = "lblIncidentYear"
        Me.lblIncidentYear.TabIndex = 51
        Me.lblIncidentYear.Text = ""
        '
        'PreviousYearButton
        '
        Me.PreviousYearButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousYearButton.Location = New System.Drawing.Point(540, 60)
        Me.PreviousYearButton.Name = "PreviousYearButton"
        Me.PreviousYearButton.Size = New System.Drawing.Size(110, 28)
        Me.PreviousYearButton.TabIndex = 52
        Me.PreviousYearButton.Text = "< Previous Year"
        Me.PreviousYearButton.UseVisualStyleBackColor = True
        '
        'NextYearButton
        '
        Me.NextYearButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextYearButton.Location = New System.Drawing.Point(660, 60)
        Me.NextYearButton.Name = "NextYearButton"
        Me.NextYearButton.Size = New System.Drawing.Size(110, 28)
        Me.NextYearButton.TabIndex = 53
        Me.NextYearButton.Text = "Next Year >"
        Me.NextYearButton.UseVisualStyleBackColor = True
        '
        'RefreshChartsButton
        '
        Me.RefreshChartsButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshChartsButton.Location = New System.Drawing.Point(780, 60)
        Me.RefreshChartsButton.Name = "RefreshChartsButton"
        Me.RefreshChartsButton.Size = New System.Drawing.Size(110, 28)
        Me.RefreshChartsButton.TabIndex = 54
        Me.RefreshChartsButton.Text = "Refresh Charts"
        Me.RefreshChartsButton.UseVisualStyleBackColor = True
        '
        'IncidenTotalsPieChart
        '
        Me.IncidenTotalsPieChart.BackColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        Me.IncidenTotalsPieChart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.IncidenTotalsPieChart.Legends.Add(Legend1)
        Me.IncidenTotalsPieChart.Location = New System.Drawing.Point(320, 95)
        Me.IncidenTotalsPieChart.Name = "IncidenTotalsPieChart"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.IncidenTotalsPieChart.Series.Add(Series1)
        Me.IncidenTotalsPieChart.Size = New System.Drawing.Size(420, 300)
        Me.IncidenTotalsPieChart.TabIndex = 55
        Title1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Total Number of Incidents"
        Me.IncidenTotalsPieChart.Titles.Add(Title1)
        '
        'IncidentPercentagePieChart
        '
        Me.IncidentPercentagePieChart.BackColor = System.Drawing.Color.White
        ChartArea2.Name = "ChartArea1"
        Me.IncidentPercentagePieChart.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.IncidentPercentagePieChart.Legends.Add(Legend2)
        Me.IncidentPercentagePieChart.Location = New System.Drawing.Point(750, 95)
        Me.IncidentPercentagePieChart.Name = "IncidentPercentagePieChart"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.IncidentPercentagePieChart.Series.Add(Series2)
        Me.IncidentPercentagePieChart.Size = New System.Drawing.Size(420, 300)
        Me.IncidentPercentagePieChart.TabIndex = 56
        Title2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title1"
        Title2.Text = "Incident Percentages by Type"
        Me.IncidentPercentagePieChart.Titles.Add(Title2)
        '
        'IncidentCountByMonthChart
        '
        Me.IncidentCountByMonthChart.BackColor = System.Drawing.Color.White
        ChartArea3.Name = "ChartArea1"
        Me.IncidentCountByMonthChart.ChartAreas.Add(ChartArea3)
        Me.IncidentCountByMonthChart.Location = New System.Drawing.Point(320, 405)
        Me.IncidentCountByMonthChart.Name = "IncidentCountByMonthChart"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Series3.Color = System.Drawing.Color.SteelBlue
        Series3.IsValueShownAsLabel = True
        Series3.Name = "Series1"
        Me.IncidentCountByMonthChart.Series.Add(Series3)
        Me.IncidentCountByMonthChart.Size = New System.Drawing.Size(520, 260)
        Me.IncidentCountByMonthChart.TabIndex = 57
        Title3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.Text = "Incidents by Month"
        Me.IncidentCountByMonthChart.Titles.Add(Title3)
        '
        'IncidentCountByYearChart
        '
        Me.IncidentCountByYearChart.BackColor = System.Drawing.Color.White
        ChartArea4.Name = "ChartArea1"
        Me.IncidentCountByYearChart.ChartAreas.Add(ChartArea4)
        Me.IncidentCountByYearChart.Location = New System.Drawing.Point(320, 675)
        Me.IncidentCountByYearChart.Name = "IncidentCountByYearChart"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Series4.Color = System.Drawing.Color.SteelBlue
        Series4.IsValueShownAsLabel = True
        Series4.Name = "Series1"
        Me.IncidentCountByYearChart.Series.Add(Series4)
        Me.IncidentCountByYearChart.Size = New System.Drawing.Size(850, 210)
        Me.IncidentCountByYearChart.TabIndex = 58
        Title4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.Text = "Incidents by Year"
        Me.IncidentCountByYearChart.Titles.Add(Title4)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.MutualAidDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(850, 405)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(320, 260)
        Me.Panel1.TabIndex = 59
        '
        'MutualAidDataGridView
        '
        Me.MutualAidDataGridView.AllowUserToAddRows = False
        Me.MutualAidDataGridView.AllowUserToDeleteRows = False
        Me.MutualAidDataGridView.AllowUserToResizeRows = False
        Me.MutualAidDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MutualAidDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MutualAidDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MutualAidDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Department, Me.Count})
        Me.MutualAidDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MutualAidDataGridView.Location = New System.Drawing.Point(2, 2)
        Me.MutualAidDataGridView.Name = "MutualAidDataGridView"
        Me.MutualAidDataGridView.ReadOnly = True
        Me.MutualAidDataGridView.RowHeadersVisible = False
        Me.MutualAidDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MutualAidDataGridView.Size = New System.Drawing.Size(316, 256)
        Me.MutualAidDataGridView.TabIndex = 60
        '
        'Department
        '
        Me.Department.FillWeight = 75.0!
        Me.Department.HeaderText = "Mutual Aid Given"
        Me.Department.Name = "Department"
        Me.Department.ReadOnly = True
        '
        'Count
        '
        Me.Count.FillWeight = 25.0!
        Me.Count.HeaderText = "Count"
        Me.Count.Name = "Count"
        Me.Count.ReadOnly = True
        '
        'tmrInactive
        '
        Me.tmrInactive.Interval = 60000
        '
        'NotifyIconUpdateAvailable
        '
        Me.NotifyIconUpdateAvailable.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIconUpdateAvailable.BalloonTipText = "A Data Demon update is available. Click here to download it."
        Me.NotifyIconUpdateAvailable.BalloonTipTitle = "Data Demon Update"
        Me.NotifyIconUpdateAvailable.Icon = CType(resources.GetObject("NotifyIconUpdateAvailable.Icon"), System.Drawing.Icon)
        Me.NotifyIconUpdateAvailable.Text = "Data Demon update available"
        '
        'CheckAlarmsTimer
        '
        Me.CheckAlarmsTimer.Interval = 3600000
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(320, 892)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(850, 18)
        Me.ProgressBar1.TabIndex = 61
        Me.ProgressBar1.Visible = False
        '
        'ProgressBarTimer
        '
        Me.ProgressBarTimer.Interval = 100
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.AutoSize = True
        Me.lblSoftwareVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblSoftwareVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSoftwareVersion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftwareVersion.ForeColor = System.Drawing.Color.White
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(12, 890)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.TabIndex = 62
        Me.lblSoftwareVersion.Text = "Version"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.Color.White
        Me.lblCopyright.Location = New System.Drawing.Point(12, 912)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TabIndex = 63
        Me.lblCopyright.Text = "Copyright"
        '
        'frmMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1400, 940)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.IncidenTotalsPieChart)
        Me.Controls.Add(Me.IncidentPercentagePieChart)
        Me.Controls.Add(Me.IncidentCountByMonthChart)
        Me.Controls.Add(Me.IncidentCountByYearChart)
        Me.Controls.Add(Me.RefreshChartsButton)
        Me.Controls.Add(Me.NextYearButton)
        Me.Controls.Add(Me.PreviousYearButton)
        Me.Controls.Add(Me.lblIncidentYear)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MessageTextBox)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.RefreshAlertsButton)
        Me.Controls.Add(Me.lblCurrentAlarms)
        Me.Controls.Add(Me.PicCurrentAlarmsGreen)
        Me.Controls.Add(Me.PicCurrentAlarmsRed)
        Me.Controls.Add(Me.lblStation)
        Me.Controls.Add(Me.PicStation)
        Me.Controls.Add(Me.lblMembers)
        Me.Controls.Add(Me.PicMembers)
        Me.Controls.Add(Me.lblUsers)
        Me.Controls.Add(Me.PicUsers)
        Me.Controls.Add(Me.lblOfficers)
        Me.Controls.Add(Me.PicOfficers)
        Me.Controls.Add(Me.lblCalendar)
        Me.Controls.Add(Me.PicCalendar)
        Me.Controls.Add(Me.lblAttendance)
        Me.Controls.Add(Me.PicAttendance)
        Me.Controls.Add(Me.lblIncidents)
        Me.Controls.Add(Me.PicIncidents)
        Me.Controls.Add(Me.lblApparatus)
        Me.Controls.Add(Me.PicApparatus)
        Me.Controls.Add(Me.lblInventory)
        Me.Controls.Add(Me.PicInventory)
        Me.Controls.Add(Me.lblMaintenance)
        Me.Controls.Add(Me.PicMaintenance)
        Me.Controls.Add(Me.lblSCBA)
        Me.Controls.Add(Me.PicSCBA)
        Me.Controls.Add(Me.lblReports)
        Me.Controls.Add(Me.PicReports)
        Me.Controls.Add(Me.lblCheckInventory)
        Me.Controls.Add(Me.PicCheckInventory)
        Me.Controls.Add(Me.lblCheckEquipment)
        Me.Controls.Add(Me.PicCheckEquipment)
        Me.Controls.Add(Me.lblContacts)
        Me.Controls.Add(Me.PicContacts)
        Me.Controls.Add(Me.lblDownloadUpdates)
        Me.Controls.Add(Me.PicDownloadUpdates)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.PicSearch)
        Me.Controls.Add(Me.lblLogs)
        Me.Controls.Add(Me.PicLogs)
        Me.Controls.Add(Me.lblTechupport)
        Me.Controls.Add(Me.picTechSupport)
        Me.Controls.Add(Me.lblExpressText)
        Me.Controls.Add(Me.PicExpressText)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblSoftwareVersion)
        Me.Controls.Add(Me.lblLicensed)
        Me.Controls.Add(Me.lblCurrentStation)
        Me.Controls.Add(Me.lblCurrentUser)
        Me.Controls.Add(Me.lblWelcome)
        Me.Controls.Add(Me.picDDlogo)
        Me.Controls.Add(Me.HeaderPictureBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Demon - Main Menu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.HeaderPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDDlogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOfficers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIncidents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicApparatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSCBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCheckInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCheckEquipment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDownloadUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTechSupport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExpressText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCurrentAlarmsRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCurrentAlarmsGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidenTotalsPieChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentPercentagePieChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentCountByMonthChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentCountByYearChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MutualAidDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents HeaderPictureBox As PictureBox
    Friend WithEvents picDDlogo As PictureBox
    Friend WithEvents lblWelcome As Label
    Friend WithEvents lblCurrentUser As Label
    Friend WithEvents lblLicensed As Label
    Friend WithEvents lblCurrentStation As Label
    Friend WithEvents picTechSupport As PictureBox
    Friend WithEvents lblTechupport As Label
    Friend WithEvents PicExpressText As PictureBox
    Friend WithEvents lblExpressText As Label
    Friend WithEvents lblStation As Label
    Friend WithEvents PicStation As PictureBox
    Friend WithEvents lblMembers As Label
    Friend WithEvents PicMembers As PictureBox
    Friend WithEvents lblUsers As Label
    Friend WithEvents PicUsers As PictureBox
    Friend WithEvents lblCalendar As Label
    Friend WithEvents PicCalendar As PictureBox
    Friend WithEvents lblAttendance As Label
    Friend WithEvents PicAttendance As PictureBox
    Friend WithEvents lblApparatus As Label
    Friend WithEvents PicApparatus As PictureBox
    Friend WithEvents lblIncidents As Label
    Friend WithEvents PicIncidents As PictureBox
    Friend WithEvents lblOfficers As Label
    Friend WithEvents PicOfficers As PictureBox
    Friend WithEvents lblMaintenance As Label
    Friend WithEvents PicMaintenance As PictureBox
    Friend WithEvents lblInventory As Label
    Friend WithEvents PicInventory As PictureBox
    Friend WithEvents lblSCBA As Label
    Friend WithEvents PicSCBA As PictureBox
    Friend WithEvents lblReports As Label
    Friend WithEvents PicReports As PictureBox
    Friend WithEvents lblDownloadUpdates As Label
    Friend WithEvents PicDownloadUpdates As PictureBox
    Friend WithEvents lblCheckInventory As Label
    Friend WithEvents PicCheckInventory As PictureBox
    Friend WithEvents lblSoftwareVersion As Label
    Friend WithEvents lblCopyright As Label
    Friend WithEvents lblCheckEquipment As Label
    Friend WithEvents PicCheckEquipment As PictureBox
    Friend WithEvents lblContacts As Label
    Friend WithEvents PicContacts As PictureBox
    Friend WithEvents tmrInactive As Timer
    Friend WithEvents NotifyIconUpdateAvailable As NotifyIcon
    Friend WithEvents lblCurrentAlarms As Label
End Class
