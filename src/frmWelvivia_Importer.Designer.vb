<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelvivia_Importer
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
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWelvivia_Importer))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.IncidentListBox = New System.Windows.Forms.ListBox()
        Me.NfirsIncidentNumberOffset = New System.Windows.Forms.NumericUpDown()
        Me.FireStationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.AgencyCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ApparatusTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.popPortNumber = New System.Windows.Forms.NumericUpDown()
        Me.PopHostTextBox = New System.Windows.Forms.TextBox()
        Me.AcceptEmailFromTextBox = New System.Windows.Forms.TextBox()
        Me.SubjectFilterTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ParseIncidentButton = New System.Windows.Forms.Button()
        Me.InboxCountTextBox = New System.Windows.Forms.TextBox()
        Me.UnknowSenderCountTextBox = New System.Windows.Forms.TextBox()
        Me.GetMailButton = New System.Windows.Forms.Button()
        Me.NumberOfProcessedTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.IncidentOffset2 = New System.Windows.Forms.NumericUpDown()
        Me.AgencyCodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ApparatusTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PasswordTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UserextBox2 = New System.Windows.Forms.TextBox()
        Me.PortNumber2 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PopServerNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.FromTextBox2 = New System.Windows.Forms.TextBox()
        Me.SubjectFilterTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.RawIncidentListBox = New System.Windows.Forms.ListBox()
        Me.FireStationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NfirsIncidentNumberOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.IncidentOffset2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PortNumber2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(602, 368)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(94, 16)
        Label14.TabIndex = 209
        Label14.Text = "Apparatus List:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(742, 269)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(96, 16)
        Label15.TabIndex = 213
        Label15.Text = "Incident Offset:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(24, 23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1117, 490)
        Me.TabControl1.TabIndex = 42
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.IncidentListBox)
        Me.TabPage1.Controls.Add(Me.NfirsIncidentNumberOffset)
        Me.TabPage1.Controls.Add(Me.AgencyCodeTextBox)
        Me.TabPage1.Controls.Add(Me.ApparatusTextBox)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.PasswordTextBox)
        Me.TabPage1.Controls.Add(Me.UserNameTextBox)
        Me.TabPage1.Controls.Add(Me.popPortNumber)
        Me.TabPage1.Controls.Add(Me.PopHostTextBox)
        Me.TabPage1.Controls.Add(Me.AcceptEmailFromTextBox)
        Me.TabPage1.Controls.Add(Me.SubjectFilterTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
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
        Me.TabPage1.Size = New System.Drawing.Size(1109, 461)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Import Incidents"
        '
        'IncidentListBox
        '
        Me.IncidentListBox.FormattingEnabled = True
        Me.IncidentListBox.HorizontalScrollbar = True
        Me.IncidentListBox.ItemHeight = 16
        Me.IncidentListBox.Location = New System.Drawing.Point(411, 33)
        Me.IncidentListBox.Name = "IncidentListBox"
        Me.IncidentListBox.Size = New System.Drawing.Size(375, 404)
        Me.IncidentListBox.TabIndex = 14
        Me.IncidentListBox.TabStop = False
        '
        'NfirsIncidentNumberOffset
        '
        Me.NfirsIncidentNumberOffset.DataBindings.Add("Value", Me.FireStationBindingSource, "NFIRSoffset", True)
        Me.NfirsIncidentNumberOffset.Location = New System.Drawing.Point(509, 362)
        Me.NfirsIncidentNumberOffset.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NfirsIncidentNumberOffset.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NfirsIncidentNumberOffset.Name = "NfirsIncidentNumberOffset"
        Me.NfirsIncidentNumberOffset.ReadOnly = True
        Me.NfirsIncidentNumberOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NfirsIncidentNumberOffset.Size = New System.Drawing.Size(73, 23)
        Me.NfirsIncidentNumberOffset.TabIndex = 175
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
        'AgencyCodeTextBox
        '
        Me.AgencyCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "CountyID", True))
        Me.AgencyCodeTextBox.Location = New System.Drawing.Point(657, 362)
        Me.AgencyCodeTextBox.Name = "AgencyCodeTextBox"
        Me.AgencyCodeTextBox.ReadOnly = True
        Me.AgencyCodeTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AgencyCodeTextBox.Size = New System.Drawing.Size(77, 23)
        Me.AgencyCodeTextBox.TabIndex = 174
        '
        'ApparatusTextBox
        '
        Me.ApparatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.ApparatusTextBox.Location = New System.Drawing.Point(509, 391)
        Me.ApparatusTextBox.Name = "ApparatusTextBox"
        Me.ApparatusTextBox.ReadOnly = True
        Me.ApparatusTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ApparatusTextBox.Size = New System.Drawing.Size(225, 23)
        Me.ApparatusTextBox.TabIndex = 173
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(928, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 16)
        Me.Label8.TabIndex = 172
        Me.Label8.Text = "Deleted email:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(898, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 16)
        Me.Label1.TabIndex = 171
        Me.Label1.Text = "Unprocessed email:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(913, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 16)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "Processed email:"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.PasswordTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(509, 242)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.ReadOnly = True
        Me.PasswordTextBox.Size = New System.Drawing.Size(225, 23)
        Me.PasswordTextBox.TabIndex = 169
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailAddress", True))
        Me.UserNameTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameTextBox.Location = New System.Drawing.Point(509, 213)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.ReadOnly = True
        Me.UserNameTextBox.Size = New System.Drawing.Size(225, 23)
        Me.UserNameTextBox.TabIndex = 168
        '
        'popPortNumber
        '
        Me.popPortNumber.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.popPortNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popPortNumber.Location = New System.Drawing.Point(509, 272)
        Me.popPortNumber.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.popPortNumber.Name = "popPortNumber"
        Me.popPortNumber.ReadOnly = True
        Me.popPortNumber.Size = New System.Drawing.Size(51, 23)
        Me.popPortNumber.TabIndex = 167
        Me.popPortNumber.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'PopHostTextBox
        '
        Me.PopHostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.PopHostTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopHostTextBox.Location = New System.Drawing.Point(509, 184)
        Me.PopHostTextBox.Name = "PopHostTextBox"
        Me.PopHostTextBox.ReadOnly = True
        Me.PopHostTextBox.Size = New System.Drawing.Size(225, 23)
        Me.PopHostTextBox.TabIndex = 166
        '
        'AcceptEmailFromTextBox
        '
        Me.AcceptEmailFromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.AcceptEmailFromTextBox.Location = New System.Drawing.Point(509, 301)
        Me.AcceptEmailFromTextBox.Name = "AcceptEmailFromTextBox"
        Me.AcceptEmailFromTextBox.ReadOnly = True
        Me.AcceptEmailFromTextBox.Size = New System.Drawing.Size(225, 23)
        Me.AcceptEmailFromTextBox.TabIndex = 164
        '
        'SubjectFilterTextBox
        '
        Me.SubjectFilterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.SubjectFilterTextBox.Location = New System.Drawing.Point(509, 333)
        Me.SubjectFilterTextBox.Name = "SubjectFilterTextBox"
        Me.SubjectFilterTextBox.ReadOnly = True
        Me.SubjectFilterTextBox.Size = New System.Drawing.Size(225, 23)
        Me.SubjectFilterTextBox.TabIndex = 165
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
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(871, 255)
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
        Me.LogListBox.Size = New System.Drawing.Size(376, 404)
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
        Me.TabPage2.Controls.Add(Label15)
        Me.TabPage2.Controls.Add(Me.IncidentOffset2)
        Me.TabPage2.Controls.Add(Me.AgencyCodeTextBox2)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Label14)
        Me.TabPage2.Controls.Add(Me.ApparatusTextBox2)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.PasswordTextBox2)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.UserextBox2)
        Me.TabPage2.Controls.Add(Me.PortNumber2)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.PopServerNameTextBox2)
        Me.TabPage2.Controls.Add(Me.FromTextBox2)
        Me.TabPage2.Controls.Add(Me.SubjectFilterTextBox2)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.PicSave)
        Me.TabPage2.Controls.Add(Me.RawIncidentListBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1109, 461)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setup"
        '
        'IncidentOffset2
        '
        Me.IncidentOffset2.DataBindings.Add("Value", Me.FireStationBindingSource, "NFIRSoffset", True)
        Me.IncidentOffset2.Location = New System.Drawing.Point(844, 267)
        Me.IncidentOffset2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.IncidentOffset2.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.IncidentOffset2.Name = "IncidentOffset2"
        Me.IncidentOffset2.Size = New System.Drawing.Size(77, 23)
        Me.IncidentOffset2.TabIndex = 214
        '
        'AgencyCodeTextBox2
        '
        Me.AgencyCodeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "CountyID", True))
        Me.AgencyCodeTextBox2.Location = New System.Drawing.Point(844, 296)
        Me.AgencyCodeTextBox2.Name = "AgencyCodeTextBox2"
        Me.AgencyCodeTextBox2.Size = New System.Drawing.Size(77, 23)
        Me.AgencyCodeTextBox2.TabIndex = 212
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(699, 299)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 16)
        Me.Label5.TabIndex = 211
        Me.Label5.Text = "Department County ID:"
        '
        'ApparatusTextBox2
        '
        Me.ApparatusTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.ApparatusTextBox2.Location = New System.Drawing.Point(702, 365)
        Me.ApparatusTextBox2.Multiline = True
        Me.ApparatusTextBox2.Name = "ApparatusTextBox2"
        Me.ApparatusTextBox2.Size = New System.Drawing.Size(373, 65)
        Me.ApparatusTextBox2.TabIndex = 210
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(700, 433)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 12)
        Me.Label16.TabIndex = 208
        Me.Label16.Text = "Example:  46T5, 46E1, 46E2, 46R7"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(766, 108)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 206
        Me.Label7.Text = "Password :"
        '
        'PasswordTextBox2
        '
        Me.PasswordTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.PasswordTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox2.Location = New System.Drawing.Point(844, 105)
        Me.PasswordTextBox2.Name = "PasswordTextBox2"
        Me.PasswordTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox2.ReadOnly = True
        Me.PasswordTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.PasswordTextBox2.TabIndex = 205
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(735, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 16)
        Me.Label9.TabIndex = 207
        Me.Label9.Text = "E-mail Address :"
        '
        'UserextBox2
        '
        Me.UserextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailAddress", True))
        Me.UserextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserextBox2.Location = New System.Drawing.Point(844, 76)
        Me.UserextBox2.Name = "UserextBox2"
        Me.UserextBox2.ReadOnly = True
        Me.UserextBox2.Size = New System.Drawing.Size(225, 23)
        Me.UserextBox2.TabIndex = 204
        '
        'PortNumber2
        '
        Me.PortNumber2.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.PortNumber2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortNumber2.Location = New System.Drawing.Point(844, 135)
        Me.PortNumber2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.PortNumber2.Name = "PortNumber2"
        Me.PortNumber2.ReadOnly = True
        Me.PortNumber2.Size = New System.Drawing.Size(51, 23)
        Me.PortNumber2.TabIndex = 200
        Me.PortNumber2.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(901, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(158, 16)
        Me.Label10.TabIndex = 202
        Me.Label10.Text = "Default = 110   TSL = 995"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(715, 137)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 16)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "POP Incoming Port :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(677, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 16)
        Me.Label13.TabIndex = 201
        Me.Label13.Text = "POP Incoming Mail Server:"
        '
        'PopServerNameTextBox2
        '
        Me.PopServerNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.PopServerNameTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopServerNameTextBox2.Location = New System.Drawing.Point(844, 47)
        Me.PopServerNameTextBox2.Name = "PopServerNameTextBox2"
        Me.PopServerNameTextBox2.ReadOnly = True
        Me.PopServerNameTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.PopServerNameTextBox2.TabIndex = 199
        '
        'FromTextBox2
        '
        Me.FromTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.FromTextBox2.Location = New System.Drawing.Point(844, 206)
        Me.FromTextBox2.Name = "FromTextBox2"
        Me.FromTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.FromTextBox2.TabIndex = 195
        '
        'SubjectFilterTextBox2
        '
        Me.SubjectFilterTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.SubjectFilterTextBox2.Location = New System.Drawing.Point(844, 238)
        Me.SubjectFilterTextBox2.Name = "SubjectFilterTextBox2"
        Me.SubjectFilterTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.SubjectFilterTextBox2.TabIndex = 196
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(693, 209)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 16)
        Me.Label17.TabIndex = 197
        Me.Label17.Text = "Only accept email from:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(728, 241)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.TabIndex = 198
        Me.Label18.Text = "Subject line filter:"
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
        Me.RawIncidentListBox.Size = New System.Drawing.Size(564, 388)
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
        'frmWelvivia_Importer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1164, 537)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWelvivia_Importer"
        Me.Text = "Incident Importer   (Welvivia County_NY)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NfirsIncidentNumberOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.IncidentOffset2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PortNumber2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents IncidentListBox As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LogListBox As ListBox
    Friend WithEvents ParseIncidentButton As Button
    Friend WithEvents InboxCountTextBox As TextBox
    Friend WithEvents UnknowSenderCountTextBox As TextBox
    Friend WithEvents GetMailButton As Button
    Friend WithEvents NumberOfProcessedTextBox As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents RawIncidentListBox As ListBox
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents FireStationBindingSource As BindingSource
    Friend WithEvents FireStationTableAdapter As DataDemonDataSetTableAdapters.FireStationTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label7 As Label
    Friend WithEvents PasswordTextBox2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents UserextBox2 As TextBox
    Friend WithEvents PortNumber2 As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents PopServerNameTextBox2 As TextBox
    Friend WithEvents FromTextBox2 As TextBox
    Friend WithEvents SubjectFilterTextBox2 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents UserNameTextBox As TextBox
    Friend WithEvents popPortNumber As NumericUpDown
    Friend WithEvents PopHostTextBox As TextBox
    Friend WithEvents AcceptEmailFromTextBox As TextBox
    Friend WithEvents SubjectFilterTextBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents AgencyCodeTextBox2 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ApparatusTextBox2 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents AgencyCodeTextBox As TextBox
    Friend WithEvents ApparatusTextBox As TextBox
    Friend WithEvents NfirsIncidentNumberOffset As NumericUpDown
    Friend WithEvents IncidentOffset2 As NumericUpDown
End Class
