Partial Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIxnoto_Importer))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.IncidentListBox = New System.Windows.Forms.ListBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.FireStationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.popPortNumber = New System.Windows.Forms.NumericUpDown()
        Me.PopHostTextBox = New System.Windows.Forms.TextBox()
        Me.AcceptEmailFromTextBox = New System.Windows.Forms.TextBox()
        Me.SubjectLineFilterTextBox = New System.Windows.Forms.TextBox()
        Me.EmsIDTextBox = New System.Windows.Forms.TextBox()
        Me.EmsApparatusTextBox = New System.Windows.Forms.TextBox()
        Me.EmsOffset = New System.Windows.Forms.NumericUpDown()
        Me.FireIDTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FireApparatusTextBox = New System.Windows.Forms.TextBox()
        Me.FireOffset = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ParseIncidentButton = New System.Windows.Forms.Button()
        Me.InboxCountTextBox = New System.Windows.Forms.TextBox()
        Me.UnknowSenderCountTextBox = New System.Windows.Forms.TextBox()
        Me.GetMailButton = New System.Windows.Forms.Button()
        Me.NumberOfProcessedTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FromTextBox2 = New System.Windows.Forms.TextBox()
        Me.SubjectLineFilterTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PasswordTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UserextBox2 = New System.Windows.Forms.TextBox()
        Me.PortNumber2 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PopServerNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.EmsIdTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EmsOffset1 = New System.Windows.Forms.NumericUpDown()
        Me.EmsApparatusTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FireIDTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FireApparatusTextBox1 = New System.Windows.Forms.TextBox()
        Me.FireOffset1 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.RawIncidentListBox = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FireStationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmsOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FireOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PortNumber2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmsOffset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FireOffset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(583, 270)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(120, 16)
        Label14.TabIndex = 131
        Label14.Text = "Fire Apparatus List:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(778, 232)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(71, 16)
        Label15.TabIndex = 129
        Label15.Text = "Fire offset:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(583, 426)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(123, 16)
        Label10.TabIndex = 149
        Label10.Text = "EMS Apparatus List:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(775, 396)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(74, 16)
        Label19.TabIndex = 151
        Label19.Text = "EMS offset:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(22, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1117, 547)
        Me.TabControl1.TabIndex = 39
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.IncidentListBox)
        Me.TabPage1.Controls.Add(Me.PasswordTextBox)
        Me.TabPage1.Controls.Add(Me.UserNameTextBox)
        Me.TabPage1.Controls.Add(Me.popPortNumber)
        Me.TabPage1.Controls.Add(Me.PopHostTextBox)
        Me.TabPage1.Controls.Add(Me.AcceptEmailFromTextBox)
        Me.TabPage1.Controls.Add(Me.SubjectLineFilterTextBox)
        Me.TabPage1.Controls.Add(Me.EmsIDTextBox)
        Me.TabPage1.Controls.Add(Me.EmsApparatusTextBox)
        Me.TabPage1.Controls.Add(Me.EmsOffset)
        Me.TabPage1.Controls.Add(Me.FireIDTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.FireApparatusTextBox)
        Me.TabPage1.Controls.Add(Me.FireOffset)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.LogListBox)
        Me.TabPage1.Controls.Add(Me.ParseIncidentButton)
        Me.TabPage1.Controls.Add(Me.InboxCountTextBox)
        Me.TabPage1.Controls.Add(Me.UnknowSenderCountTextBox)
        Me.TabPage1.Controls.Add(Me.GetMailButton)
        Me.TabPage1.Controls.Add(Me.NumberOfProcessedTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1109, 518)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Import Incidents"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(928, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 16)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "Deleted email:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(898, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 16)
        Me.Label1.TabIndex = 174
        Me.Label1.Text = "Unprocessed email:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(913, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 16)
        Me.Label4.TabIndex = 173
        Me.Label4.Text = "Processed email:"
        '
        'IncidentListBox
        '
        Me.IncidentListBox.FormattingEnabled = True
        Me.IncidentListBox.HorizontalScrollbar = True
        Me.IncidentListBox.ItemHeight = 16
        Me.IncidentListBox.Location = New System.Drawing.Point(411, 33)
        Me.IncidentListBox.Name = "IncidentListBox"
        Me.IncidentListBox.Size = New System.Drawing.Size(389, 452)
        Me.IncidentListBox.TabIndex = 14
        Me.IncidentListBox.TabStop = False
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.PasswordTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(495, 136)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.ReadOnly = True
        Me.PasswordTextBox.Size = New System.Drawing.Size(225, 23)
        Me.PasswordTextBox.TabIndex = 172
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
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailAddress", True))
        Me.UserNameTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameTextBox.Location = New System.Drawing.Point(495, 107)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.ReadOnly = True
        Me.UserNameTextBox.Size = New System.Drawing.Size(225, 23)
        Me.UserNameTextBox.TabIndex = 171
        '
        'popPortNumber
        '
        Me.popPortNumber.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.popPortNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popPortNumber.Location = New System.Drawing.Point(495, 166)
        Me.popPortNumber.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.popPortNumber.Name = "popPortNumber"
        Me.popPortNumber.ReadOnly = True
        Me.popPortNumber.Size = New System.Drawing.Size(51, 23)
        Me.popPortNumber.TabIndex = 170
        Me.popPortNumber.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'PopHostTextBox
        '
        Me.PopHostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.PopHostTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopHostTextBox.Location = New System.Drawing.Point(495, 78)
        Me.PopHostTextBox.Name = "PopHostTextBox"
        Me.PopHostTextBox.ReadOnly = True
        Me.PopHostTextBox.Size = New System.Drawing.Size(225, 23)
        Me.PopHostTextBox.TabIndex = 169
        '
        'AcceptEmailFromTextBox
        '
        Me.AcceptEmailFromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.AcceptEmailFromTextBox.Location = New System.Drawing.Point(495, 195)
        Me.AcceptEmailFromTextBox.Name = "AcceptEmailFromTextBox"
        Me.AcceptEmailFromTextBox.ReadOnly = True
        Me.AcceptEmailFromTextBox.Size = New System.Drawing.Size(225, 23)
        Me.AcceptEmailFromTextBox.TabIndex = 167
        '
        'SubjectLineFilterTextBox
        '
        Me.SubjectLineFilterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.SubjectLineFilterTextBox.Location = New System.Drawing.Point(495, 227)
        Me.SubjectLineFilterTextBox.Name = "SubjectLineFilterTextBox"
        Me.SubjectLineFilterTextBox.ReadOnly = True
        Me.SubjectLineFilterTextBox.Size = New System.Drawing.Size(225, 23)
        Me.SubjectLineFilterTextBox.TabIndex = 168
        '
        'EmsIDTextBox
        '
        Me.EmsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmsID", True))
        Me.EmsIDTextBox.Location = New System.Drawing.Point(495, 331)
        Me.EmsIDTextBox.Name = "EmsIDTextBox"
        Me.EmsIDTextBox.ReadOnly = True
        Me.EmsIDTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmsIDTextBox.Size = New System.Drawing.Size(77, 23)
        Me.EmsIDTextBox.TabIndex = 151
        '
        'EmsApparatusTextBox
        '
        Me.EmsApparatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmsApparatus", True))
        Me.EmsApparatusTextBox.Location = New System.Drawing.Point(495, 361)
        Me.EmsApparatusTextBox.Name = "EmsApparatusTextBox"
        Me.EmsApparatusTextBox.ReadOnly = True
        Me.EmsApparatusTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmsApparatusTextBox.Size = New System.Drawing.Size(225, 23)
        Me.EmsApparatusTextBox.TabIndex = 150
        '
        'EmsOffset
        '
        Me.EmsOffset.DataBindings.Add("Value", Me.FireStationBindingSource, "EMS Offset", True)
        Me.EmsOffset.Location = New System.Drawing.Point(643, 332)
        Me.EmsOffset.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.EmsOffset.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.EmsOffset.Name = "EmsOffset"
        Me.EmsOffset.ReadOnly = True
        Me.EmsOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmsOffset.Size = New System.Drawing.Size(77, 23)
        Me.EmsOffset.TabIndex = 149
        '
        'FireIDTextBox
        '
        Me.FireIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "CountyID", True))
        Me.FireIDTextBox.Location = New System.Drawing.Point(495, 262)
        Me.FireIDTextBox.Name = "FireIDTextBox"
        Me.FireIDTextBox.ReadOnly = True
        Me.FireIDTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FireIDTextBox.Size = New System.Drawing.Size(77, 23)
        Me.FireIDTextBox.TabIndex = 148
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(408, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 15)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Incident Import Log"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Progress Log"
        '
        'FireApparatusTextBox
        '
        Me.FireApparatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.FireApparatusTextBox.Location = New System.Drawing.Point(495, 292)
        Me.FireApparatusTextBox.Name = "FireApparatusTextBox"
        Me.FireApparatusTextBox.ReadOnly = True
        Me.FireApparatusTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FireApparatusTextBox.Size = New System.Drawing.Size(225, 23)
        Me.FireApparatusTextBox.TabIndex = 113
        '
        'FireOffset
        '
        Me.FireOffset.DataBindings.Add("Value", Me.FireStationBindingSource, "Fire Offset", True)
        Me.FireOffset.Location = New System.Drawing.Point(643, 263)
        Me.FireOffset.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.FireOffset.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.FireOffset.Name = "FireOffset"
        Me.FireOffset.ReadOnly = True
        Me.FireOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FireOffset.Size = New System.Drawing.Size(77, 23)
        Me.FireOffset.TabIndex = 111
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(871, 314)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(222, 121)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 82
        Me.PictureBox2.TabStop = False
        '
        'LogListBox
        '
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.HorizontalScrollbar = True
        Me.LogListBox.ItemHeight = 16
        Me.LogListBox.Location = New System.Drawing.Point(17, 33)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.Size = New System.Drawing.Size(376, 452)
        Me.LogListBox.TabIndex = 13
        Me.LogListBox.TabStop = False
        '
        'ParseIncidentButton
        '
        Me.ParseIncidentButton.Location = New System.Drawing.Point(871, 65)
        Me.ParseIncidentButton.Name = "ParseIncidentButton"
        Me.ParseIncidentButton.Size = New System.Drawing.Size(222, 23)
        Me.ParseIncidentButton.TabIndex = 36
        Me.ParseIncidentButton.TabStop = False
        Me.ParseIncidentButton.Text = "&Parse Incident"
        Me.ParseIncidentButton.UseVisualStyleBackColor = True
        Me.ParseIncidentButton.Visible = False
        '
        'InboxCountTextBox
        '
        Me.InboxCountTextBox.Location = New System.Drawing.Point(1025, 126)
        Me.InboxCountTextBox.Name = "InboxCountTextBox"
        Me.InboxCountTextBox.Size = New System.Drawing.Size(68, 23)
        Me.InboxCountTextBox.TabIndex = 30
        Me.InboxCountTextBox.TabStop = False
        Me.InboxCountTextBox.Text = "0"
        '
        'UnknowSenderCountTextBox
        '
        Me.UnknowSenderCountTextBox.Location = New System.Drawing.Point(1025, 178)
        Me.UnknowSenderCountTextBox.Name = "UnknowSenderCountTextBox"
        Me.UnknowSenderCountTextBox.Size = New System.Drawing.Size(68, 23)
        Me.UnknowSenderCountTextBox.TabIndex = 34
        Me.UnknowSenderCountTextBox.TabStop = False
        Me.UnknowSenderCountTextBox.Text = "0"
        '
        'GetMailButton
        '
        Me.GetMailButton.BackColor = System.Drawing.Color.Lime
        Me.GetMailButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetMailButton.Location = New System.Drawing.Point(871, 33)
        Me.GetMailButton.Name = "GetMailButton"
        Me.GetMailButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetMailButton.Size = New System.Drawing.Size(222, 26)
        Me.GetMailButton.TabIndex = 15
        Me.GetMailButton.Text = "&Import Incidents"
        Me.GetMailButton.UseVisualStyleBackColor = False
        '
        'NumberOfProcessedTextBox
        '
        Me.NumberOfProcessedTextBox.Location = New System.Drawing.Point(1025, 152)
        Me.NumberOfProcessedTextBox.Name = "NumberOfProcessedTextBox"
        Me.NumberOfProcessedTextBox.Size = New System.Drawing.Size(68, 23)
        Me.NumberOfProcessedTextBox.TabIndex = 31
        Me.NumberOfProcessedTextBox.TabStop = False
        Me.NumberOfProcessedTextBox.Text = "0"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.FromTextBox2)
        Me.TabPage2.Controls.Add(Me.SubjectLineFilterTextBox2)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.PasswordTextBox2)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.UserextBox2)
        Me.TabPage2.Controls.Add(Me.PortNumber2)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.PopServerNameTextBox2)
        Me.TabPage2.Controls.Add(Me.EmsIdTextBox2)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Label19)
        Me.TabPage2.Controls.Add(Me.EmsOffset1)
        Me.TabPage2.Controls.Add(Label10)
        Me.TabPage2.Controls.Add(Me.EmsApparatusTextBox1)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.FireIDTextBox2)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Label14)
        Me.TabPage2.Controls.Add(Me.FireApparatusTextBox1)
        Me.TabPage2.Controls.Add(Label15)
        Me.TabPage2.Controls.Add(Me.FireOffset1)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.PicSave)
        Me.TabPage2.Controls.Add(Me.RawIncidentListBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1109, 518)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setup"
        '
        'FromTextBox2
        '
        Me.FromTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.FromTextBox2.Location = New System.Drawing.Point(857, 142)
        Me.FromTextBox2.Name = "FromTextBox2"
        Me.FromTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.FromTextBox2.TabIndex = 200
        '
        'SubjectLineFilterTextBox2
        '
        Me.SubjectLineFilterTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.SubjectLineFilterTextBox2.Location = New System.Drawing.Point(857, 174)
        Me.SubjectLineFilterTextBox2.Name = "SubjectLineFilterTextBox2"
        Me.SubjectLineFilterTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.SubjectLineFilterTextBox2.TabIndex = 201
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(706, 145)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 16)
        Me.Label17.TabIndex = 202
        Me.Label17.Text = "Only accept email from:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(741, 177)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.TabIndex = 203
        Me.Label18.Text = "Subject line filter:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(779, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 198
        Me.Label6.Text = "Password :"
        '
        'PasswordTextBox2
        '
        Me.PasswordTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.PasswordTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox2.Location = New System.Drawing.Point(857, 79)
        Me.PasswordTextBox2.Name = "PasswordTextBox2"
        Me.PasswordTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox2.ReadOnly = True
        Me.PasswordTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.PasswordTextBox2.TabIndex = 197
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(748, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 16)
        Me.Label7.TabIndex = 199
        Me.Label7.Text = "E-mail Address :"
        '
        'UserextBox2
        '
        Me.UserextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailAddress", True))
        Me.UserextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserextBox2.Location = New System.Drawing.Point(857, 50)
        Me.UserextBox2.Name = "UserextBox2"
        Me.UserextBox2.ReadOnly = True
        Me.UserextBox2.Size = New System.Drawing.Size(225, 23)
        Me.UserextBox2.TabIndex = 196
        '
        'PortNumber2
        '
        Me.PortNumber2.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.PortNumber2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortNumber2.Location = New System.Drawing.Point(857, 109)
        Me.PortNumber2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.PortNumber2.Name = "PortNumber2"
        Me.PortNumber2.ReadOnly = True
        Me.PortNumber2.Size = New System.Drawing.Size(51, 23)
        Me.PortNumber2.TabIndex = 192
        Me.PortNumber2.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(914, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(158, 16)
        Me.Label9.TabIndex = 194
        Me.Label9.Text = "Default = 110   TSL = 995"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(728, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 16)
        Me.Label12.TabIndex = 195
        Me.Label12.Text = "POP Incoming Port :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(690, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 16)
        Me.Label13.TabIndex = 193
        Me.Label13.Text = "POP Incoming Mail Server:"
        '
        'PopServerNameTextBox2
        '
        Me.PopServerNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.PopServerNameTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopServerNameTextBox2.Location = New System.Drawing.Point(857, 21)
        Me.PopServerNameTextBox2.Name = "PopServerNameTextBox2"
        Me.PopServerNameTextBox2.ReadOnly = True
        Me.PopServerNameTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.PopServerNameTextBox2.TabIndex = 191
        '
        'EmsIdTextBox2
        '
        Me.EmsIdTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmsID", True))
        Me.EmsIdTextBox2.Location = New System.Drawing.Point(857, 365)
        Me.EmsIdTextBox2.Name = "EmsIdTextBox2"
        Me.EmsIdTextBox2.Size = New System.Drawing.Size(77, 23)
        Me.EmsIdTextBox2.TabIndex = 154
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(705, 368)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 16)
        Me.Label20.TabIndex = 153
        Me.Label20.Text = "Department EMS Letter:"
        '
        'EmsOffset1
        '
        Me.EmsOffset1.DataBindings.Add("Value", Me.FireStationBindingSource, "EMS Offset", True)
        Me.EmsOffset1.Location = New System.Drawing.Point(857, 394)
        Me.EmsOffset1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.EmsOffset1.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.EmsOffset1.Name = "EmsOffset1"
        Me.EmsOffset1.Size = New System.Drawing.Size(77, 23)
        Me.EmsOffset1.TabIndex = 152
        '
        'EmsApparatusTextBox1
        '
        Me.EmsApparatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "EmsApparatus", True))
        Me.EmsApparatusTextBox1.Location = New System.Drawing.Point(709, 423)
        Me.EmsApparatusTextBox1.Multiline = True
        Me.EmsApparatusTextBox1.Name = "EmsApparatusTextBox1"
        Me.EmsApparatusTextBox1.Size = New System.Drawing.Size(373, 57)
        Me.EmsApparatusTextBox1.TabIndex = 150
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(708, 484)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 12)
        Me.Label11.TabIndex = 148
        Me.Label11.Text = "Example:  1899, 1862, 1853"
        '
        'FireIDTextBox2
        '
        Me.FireIDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "CountyID", True))
        Me.FireIDTextBox2.Location = New System.Drawing.Point(857, 203)
        Me.FireIDTextBox2.Name = "FireIDTextBox2"
        Me.FireIDTextBox2.Size = New System.Drawing.Size(77, 23)
        Me.FireIDTextBox2.TabIndex = 147
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(706, 206)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 16)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "Department Fire Letter:"
        '
        'FireApparatusTextBox1
        '
        Me.FireApparatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.FireApparatusTextBox1.Location = New System.Drawing.Point(709, 267)
        Me.FireApparatusTextBox1.Multiline = True
        Me.FireApparatusTextBox1.Name = "FireApparatusTextBox1"
        Me.FireApparatusTextBox1.Size = New System.Drawing.Size(373, 57)
        Me.FireApparatusTextBox1.TabIndex = 132
        '
        'FireOffset1
        '
        Me.FireOffset1.DataBindings.Add("Value", Me.FireStationBindingSource, "Fire Offset", True)
        Me.FireOffset1.Location = New System.Drawing.Point(857, 232)
        Me.FireOffset1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.FireOffset1.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.FireOffset1.Name = "FireOffset1"
        Me.FireOffset1.Size = New System.Drawing.Size(77, 23)
        Me.FireOffset1.TabIndex = 130
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(710, 327)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(118, 12)
        Me.Label16.TabIndex = 128
        Me.Label16.Text = "Example:  1899, 1862, 1853"
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(15, 9)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 105
        Me.PicSave.TabStop = False
        '
        'RawIncidentListBox
        '
        Me.RawIncidentListBox.FormattingEnabled = True
        Me.RawIncidentListBox.HorizontalScrollbar = True
        Me.RawIncidentListBox.ItemHeight = 16
        Me.RawIncidentListBox.Location = New System.Drawing.Point(15, 57)
        Me.RawIncidentListBox.Name = "RawIncidentListBox"
        Me.RawIncidentListBox.Size = New System.Drawing.Size(541, 436)
        Me.RawIncidentListBox.TabIndex = 37
        Me.RawIncidentListBox.TabStop = False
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
        Me.TableAdapterManager.CompletedChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.CompletedEquipmentCkecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeficientEquipmentChecklistReportTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionListTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentInspectionTemplateListTableAdapter = Nothing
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
        Me.TableAdapterManager.NERIS_CloseReportTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_entity_fdTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_core_mod_incidentTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_dispatch_commentsTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_civic_locationTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_emerging_hazardTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_fireTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_hazardTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_location_useTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_medicalTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_parcelTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_rescue_ffTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_rescue_nonffTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_risk_reductionTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_tactic_timestampsTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_mod_unit_responseTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_rel_dept_ems_servTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_rel_dept_fd_servTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_rev_dept_invest_servTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_stationTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_TypeListTableAdapter = Nothing
        Me.TableAdapterManager.NERIS_UnitTableAdapter = Nothing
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
        'frmIxnoto_Importer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1160, 591)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIxnoto_Importer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incident Importer   (Ixnoto County_NY)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmsOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FireOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PortNumber2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmsOffset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FireOffset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
